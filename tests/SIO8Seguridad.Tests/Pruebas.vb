Public Class Pruebas
    <Fact>
    Public Sub Inicio_AbreLaVentanaDelUsuarioYRegistraElInicio()
        EnUI(Sub()
                 Dim f As frmPrincipal = Iniciar("admin")
                 Assert.Equal("admin", f.Usuario)
                 Assert.Equal("Security", f.Text)
                 f.Close()
             End Sub)
    End Sub
End Class
