Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsFactura
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Empresa
        
        ''' <summary>
        ''' NoEmpresa is an Integer, so a response that omits the element leaves it at 0. Code that
        ''' looks a company up by this number cannot tell a missing value from an actual 0.
        ''' </summary>
        Private noEmpresaField As Integer
        
        ''' <summary>
        ''' Strings start as Nothing, not String.Empty. An element absent from the response leaves
        ''' this property Nothing. Calling Length or Trim on it then throws NullReferenceException,
        ''' while the VB &amp; operator treats Nothing as empty text.
        ''' </summary>
        Private nombreEmpresaField As String
        
        ''' <summary>
        ''' DireccionEmpresa is a single piece of text with no street, number or postal code parts.
        ''' Getting those parts back means parsing the text, unlike the separate members of the
        ''' Direccion type.
        ''' </summary>
        Private direccionEmpresaField As String
        
        ''' <summary>
        ''' CiudadEmpresa is text with no city number beside it. It cannot be matched to a Ciudad
        ''' entry by IdCiudad, only by comparing text, and that comparison depends on spelling and
        ''' case.
        ''' </summary>
        Private ciudadEmpresaField As String
        
        ''' <summary>
        ''' CPEmpresa is stored as text, so compare it as text. Converting it to Integer for a
        ''' comparison would turn "01234" into 1234, which no longer matches the stored value.
        ''' </summary>
        Private cPEmpresaField As String
        
        ''' <summary>
        ''' The setter stores any text, including Nothing or an empty string. No length, format or
        ''' case check happens here, so whatever is assigned goes out unchanged.
        ''' </summary>
        Private rFCEmpresaField As String
        
        ''' <summary>
        ''' Serialized as "IntZona". Estacion declares "intZona" in lower case, so the two elements
        ''' are not interchangeable.
        ''' </summary>
        Private intZonaField As Integer
        
        ''' <summary>
        ''' IntEstacion and NoEstacion are two independent Integer elements. Nothing links them,
        ''' each defaults to 0 on its own, and changing one never updates the other.
        ''' </summary>
        Private intEstacionField As Integer
        
        ''' <summary>
        ''' The element name "NoEstacion" with type Integer also appears in FacturaHistorial,
        ''' Estacion, DatoValeImp and Vale. A value read here can be assigned to any of those
        ''' properties without conversion.
        ''' </summary>
        Private noEstacionField As Integer
        
        ''' <summary>
        ''' NombreEstacion has the same element name and String type in FacturaHistorial and
        ''' Estacion. Between those types the text copies across directly.
        ''' </summary>
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' ClaveSIIC is kept exactly as assigned, with no trimming or case change. Two values that
        ''' differ only in surrounding spaces compare as different.
        ''' </summary>
        Private claveSIICField As String
        
        ''' <summary>
        ''' DireccionEstacion, CiudadEstacion and CPEstacion are separate from the company-level
        ''' DireccionEmpresa, CiudadEmpresa and CPEmpresa. Filling one group leaves the other as it
        ''' was, Nothing by default.
        ''' </summary>
        Private direccionEstacionField As String
        
        ''' <summary>
        ''' CiudadEstacion, like CiudadEmpresa, is plain text and carries no IdCiudad.
        ''' </summary>
        Private ciudadEstacionField As String
        
        ''' <summary>
        ''' CPEstacion is text, so leading zeros and any non-digit characters are preserved as
        ''' given.
        ''' </summary>
        Private cPEstacionField As String
        
        ''' <summary>
        ''' IVA is a Decimal, the same type as Ticket.IVA, so values move between the two without
        ''' conversion. Decimal keeps base-10 fractions exact: a value such as 0.1 is held as
        ''' exactly 0.1.
        ''' </summary>
        Private iVAField As Decimal
        
        ''' <summary>
        ''' LetraEfectivo is its own element and does not share a name with the LetraFolio element
        ''' used in Resultado, FacturaHistorial, Vale and DatosUsuarioIUG. Setting it never fills a
        ''' LetraFolio.
        ''' </summary>
        Private letraEfectivoField As String
        
        '''<remarks/>
        Public Property NoEmpresa() As Integer
            Get
                ' Each accessor in these types only reads or writes its backing field. There is no
                ' validation, change notification or lazy loading, so callers and the serializer
                ' always see the last assigned value.
                Return Me.noEmpresaField
            End Get
            Set
                ' While reading a response, XmlSerializer calls this setter once for each matching
                ' element. A property whose element is missing keeps its type default.
                Me.noEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEmpresa() As String
            Get
                ' Because the class carries DebuggerStepThrough, stepping into this getter in the
                ' debugger skips over its body.
                Return Me.nombreEmpresaField
            End Get
            Set
                Me.nombreEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DireccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set
                Me.direccionEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CiudadEmpresa() As String
            Get
                Return Me.ciudadEmpresaField
            End Get
            Set
                Me.ciudadEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPEmpresa() As String
            Get
                Return Me.cPEmpresaField
            End Get
            Set
                Me.cPEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFCEmpresa() As String
            Get
                ' The getter returns the same string reference that was stored. Strings are
                ' immutable, so the caller cannot change the stored value through it.
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IntZona() As Integer
            Get
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IntEstacion() As Integer
            Get
                Return Me.intEstacionField
            End Get
            Set
                Me.intEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClaveSIIC() As String
            Get
                Return Me.claveSIICField
            End Get
            Set
                Me.claveSIICField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DireccionEstacion() As String
            Get
                Return Me.direccionEstacionField
            End Get
            Set
                Me.direccionEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CiudadEstacion() As String
            Get
                Return Me.ciudadEstacionField
            End Get
            Set
                Me.ciudadEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPEstacion() As String
            Get
                Return Me.cPEstacionField
            End Get
            Set
                Me.cPEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IVA() As Decimal
            Get
                ' IVA comes back as whatever Decimal was last stored. Nothing in this class rounds
                ' it or limits its range.
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraEfectivo() As String
            Get
                Return Me.letraEfectivoField
            End Get
            Set
                Me.letraEfectivoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resultado
        
        ''' <summary>
        ''' Nothing here defines which Codigo values mean success. A response without a Codigo
        ''' element reads as 0, the same as an explicit 0.
        ''' </summary>
        Private codigoField As Integer
        
        ''' <summary>
        ''' Mensaje and Excepcion are separate Strings, and either can be Nothing when its element
        ''' is absent. Test each one on its own before showing it.
        ''' </summary>
        Private mensajeField As String
        
        ''' <summary>
        ''' Excepcion carries only text. No exception object is rebuilt from it and nothing here
        ''' rethrows, so a failure reported this way has to be detected by reading the value.
        ''' </summary>
        Private excepcionField As String
        
        ''' <summary>
        ''' NoFactura and LetraFolio have the same element names and types as in FacturaHistorial
        ''' and Vale. That pair copies across those types by name, unlike RfcEmpresa.
        ''' </summary>
        Private noFacturaField As Integer
        
        ''' <summary>
        ''' LetraFolio is Nothing when the response leaves the element out. A check on NoFactura
        ''' alone, for example testing for 0, says nothing about whether this value arrived.
        ''' </summary>
        Private letraFolioField As String
        
        ''' <summary>
        ''' Serialized as "RfcEmpresa". Empresa, FacturaHistorial and Vale use "RFCEmpresa", and XML
        ''' names are case-sensitive, so the values do not map across by name.
        ''' </summary>
        Private rfcEmpresaField As String
        
        '''<remarks/>
        Public Property Codigo() As Integer
            Get
                ' The getter returns Codigo exactly as received. Any mapping of codes to outcomes
                ' has to be done by the caller.
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Excepcion() As String
            Get
                Return Me.excepcionField
            End Get
            Set
                Me.excepcionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RfcEmpresa() As String
            Get
                ' The property name is spelled RfcEmpresa here. VB identifiers ignore case, so
                ' code written as RFCEmpresa still binds to it, but the XML element name keeps
                ' this exact spelling.
                Return Me.rfcEmpresaField
            End Get
            Set
                Me.rfcEmpresaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Ticket
        
        ''' <summary>
        ''' Cantidad, PrecioUnitario, IVA, MontoIVA, Subtotal and Total are stored independently. No
        ''' property here computes one from the others. Any agreement between them, for example
        ''' MontoIVA matching Subtotal and IVA, depends entirely on whoever fills the object.
        ''' </summary>
        Private iDProductoField As Integer
        
        ''' <summary>
        ''' TipoProducto and Unidad are raw Integers, not enum types. Any number, including
        ''' negatives, is accepted and sent unchanged.
        ''' </summary>
        Private tipoProductoField As Integer
        
        ''' <summary>
        ''' Unidad is written as an element named "Unidad". An absent element reads as 0.
        ''' </summary>
        Private unidadField As Integer
        
        ''' <summary>
        ''' Cantidad is written with XmlConvert in invariant form, with a period as the decimal
        ''' separator, whatever the regional settings of the machine. A comma-decimal locale
        ''' therefore does not change the XML.
        ''' </summary>
        Private cantidadField As Decimal
        
        ''' <summary>
        ''' A Decimal product stays exact until code rounds it explicitly. For example, Cantidad 2.5
        ''' times PrecioUnitario 19.99 gives 49.975, and it stays that way unless the caller rounds
        ''' it.
        ''' </summary>
        Private precioUnitarioField As Decimal
        
        ''' <summary>
        ''' Ticket.IVA has the same type as Empresa.IVA, so a value from one can be assigned to the
        ''' other directly.
        ''' </summary>
        Private iVAField As Decimal
        
        ''' <summary>
        ''' MontoIVA is sent exactly as assigned. Whatever rounding it needs has to happen before it
        ''' is set.
        ''' </summary>
        Private montoIVAField As Decimal
        
        ''' <summary>
        ''' Subtotal is independent of Total. Setting one leaves the other as it was, 0 by default.
        ''' </summary>
        Private subtotalField As Decimal
        
        ''' <summary>
        ''' Total is a Decimal like FacturaHistorial.Total and FacturaHistorialDet.Total, so those
        ''' values combine or compare without conversion.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' Transaccion defaults to 0 when its element is absent, so 0 does not reliably mean that
        ''' no transaction was given.
        ''' </summary>
        Private transaccionField As Integer
        
        ''' <summary>
        ''' Producto is a String here but an Integer in Vale and DatoVale, under the same element
        ''' name. Moving a value between them needs a conversion, and that conversion fails on
        ''' non-numeric text.
        ''' </summary>
        Private productoField As String
        
        ''' <summary>
        ''' An absent element leaves the default Date value, which cannot be told apart from a real
        ''' date equal to it.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Mensaje here is unrelated to Resultado.Mensaje. It travels inside each Ticket and may
        ''' differ from ticket to ticket.
        ''' </summary>
        Private mensajeField As String
        
        ''' <summary>
        ''' Predial is plain text and may be Nothing. Nothing in this class requires it to be
        ''' filled.
        ''' </summary>
        Private predialField As String
        
        '''<remarks/>
        Public Property IDProducto() As Integer
            Get
                ' With the Serializable attribute, runtime serialization stores private fields by
                ' their names. Renaming a backing field such as iDProductoField stops older stored
                ' data from reading back into it.
                Return Me.iDProductoField
            End Get
            Set
                Me.iDProductoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoProducto() As Integer
            Get
                Return Me.tipoProductoField
            End Get
            Set
                Me.tipoProductoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Unidad() As Integer
            Get
                Return Me.unidadField
            End Get
            Set
                Me.unidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cantidad() As Decimal
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrecioUnitario() As Decimal
            Get
                Return Me.precioUnitarioField
            End Get
            Set
                Me.precioUnitarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MontoIVA() As Decimal
            Get
                Return Me.montoIVAField
            End Get
            Set
                Me.montoIVAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Transaccion() As Integer
            Get
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha() As Date
            Get
                ' Fecha is a structure, so the getter returns a copy. Changing the returned value
                ' does not change the stored date.
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Predial() As String
            Get
                Return Me.predialField
            End Get
            Set
                Me.predialField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaHistorial
        
        ''' <summary>
        ''' NoFactura defaults to 0 when absent. Entries compared or grouped by this number alone
        ''' mix together any invoices whose number did not arrive.
        ''' </summary>
        Private noFacturaField As Integer
        
        ''' <summary>
        ''' LetraFolio together with NoFactura matches the same pair in Resultado and Vale by
        ''' element name and type.
        ''' </summary>
        Private letraFolioField As String
        
        ''' <summary>
        ''' RFCEmpresa has the same spelling and type as in Empresa and Vale, so it copies across
        ''' those by name.
        ''' </summary>
        Private rFCEmpresaField As String
        
        ''' <summary>
        ''' NoEstacion is an Integer, so comparing it with clsReporteClientesVales.Estacion, which
        ''' is text, needs a conversion.
        ''' </summary>
        Private noEstacionField As Integer
        
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' RFC and RFCEmpresa are separate elements. Filling one leaves the other Nothing, and
        ''' nothing here checks that they differ.
        ''' </summary>
        Private rFCField As String
        
        ''' <summary>
        ''' NombreFiscal matches Cliente.NombreFiscal and BusquedaCliente.NombreFiscal by name.
        ''' clsReporteClientesVales writes Nombre_Fiscal, a different element.
        ''' </summary>
        Private nombreFiscalField As String
        
        ''' <summary>
        ''' Direccion in this class is a String, not an instance of the Direccion class, so any
        ''' address structure has to be parsed from the text.
        ''' </summary>
        Private direccionField As String
        
        ''' <summary>
        ''' CiudadCliente and CPCliente are text, like CiudadEmpresa and CPEmpresa in Empresa, but
        ''' they are separate elements.
        ''' </summary>
        Private ciudadClienteField As String
        
        ''' <summary>
        ''' CPCliente keeps leading zeros because it is a String.
        ''' </summary>
        Private cPClienteField As String
        
        ''' <summary>
        ''' Total is a Decimal. No line details are kept in this class, so nothing here checks it
        ''' against the FacturaHistorialDet totals.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime whose form follows its Kind: Utc adds "Z",
        ''' Local adds the machine offset, and Unspecified adds neither. The same clock time can
        ''' therefore reach the receiver as different instants.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Free text. No set of allowed values is enforced in this class.
        ''' </summary>
        Private estatusField As String
        
        ''' <summary>
        ''' A plain String element here, unrelated to the Correo class, even though it shares the
        ''' name.
        ''' </summary>
        Private correoField As String
        
        '''<remarks/>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set
                Me.nombreFiscalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CiudadCliente() As String
            Get
                Return Me.ciudadClienteField
            End Get
            Set
                Me.ciudadClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CPCliente() As String
            Get
                Return Me.cPClienteField
            End Get
            Set
                Me.cPClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estatus() As String
            Get
                ' The getter returns whatever text was stored. Compare it with the intended case
                ' and spacing in mind.
                Return Me.estatusField
            End Get
            Set
                Me.estatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Correo() As String
            Get
                Return Me.correoField
            End Get
            Set
                Me.correoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TipoPago
        
        ''' <summary>
        ''' ID is an Integer that defaults to 0 when absent. Nothing here keeps ID values unique
        ''' across a list.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Descripcion is free text with no link to the ID other than being in the same object.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class FacturaHistorialDet
        
        ''' <summary>
        ''' Total is a Decimal, like Ticket.Total, so the two combine without conversion.
        ''' </summary>
        Private totalField As Decimal
        
        ''' <summary>
        ''' Declared as Decimal, while Ticket.Transaccion is Integer. Assigning one to the other
        ''' under Option Strict On needs an explicit conversion, and a fractional Decimal value
        ''' cannot fit an Integer without rounding.
        ''' </summary>
        Private transaccionField As Decimal
        
        ''' <summary>
        ''' Descripcion is text, and no product number travels alongside it in this type.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        Public Property Total() As Decimal
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Transaccion() As Decimal
            Get
                ' The getter returns a Decimal. Assigning it to an Integer with CInt uses banker's
                ' rounding, so 2.5 becomes 2 and 3.5 becomes 4.
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Cliente
        
        ''' <summary>
        ''' ID and ClienteUnico are two independent Integer elements, each 0 when absent.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Nothing here checks ClienteUnico against ID. Either one can be set without the other.
        ''' </summary>
        Private clienteUnicoField As Integer
        
        ''' <summary>
        ''' RFC matches the element name and type in FacturaHistorial, BusquedaCliente and
        ''' clsReporteClientesVales, so it copies across those by name.
        ''' </summary>
        Private rFCField As String
        
        ''' <summary>
        ''' NombreFiscal is text. clsReporteClientesVales writes the same kind of value under
        ''' Nombre_Fiscal, so a copy between the two types has to be done by hand.
        ''' </summary>
        Private nombreFiscalField As String
        
        ''' <summary>
        ''' ApellidoPaterno and ApellidoMaterno are separate Strings, and either may be Nothing when
        ''' absent.
        ''' </summary>
        Private apellidoPaternoField As String
        
        ''' <summary>
        ''' ApellidoMaterno is not required by anything in this class.
        ''' </summary>
        Private apellidoMaternoField As String
        
        ''' <summary>
        ''' Declared as String, not Date. No parsing or format check happens in this class, so
        ''' whatever text is set is sent unchanged, and text that is not a valid date passes
        ''' through.
        ''' </summary>
        Private fechaNacimientoField As String
        
        ''' <summary>
        ''' PaisNacionalidad is text. clsReporteClientesVales uses the element Pais, so names do not
        ''' line up.
        ''' </summary>
        Private paisNacionalidadField As String
        
        ''' <summary>
        ''' ActividadEconomica is a single String, while clsReporteClientesVales splits the same
        ''' area into ID_Actividad and Actividad.
        ''' </summary>
        Private actividadEconomicaField As String
        
        ''' <summary>
        ''' TipoIdentificacion is an Integer. clsReporteClientesVales.Identificacion is text, so
        ''' copying needs a conversion that fails on non-numeric text.
        ''' </summary>
        Private tipoIdentificacionField As Integer
        
        ''' <summary>
        ''' AutoridadIdentificacion and NumeroIdentificacion are Strings, so leading zeros and
        ''' letters in them are kept.
        ''' </summary>
        Private autoridadIdentificacionField As String
        
        ''' <summary>
        ''' NumeroIdentificacion should be compared as text. Converting it to a number would drop
        ''' leading zeros.
        ''' </summary>
        Private numeroIdentificacionField As String
        
        ''' <summary>
        ''' CURP is written as the element "CURP". clsReporteClientesVales writes "Curp", and XML
        ''' names are case-sensitive, so the two do not map by name.
        ''' </summary>
        Private cURPField As String
        
        ''' <summary>
        ''' Telefono is text, so a leading "+" or zeros survive. Its element name matches
        ''' clsReporteClientesVales.Telefono exactly.
        ''' </summary>
        Private telefonoField As String
        
        ''' <summary>
        ''' Tipo is a raw Integer with no enum, and any number is accepted.
        ''' </summary>
        Private tipoField As Integer
        
        ''' <summary>
        ''' A single String, not an instance of the Direccion class, so no structured address
        ''' travels with a Cliente.
        ''' </summary>
        Private direccionField As String
        
        ''' <summary>
        ''' An absent element reads as False, the same as an explicit false. In
        ''' clsReporteClientesVales the matching flags are Strings, so copying between the two types
        ''' needs a conversion.
        ''' </summary>
        Private valesField As Boolean
        
        ''' <summary>
        ''' Double is binary floating point, so decimal fractions are not exact. For example, 0.1 +
        ''' 0.2 evaluates to 0.30000000000000004 as Double but to 0.3 as Decimal. Mixing this with
        ''' Decimal amounts needs an explicit conversion under Option Strict On.
        ''' </summary>
        Private comisionField As Double
        
        ''' <summary>
        ''' Zonas is one String. Nothing here splits or parses it, so any structure inside it is
        ''' left to the code that reads it.
        ''' </summary>
        Private zonasField As String
        
        ''' <summary>
        ''' When reading, XmlConvert accepts "true", "false", "1" and "0" for a Boolean element. An
        ''' absent element reads as False.
        ''' </summary>
        Private extranjeroField As Boolean
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClienteUnico() As Integer
            Get
                Return Me.clienteUnicoField
            End Get
            Set
                Me.clienteUnicoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set
                Me.nombreFiscalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApellidoPaterno() As String
            Get
                Return Me.apellidoPaternoField
            End Get
            Set
                Me.apellidoPaternoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApellidoMaterno() As String
            Get
                Return Me.apellidoMaternoField
            End Get
            Set
                Me.apellidoMaternoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaNacimiento() As String
            Get
                Return Me.fechaNacimientoField
            End Get
            Set
                Me.fechaNacimientoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaisNacionalidad() As String
            Get
                Return Me.paisNacionalidadField
            End Get
            Set
                Me.paisNacionalidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActividadEconomica() As String
            Get
                Return Me.actividadEconomicaField
            End Get
            Set
                Me.actividadEconomicaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoIdentificacion() As Integer
            Get
                Return Me.tipoIdentificacionField
            End Get
            Set
                Me.tipoIdentificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutoridadIdentificacion() As String
            Get
                Return Me.autoridadIdentificacionField
            End Get
            Set
                Me.autoridadIdentificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroIdentificacion() As String
            Get
                Return Me.numeroIdentificacionField
            End Get
            Set
                Me.numeroIdentificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CURP() As String
            Get
                Return Me.cURPField
            End Get
            Set
                Me.cURPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Vales() As Boolean
            Get
                Return Me.valesField
            End Get
            Set
                Me.valesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comision() As Double
            Get
                ' Comision is a Double, and Double arithmetic rounds in binary. A sum of Comision
                ' values compared with = to an exact Decimal can come out unequal.
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zonas() As String
            Get
                Return Me.zonasField
            End Get
            Set
                Me.zonasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Extranjero() As Boolean
            Get
                Return Me.extranjeroField
            End Get
            Set
                Me.extranjeroField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Correo
        
        ''' <summary>
        ''' ID here is a separate number from Cliente. Both are Integers and both read as 0 when
        ''' absent.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Holds an Integer rather than a Cliente instance, and nothing here ties it to a loaded
        ''' Cliente object.
        ''' </summary>
        Private clienteField As Integer
        
        ''' <summary>
        ''' The property name differs from the element name on purpose. The XmlElement attribute
        ''' makes this property read and write the element "Correo". If the attribute is removed,
        ''' the element becomes "Correo1", and a value sent as "Correo" is silently left as Nothing
        ''' here.
        ''' </summary>
        Private correo1Field As String
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Correo")>  _
        Public Property Correo1() As String
            Get
                ' Code reaches this value through Correo1, while the XML uses the element
                ' "Correo".
                Return Me.correo1Field
            End Get
            Set
                Me.correo1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Direccion
        
        ''' <summary>
        ''' ID and Cliente are Integers that default to 0. An address whose Cliente element is
        ''' missing looks the same as one linked to the number 0.
        ''' </summary>
        Private idField As Integer
        
        ''' <summary>
        ''' Holds an Integer rather than a Cliente instance, as in Correo.Cliente.
        ''' </summary>
        Private clienteField As Integer
        
        ''' <summary>
        ''' Calle and Colonia are plain text and match the element names used in
        ''' clsReporteClientesVales, so they copy across by name.
        ''' </summary>
        Private calleField As String
        
        ''' <summary>
        ''' Colonia may be Nothing when absent. Nothing here requires it.
        ''' </summary>
        Private coloniaField As String
        
        ''' <summary>
        ''' CP, NoExterior and NoInterior are Strings, so leading zeros and non-digit characters are
        ''' kept. An Integer would lose them.
        ''' </summary>
        Private cpField As String
        
        ''' <summary>
        ''' NoExterior and NoInterior are Strings and are commonly left Nothing.
        ''' clsReporteClientesVales writes No_Exterior and No_Interior, which are different element
        ''' names.
        ''' </summary>
        Private noExteriorField As String
        
        ''' <summary>
        ''' NoInterior is sent only when it is not Nothing. An empty string still produces an empty
        ''' element.
        ''' </summary>
        Private noInteriorField As String
        
        ''' <summary>
        ''' IdCiudad and Ciudad are set separately, and nothing here keeps them consistent with each
        ''' other.
        ''' </summary>
        Private idCiudadField As Integer
        
        ''' <summary>
        ''' Ciudad holds text alongside IdCiudad, and a Ciudad entry's Descripcion would have to be
        ''' copied here by hand.
        ''' </summary>
        Private ciudadField As String
        
        '''<remarks/>
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cliente() As Integer
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CP() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoExterior() As String
            Get
                Return Me.noExteriorField
            End Get
            Set
                Me.noExteriorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoInterior() As String
            Get
                Return Me.noInteriorField
            End Get
            Set
                Me.noInteriorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IdCiudad() As Integer
            Get
                Return Me.idCiudadField
            End Get
            Set
                Me.idCiudadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Ciudad
        
        ''' <summary>
        ''' IdCiudad has the same element name and Integer type as Direccion.IdCiudad, so a value
        ''' can be assigned across directly.
        ''' </summary>
        Private idCiudadField As Integer
        
        ''' <summary>
        ''' Descripcion is text. Nothing here makes it unique within a list of cities.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        Public Property IdCiudad() As Integer
            Get
                Return Me.idCiudadField
            End Get
            Set
                Me.idCiudadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusquedaCliente
        
        ''' <summary>
        ''' Leaving a property as Nothing omits its element from the request, while String.Empty
        ''' sends an empty element. The service can receive these two cases differently.
        ''' </summary>
        Private rFCField As String
        
        ''' <summary>
        ''' NombreFiscal follows the same Nothing-versus-empty rule as RFC above. Filling both sends
        ''' both as separate criteria.
        ''' </summary>
        Private nombreFiscalField As String
        
        '''<remarks/>
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreFiscal() As String
            Get
                Return Me.nombreFiscalField
            End Get
            Set
                Me.nombreFiscalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Estacion
        
        ''' <summary>
        ''' NoEstacion defaults to 0 when absent, like the other NoEstacion elements.
        ''' </summary>
        Private noEstacionField As Integer
        
        ''' <summary>
        ''' NombreEstacion is plain text with no length or format check.
        ''' </summary>
        Private nombreEstacionField As String
        
        ''' <summary>
        ''' Both property names start in lower case, so the elements are "intZona" and "strZona".
        ''' These do not match Empresa's "IntZona", because XML names are case-sensitive.
        ''' </summary>
        Private intZonaField As Integer
        
        ''' <summary>
        ''' strZona and intZona are independent. Setting one does not update the other, so they can
        ''' disagree.
        ''' </summary>
        Private strZonaField As String
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreEstacion() As String
            Get
                Return Me.nombreEstacionField
            End Get
            Set
                Me.nombreEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property intZona() As Integer
            Get
                ' VB identifiers ignore case, so code may write IntZona and still reach this
                ' property. The XML element name keeps the declared lower-case spelling.
                Return Me.intZonaField
            End Get
            Set
                Me.intZonaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strZona() As String
            Get
                Return Me.strZonaField
            End Get
            Set
                Me.strZonaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatoValeImp
        
        ''' <summary>
        ''' NoEstacion here uses the same element name and type as in Empresa and Vale.
        ''' </summary>
        Private noEstacionField As Integer
        
        ''' <summary>
        ''' Folio is a single Integer, while Vale carries the pair FolioI and FolioF. Nothing here
        ''' ties this value to either bound.
        ''' </summary>
        Private folioField As Integer
        
        ''' <summary>
        ''' NombreCliente is one String, unlike Cliente's split name parts. Rebuilding it from a
        ''' Cliente is left to the caller.
        ''' </summary>
        Private nombreClienteField As String
        
        ''' <summary>
        ''' NoCliente is an Integer that defaults to 0. Nothing links it to a loaded Cliente
        ''' instance.
        ''' </summary>
        Private noClienteField As Integer
        
        ''' <summary>
        ''' An absent element leaves the default Date value, as in Ticket.Fecha.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Double, so the same binary rounding applies here as to DatoVale.Precio.
        ''' </summary>
        Private valorField As Double
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Folio() As Integer
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreCliente() As String
            Get
                Return Me.nombreClienteField
            End Get
            Set
                Me.nombreClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoCliente() As Integer
            Get
                Return Me.noClienteField
            End Get
            Set
                Me.noClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valor() As Double
            Get
                ' XmlSerializer writes a Double in round-trip form, so the value read back equals
                ' the one sent. Any binary rounding was already present before sending.
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Banco
        
        ''' <summary>
        ''' NoBanco defaults to 0 when absent. Nothing here keeps it unique within a list of banks.
        ''' </summary>
        Private noBancoField As Integer
        
        ''' <summary>
        ''' NombreCorto and Nombre are independent Strings, and either may be Nothing.
        ''' </summary>
        Private nombreCortoField As String
        
        ''' <summary>
        ''' Nombre is not derived from NombreCorto or the other way round.
        ''' </summary>
        Private nombreField As String
        
        '''<remarks/>
        Public Property NoBanco() As Integer
            Get
                Return Me.noBancoField
            End Get
            Set
                Me.noBancoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreCorto() As String
            Get
                Return Me.nombreCortoField
            End Get
            Set
                Me.nombreCortoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatoVale
        
        ''' <summary>
        ''' Producto is an Integer here, like Vale.Producto, but a String in Ticket under the same
        ''' element name.
        ''' </summary>
        Private productoField As Integer
        
        ''' <summary>
        ''' Descripcion is free text attached to the product number.
        ''' </summary>
        Private descripcionField As String
        
        ''' <summary>
        ''' Precio is a Double while IEPS is a Decimal. Combining them in arithmetic requires
        ''' converting one type to the other, and Double carries binary rounding error into the
        ''' result.
        ''' </summary>
        Private precioField As Double
        
        ''' <summary>
        ''' IEPS is a Decimal. CDec on a Double rounds to 15 significant digits, so CDec(0.1 + 0.2)
        ''' gives 0.3 even though the Double sum is 0.30000000000000004.
        ''' </summary>
        Private iEPSField As Decimal
        
        '''<remarks/>
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Precio() As Double
            Get
                Return Me.precioField
            End Get
            Set
                Me.precioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IEPS() As Decimal
            Get
                Return Me.iEPSField
            End Get
            Set
                Me.iEPSField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vale
        
        ''' <summary>
        ''' RFCEmpresa, LetraFolio and NoFactura use the same element names as in FacturaHistorial,
        ''' so a Vale can be filled from a history entry field by field without conversion.
        ''' </summary>
        Private rFCEmpresaField As String
        
        ''' <summary>
        ''' LetraFolio may be Nothing when absent, independently of NoFactura.
        ''' </summary>
        Private letraFolioField As String
        
        ''' <summary>
        ''' NoFactura defaults to 0. Nothing here checks that a matching invoice exists.
        ''' </summary>
        Private noFacturaField As Integer
        
        ''' <summary>
        ''' NoEstacion is an Integer, like the other NoEstacion elements.
        ''' </summary>
        Private noEstacionField As Integer
        
        ''' <summary>
        ''' Producto is an Integer number, matching DatoVale.Producto by name and type.
        ''' </summary>
        Private productoField As Integer
        
        ''' <summary>
        ''' Integer, unlike Ticket.Cantidad, which is Decimal, so a fractional quantity cannot be
        ''' stored here.
        ''' </summary>
        Private cantidadField As Integer
        
        ''' <summary>
        ''' Nothing in this class checks that FolioI and FolioF are in order or that they agree with
        ''' Cantidad.
        ''' </summary>
        Private folioIField As Integer
        
        ''' <summary>
        ''' FolioF is stored as given. A value below FolioI is accepted without error.
        ''' </summary>
        Private folioFField As Integer
        
        ''' <summary>
        ''' Gasolina is an Integer, not a Boolean, so any number passes through unchanged.
        ''' </summary>
        Private gasolinaField As Integer
        
        '''<remarks/>
        Public Property RFCEmpresa() As String
            Get
                Return Me.rFCEmpresaField
            End Get
            Set
                Me.rFCEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoFactura() As Integer
            Get
                Return Me.noFacturaField
            End Get
            Set
                Me.noFacturaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoEstacion() As Integer
            Get
                Return Me.noEstacionField
            End Get
            Set
                Me.noEstacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Producto() As Integer
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cantidad() As Integer
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioI() As Integer
            Get
                Return Me.folioIField
            End Get
            Set
                Me.folioIField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FolioF() As Integer
            Get
                Return Me.folioFField
            End Get
            Set
                Me.folioFField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Gasolina() As Integer
            Get
                Return Me.gasolinaField
            End Get
            Set
                Me.gasolinaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Vales
        
        ''' <summary>
        ''' Starts as Nothing and stays Nothing until something assigns it, so check for Nothing
        ''' before iterating. The getter returns the stored array itself, not a copy, so changing an
        ''' element through it changes this object. The array is written as a ListaVales element
        ''' whose items take the type name Vale.
        ''' </summary>
        Private listaValesField() As Vale
        
        '''<remarks/>
        Public Property ListaVales() As Vale()
            Get
                ' The getter hands back Nothing until an array is assigned. A For Each over it
                ' then throws NullReferenceException.
                Return Me.listaValesField
            End Get
            Set
                ' The setter keeps the caller's array reference. When written, an empty array
                ' produces an empty ListaVales element and reads back as a zero-length array,
                ' while Nothing leaves the element out.
                Me.listaValesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsReporteClientesVales
        
        ''' <summary>
        ''' Every member is a String, including ones that are numbers or flags in Cliente:
        ''' ID_Cliente, No_ClienteUnico, Comision, Activo_Vales and Extranjero. Values arrive as
        ''' text with no conversion. Sorting, summing or comparing them as numbers or booleans needs
        ''' explicit parsing, and parsing can fail on empty or Nothing values.
        ''' </summary>
        Private zonasField As String
        
        ''' <summary>
        ''' Estacion is text, while the NoEstacion elements elsewhere are Integers. Copying needs a
        ''' conversion, and that conversion fails on empty or non-numeric text.
        ''' </summary>
        Private estacionField As String
        
        ''' <summary>
        ''' Parsing ID_Cliente with Integer.Parse throws on "" or Nothing. Integer.TryParse returns
        ''' False and sets 0 instead, so TryParse("12a", n) leaves n at 0.
        ''' </summary>
        Private iD_ClienteField As String
        
        ''' <summary>
        ''' No_ClienteUnico is text. Cliente.ClienteUnico is an Integer, and the element names
        ''' differ too.
        ''' </summary>
        Private no_ClienteUnicoField As String
        
        ''' <summary>
        ''' RFC has the same element name as Cliente.RFC and FacturaHistorial.RFC, and all are
        ''' Strings, so it copies across directly.
        ''' </summary>
        Private rFCField As String
        
        ''' <summary>
        ''' Nombre_Fiscal differs from NombreFiscal in other types only by the underscore, but as an
        ''' element name it is different.
        ''' </summary>
        Private nombre_FiscalField As String
        
        ''' <summary>
        ''' Apellido_Paterno and Apellido_Materno are the underscored counterparts of Cliente's
        ''' ApellidoPaterno and ApellidoMaterno, so they are different element names.
        ''' </summary>
        Private apellido_PaternoField As String
        
        Private apellido_MaternoField As String
        
        ''' <summary>
        ''' Fecha_Nacimiento is a String, the same type as Cliente.FechaNacimiento, so no parsing is
        ''' needed to copy between them.
        ''' </summary>
        Private fecha_NacimientoField As String
        
        ''' <summary>
        ''' Curp is spelled in mixed case. Code can reach it as CURP, but the XML element stays
        ''' "Curp".
        ''' </summary>
        Private curpField As String
        
        ''' <summary>
        ''' Telefono matches Cliente.Telefono by element name and type.
        ''' </summary>
        Private telefonoField As String
        
        ''' <summary>
        ''' Pais carries text under a different element name from Cliente.PaisNacionalidad.
        ''' </summary>
        Private paisField As String
        
        ''' <summary>
        ''' ID_Actividad and Actividad are independent Strings. Nothing keeps the number and the
        ''' text consistent.
        ''' </summary>
        Private iD_ActividadField As String
        
        Private actividadField As String
        
        ''' <summary>
        ''' Identificacion is text. Converting it to match Cliente.TipoIdentificacion fails on
        ''' non-numeric values.
        ''' </summary>
        Private identificacionField As String
        
        Private autoridad_IdentificacionField As String
        
        Private no_IdentificacionField As String
        
        ''' <summary>
        ''' Tipo_Persona is text with no fixed set of values enforced here.
        ''' </summary>
        Private tipo_PersonaField As String
        
        ''' <summary>
        ''' Activo_Vales is text. CBool("1") returns True and CBool("True") returns True, but
        ''' Boolean.Parse("1") throws FormatException, so the chosen parser decides which spellings
        ''' work.
        ''' </summary>
        Private activo_ValesField As String
        
        ''' <summary>
        ''' Text here, while Cliente.Comision is a Double. Copying between the two types needs a
        ''' conversion, and that conversion fails on text that is not a number.
        ''' </summary>
        Private comisionField As String
        
        ''' <summary>
        ''' Extranjero is text here but a Boolean in Cliente. The same parsing differences as for
        ''' Activo_Vales apply.
        ''' </summary>
        Private extranjeroField As String
        
        ''' <summary>
        ''' The ten _Apoderado members form a separate group of Strings. Nothing ties them to the
        ''' non-_Apoderado members, and all are Nothing when their elements are absent.
        ''' </summary>
        Private nombre_ApoderadoField As String
        
        Private apellido_Paterno_ApoderadoField As String
        
        Private apellido_Materno_ApoderadoField As String
        
        ''' <summary>
        ''' Fecha_Nacimiento_Apoderado is text with no date check, like Fecha_Nacimiento.
        ''' </summary>
        Private fecha_Nacimiento_ApoderadoField As String
        
        ''' <summary>
        ''' RFC_Apoderado is a separate element from RFC. The two can hold different values or both
        ''' be Nothing.
        ''' </summary>
        Private rFC_ApoderadoField As String
        
        Private curp_ApoderadoField As String
        
        Private identificacion_ApoderadoField As String
        
        ''' <summary>
        ''' Nombre_Identificacion_Apoderado has no counterpart among the non-_Apoderado members of
        ''' this class.
        ''' </summary>
        Private nombre_Identificacion_ApoderadoField As String
        
        Private no_Identificacion_ApoderadoField As String
        
        Private autoridad_Identificacion_ApoderadoField As String
        
        ''' <summary>
        ''' Calle and Colonia match Direccion.Calle and Direccion.Colonia by element name and type.
        ''' </summary>
        Private calleField As String
        
        Private coloniaField As String
        
        ''' <summary>
        ''' Codigo_Postal holds text like Direccion.CP, but under a different element name, so it
        ''' does not map by name.
        ''' </summary>
        Private codigo_PostalField As String
        
        ''' <summary>
        ''' No_Exterior and No_Interior use underscores, unlike Direccion's NoExterior and
        ''' NoInterior.
        ''' </summary>
        Private no_ExteriorField As String
        
        Private no_InteriorField As String
        
        ''' <summary>
        ''' Ciudad is text with no IdCiudad beside it in this class.
        ''' </summary>
        Private ciudadField As String
        
        '''<remarks/>
        Public Property Zonas() As String
            Get
                ' All accessors in this class return text exactly as stored. No trimming or
                ' conversion happens on read.
                Return Me.zonasField
            End Get
            Set
                Me.zonasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Estacion() As String
            Get
                Return Me.estacionField
            End Get
            Set
                Me.estacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ID_Cliente() As String
            Get
                Return Me.iD_ClienteField
            End Get
            Set
                Me.iD_ClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property No_ClienteUnico() As String
            Get
                Return Me.no_ClienteUnicoField
            End Get
            Set
                Me.no_ClienteUnicoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set
                Me.rFCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre_Fiscal() As String
            Get
                Return Me.nombre_FiscalField
            End Get
            Set
                Me.nombre_FiscalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Apellido_Paterno() As String
            Get
                Return Me.apellido_PaternoField
            End Get
            Set
                Me.apellido_PaternoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Apellido_Materno() As String
            Get
                Return Me.apellido_MaternoField
            End Get
            Set
                Me.apellido_MaternoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha_Nacimiento() As String
            Get
                Return Me.fecha_NacimientoField
            End Get
            Set
                Me.fecha_NacimientoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ID_Actividad() As String
            Get
                Return Me.iD_ActividadField
            End Get
            Set
                Me.iD_ActividadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Actividad() As String
            Get
                Return Me.actividadField
            End Get
            Set
                Me.actividadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Identificacion() As String
            Get
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Autoridad_Identificacion() As String
            Get
                Return Me.autoridad_IdentificacionField
            End Get
            Set
                Me.autoridad_IdentificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property No_Identificacion() As String
            Get
                Return Me.no_IdentificacionField
            End Get
            Set
                Me.no_IdentificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo_Persona() As String
            Get
                Return Me.tipo_PersonaField
            End Get
            Set
                Me.tipo_PersonaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Activo_Vales() As String
            Get
                Return Me.activo_ValesField
            End Get
            Set
                Me.activo_ValesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comision() As String
            Get
                Return Me.comisionField
            End Get
            Set
                Me.comisionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Extranjero() As String
            Get
                Return Me.extranjeroField
            End Get
            Set
                Me.extranjeroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre_Apoderado() As String
            Get
                Return Me.nombre_ApoderadoField
            End Get
            Set
                Me.nombre_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Apellido_Paterno_Apoderado() As String
            Get
                Return Me.apellido_Paterno_ApoderadoField
            End Get
            Set
                Me.apellido_Paterno_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Apellido_Materno_Apoderado() As String
            Get
                Return Me.apellido_Materno_ApoderadoField
            End Get
            Set
                Me.apellido_Materno_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fecha_Nacimiento_Apoderado() As String
            Get
                Return Me.fecha_Nacimiento_ApoderadoField
            End Get
            Set
                Me.fecha_Nacimiento_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RFC_Apoderado() As String
            Get
                Return Me.rFC_ApoderadoField
            End Get
            Set
                Me.rFC_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Curp_Apoderado() As String
            Get
                Return Me.curp_ApoderadoField
            End Get
            Set
                Me.curp_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Identificacion_Apoderado() As String
            Get
                Return Me.identificacion_ApoderadoField
            End Get
            Set
                Me.identificacion_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Nombre_Identificacion_Apoderado() As String
            Get
                Return Me.nombre_Identificacion_ApoderadoField
            End Get
            Set
                Me.nombre_Identificacion_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property No_Identificacion_Apoderado() As String
            Get
                Return Me.no_Identificacion_ApoderadoField
            End Get
            Set
                Me.no_Identificacion_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Autoridad_Identificacion_Apoderado() As String
            Get
                Return Me.autoridad_Identificacion_ApoderadoField
            End Get
            Set
                Me.autoridad_Identificacion_ApoderadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Codigo_Postal() As String
            Get
                Return Me.codigo_PostalField
            End Get
            Set
                Me.codigo_PostalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property No_Exterior() As String
            Get
                Return Me.no_ExteriorField
            End Get
            Set
                Me.no_ExteriorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property No_Interior() As String
            Get
                Return Me.no_InteriorField
            End Get
            Set
                Me.no_InteriorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CatalogoGenerico
        
        ''' <summary>
        ''' Nothing in this type prevents two entries from sharing a Clave. Loading a list of them
        ''' into a Dictionary keyed by Clave throws ArgumentException on the first duplicate.
        ''' </summary>
        Private claveField As String
        
        ''' <summary>
        ''' Valor is free text paired with Clave, and either may be Nothing when absent.
        ''' </summary>
        Private valorField As String
        
        '''<remarks/>
        Public Property Clave() As String
            Get
                ' The getter returns the key as stored, with its case intact. A case-sensitive
                ' lookup treats "a" and "A" as different keys.
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardarRazonSocialCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardarValesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BorrarPDFCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardaConfEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregaPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregaPermisoEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BitacoraVersionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BitacoraVersionTPVCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregarApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregarUsuarioIUGCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DatosUsuarioIUG
        
        ''' <summary>
        ''' LetraFolio is a String and may be Nothing.
        ''' </summary>
        Private letraFolioField As String
        
        ''' <summary>
        ''' TodasLetras is a separate Boolean. Nothing here checks it against LetraFolio, so both
        ''' can be set at once.
        ''' </summary>
        Private todasLetrasField As Boolean
        
        ''' <summary>
        ''' Zona is written as the element "Zona", while Empresa writes "IntZona" and Estacion
        ''' writes "intZona". The three names do not map onto each other.
        ''' </summary>
        Private zonaField As Integer
        
        '''<remarks/>
        Public Property LetraFolio() As String
            Get
                Return Me.letraFolioField
            End Get
            Set
                Me.letraFolioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TodasLetras() As Boolean
            Get
                Return Me.todasLetrasField
            End Get
            Set
                Me.todasLetrasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zona() As Integer
            Get
                Return Me.zonaField
            End Get
            Set
                Me.zonaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregarCodigoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum Catalogos
        
        '''<remarks/>
        Actividades
        
        '''<remarks/>
        Giros
        
        '''<remarks/>
        Identificaciones
        
        '''<remarks/>
        Paises
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregarPagoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AgregarAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' File format the invoicing service is asked to return, serialized in the tempuri.org XML
    ''' namespace. XmlSerializer writes and reads these members by name ("PDF", "XML", "PDFTicket"),
    ''' not by number, so renaming a member changes the value sent to the service and no longer
    ''' matches what it expects. Reordering members leaves the wire format alone but changes the
    ''' local integer values (PDF = 0, XML = 1, PDFTicket = 2), which matters to any code that casts
    ''' them to or from Integer. An uninitialized TipoArchivos variable is PDF, because that member
    ''' is 0. If the service returns a name not listed here, deserializing the response throws
    ''' instead of yielding a default. Updating the web reference rewrites this file, so hand edits
    ''' here are lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TipoArchivos
        
        '''<remarks/>
        PDF
        
        '''<remarks/>
        XML
        
        '''<remarks/>
        PDFTicket
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ListaZonas_Desktop_EstadisticaCompletedEventHandler(ByVal sender As Object, ByVal e As ListaZonas_Desktop_EstadisticaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ReenviarFacturaCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarCodigosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitaAnexoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitaApoderadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub RegistrarMovimientosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarPermisoEstacionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarPermisoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
End Namespace
