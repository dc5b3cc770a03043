' Stand-in for the outside library Tools: the modal wait form.
Namespace Tools
    Public Class frmWait
        Inherits Form

        Private lblTexto As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedDialog
            ControlBox = False
            ShowInTaskbar = False
            ClientSize = New Size(260, 80)
            Controls.Add(lblTexto)
        End Sub

        Public Property Texto() As String
            Get
                Return lblTexto.Text
            End Get
            Set(ByVal value As String)
                lblTexto.Text = value
            End Set
        End Property

        ''' <summary>Closes the modal form with DialogResult.OK.</summary>
        Public Sub Cerrar()
            DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
