' Declares the data classes a SOAP web service exchanges through XmlSerializer, the shared
' TiposDato enum, and the event-argument classes and delegates that report when asynchronous calls
' complete. Every data property reads and writes one private field with no checks. The serializer
' maps each property to an XML element of the same name in the XmlType namespace, so names, types
' and declaration order form the wire contract. Some classes nest others as arrays, such as
' Usuario holding Permiso(). Each CompletedEventArgs class keeps the results array from its Friend
' constructor and returns element 0 as Result, cast with CType because Option Strict forbids
' implicit narrowing.
Option Strict On
Option Explicit On


Namespace wsLanbeto
    
    ''' <summary>
    ''' Every data class below carries this same set of attributes. DebuggerStepThrough makes the
    ''' debugger step over these accessors. Serializable lets runtime serializers such as
    ''' BinaryFormatter copy the private fields, and DesignerCategory code keeps the class out of
    ''' the designer. XmlType places the type in the service namespace, and on input, elements in
    ''' any other namespace do not match and leave the properties at their defaults. XmlSerializer
    ''' needs a public parameterless constructor, which each data class gets implicitly because none
    ''' declares one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class VersionApp
        
        ''' <summary>
        ''' Major, Minor and Revision are independent Integers that start at 0. XmlSerializer always
        ''' writes value-type properties, so an unset part travels as 0. A reply that omits an
        ''' element leaves that part at 0, so a reply carrying only Major 3 and Minor 1 reads back
        ''' as 3, 1, 0.
        ''' </summary>
        Private majorField As Integer
        
        ''' <summary>
        ''' No range is enforced on any part, so negative numbers are stored and sent exactly as
        ''' given, and code that compares versions cannot assume non-negative input.
        ''' </summary>
        Private minorField As Integer
        
        ''' <summary>
        ''' The class defines no comparison, no Equals override and no ToString. Two instances that
        ''' both hold 3, 1, 0 are therefore not equal under Equals, which falls back to reference
        ''' identity. Comparing versions means checking Major, then Minor, then Revision, in that
        ''' order.
        ''' </summary>
        Private revisionField As Integer
        
        '''<remarks/>
        Public Property Major() As Integer
            Get
                ' The getter and setter pass the field straight through, and no event or flag
                ' marks a change, so nothing can observe when a value is replaced.
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Revision() As Integer
            Get
                Return Me.revisionField
            End Get
            Set
                Me.revisionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Archivo
        
        ''' <summary>
        ''' Tipo is an Integer here but a String in Conexiones and Actualizacion, so under Option
        ''' Strict On, moving a value between those types needs CStr or CInt. On input, non-numeric
        ''' text in this element makes XmlSerializer throw during deserialization instead of storing
        ''' a partial value.
        ''' </summary>
        Private tipoField As Integer
        
        ''' <summary>
        ''' Nombre stays Nothing until it is set. XmlSerializer leaves a Nothing string out of the
        ''' output, and a reply without the element leaves the property Nothing, while an empty
        ''' element gives an empty string. Callers must therefore handle both Nothing and empty.
        ''' </summary>
        Private nombreField As String
        
        ''' <summary>
        ''' Critica defaults to False and is always written. XmlSerializer accepts xs:boolean text,
        ''' which covers true, false, 1 and 0, and throws on any other text.
        ''' </summary>
        Private criticaField As Boolean
        
        ''' <summary>
        ''' The digest is kept as the received String, with no hashing or format check. String
        ''' equality in .NET is ordinal and case-sensitive by default, so comparing this value with
        ''' a locally computed digest needs both sides in the same text form, letter case included.
        ''' </summary>
        Private mD5Field As String
        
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
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Critica() As Boolean
            Get
                Return Me.criticaField
            End Get
            Set
                Me.criticaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MD5() As String
            Get
                Return Me.mD5Field
            End Get
            Set
                Me.mD5Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Actualizaciones
        
        ''' <summary>
        ''' The array serializes as an Archivos wrapper element holding one Archivo element per
        ''' entry, each named after the item type. A Nothing array writes no wrapper at all, while
        ''' an empty wrapper on input gives a zero-length array, so code reading Archivos must treat
        ''' Nothing and empty as separate cases.
        ''' </summary>
        Private archivosField() As Archivo
        
        '''<remarks/>
        Public Property Archivos() As Archivo()
            Get
                ' Returns the stored array itself, not a copy. Changing an entry through the
                ' returned reference changes this object's content. ReDim on the returned variable
                ' replaces only the caller's variable, not this field.
                Return Me.archivosField
            End Get
            Set
                ' Stores the caller's array reference, so the caller and this object share one
                ' array after the assignment.
                Me.archivosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Conexiones
        
        ''' <summary>
        ''' ID is an Integer that XmlSerializer always sends, so an object whose ID was never set
        ''' sends 0, and the receiver cannot tell that from a real 0.
        ''' </summary>
        Private idField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Server, BaseDatos, Usuario and Password are held as separate strings. This class builds
        ''' no connection string and checks none of them, so empty or Nothing values are passed on
        ''' exactly as they are.
        ''' </summary>
        Private serverField As String
        
        Private baseDatosField As String
        
        Private usuarioField As String
        
        ''' <summary>
        ''' The value is kept exactly as assigned. Because the class is Serializable, runtime
        ''' serializers copy this field along with the others, and XmlSerializer writes it as a
        ''' Password element whenever it is not Nothing.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Tipo is a String here, unlike the Integer Tipo of Archivo and Modulos, and Modulos keeps
        ''' its own TipoBD String as well, so any mapping between these has to be written
        ''' explicitly.
        ''' </summary>
        Private tipoField As String
        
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
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Server() As String
            Get
                Return Me.serverField
            End Get
            Set
                Me.serverField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseDatos() As String
            Get
                Return Me.baseDatosField
            End Get
            Set
                Me.baseDatosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Dato
        
        ''' <summary>
        ''' Dato1, Dato2 and Dato3 are three separate strings that the class neither relates nor
        ''' checks. The serializer writes them in declaration order, Dato1 first.
        ''' </summary>
        Private dato1Field As String
        
        Private dato2Field As String
        
        Private dato3Field As String
        
        ''' <summary>
        ''' Imagen is a Byte array marked base64Binary, so XmlSerializer encodes its bytes as one
        ''' base64 text node. A 3-byte array becomes 4 characters, and in general n bytes become 4
        ''' times n/3 characters, rounded up, which makes that part of the XML about a third larger
        ''' than the raw data.
        ''' </summary>
        Private imagenField() As Byte
        
        '''<remarks/>
        Public Property Dato1() As String
            Get
                Return Me.dato1Field
            End Get
            Set
                Me.dato1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dato2() As String
            Get
                Return Me.dato2Field
            End Get
            Set
                Me.dato2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dato3() As String
            Get
                Return Me.dato3Field
            End Get
            Set
                Me.dato3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Imagen() As Byte()
            Get
                ' Returns the stored byte array reference, so writing into it changes the bytes
                ' this object will serialize.
                Return Me.imagenField
            End Get
            Set
                Me.imagenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TipoPermisoEspecial
        
        ''' <summary>
        ''' ID is capitalised here, while TipoPermiso spells its key Id. XML element names are
        ''' case-sensitive, so ID and Id are different elements on the wire and must match the
        ''' service's spelling exactly.
        ''' </summary>
        Private idField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Modulo is a plain string. Nothing in this class ties it to the Modulo of
        ''' PermisosEspeciales or to the Integer module keys in Permiso and Modulos.
        ''' </summary>
        Private moduloField As String
        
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
        
        '''<remarks/>
        Public Property Modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TipoPermiso
        
        ''' <summary>
        ''' Id defaults to 0 and is always written, and the class itself holds no reference to a
        ''' TipoPermisoEspecial.
        ''' </summary>
        Private idField As Integer
        
        Private descripcionField As String
        
        ''' <summary>
        ''' Valor is a single Boolean per entry that defaults to False, so an entry added without
        ''' setting it is sent as False rather than left out.
        ''' </summary>
        Private valorField As Boolean
        
        '''<remarks/>
        Public Property Id() As Integer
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
        
        '''<remarks/>
        Public Property Valor() As Boolean
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class PermisosEspeciales
        
        ''' <summary>
        ''' Modulo and Usuario are plain strings, and this Usuario property is unrelated to the
        ''' Usuario class. Inside this class the name Usuario resolves to the property, so the class
        ''' type would need to be qualified here.
        ''' </summary>
        Private moduloField As String
        
        Private usuarioField As String
        
        ''' <summary>
        ''' XmlArrayItem with IsNullable False makes XmlSerializer skip Nothing entries instead of
        ''' writing nil elements. For example, an array of three whose middle entry is Nothing is
        ''' sent as two TipoPermiso elements inside a Permisos wrapper and reads back with length
        ''' two.
        ''' </summary>
        Private permisosField() As TipoPermiso
        
        '''<remarks/>
        Public Property Modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Permisos() As TipoPermiso()
            Get
                Return Me.permisosField
            End Get
            Set
                Me.permisosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Permiso
        
        ''' <summary>
        ''' Permiso holds only Integer keys and flags plus one String, so every member except
        ''' NombreModulo is always written, with 0 for anything unset.
        ''' </summary>
        Private llavePermisoField As Integer
        
        ''' <summary>
        ''' This Integer property has the same name as the TipoPermiso class. Inside Permiso that
        ''' name resolves to the property, so code in this class that needs the class type must
        ''' qualify it with the namespace.
        ''' </summary>
        Private tipoPermisoField As Integer
        
        Private llaveObjetoField As Integer
        
        Private llaveModuloField As Integer
        
        Private nombreModuloField As String
        
        ''' <summary>
        ''' PermiteVer and the other Permite members are Integers here, while Modulos has Boolean
        ''' flags with the same names. Option Strict On forbids implicit Integer to Boolean
        ''' conversion, so copying between the two classes needs CBool or a test such as value
        ''' &lt;&gt; 0.
        ''' </summary>
        Private permiteVerField As Integer
        
        Private permiteAgregarField As Integer
        
        ''' <summary>
        ''' Modulos has PermiteEditar and no PermiteModificar, and Permiso has the reverse, so a
        ''' copy between the two classes by element name would skip both members.
        ''' </summary>
        Private permiteModificarField As Integer
        
        Private permiteConsultarField As Integer
        
        Private permiteEliminarField As Integer
        
        '''<remarks/>
        Public Property LlavePermiso() As Integer
            Get
                Return Me.llavePermisoField
            End Get
            Set
                Me.llavePermisoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoPermiso() As Integer
            Get
                Return Me.tipoPermisoField
            End Get
            Set
                Me.tipoPermisoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LlaveObjeto() As Integer
            Get
                Return Me.llaveObjetoField
            End Get
            Set
                Me.llaveObjetoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LlaveModulo() As Integer
            Get
                Return Me.llaveModuloField
            End Get
            Set
                Me.llaveModuloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreModulo() As String
            Get
                Return Me.nombreModuloField
            End Get
            Set
                Me.nombreModuloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteVer() As Integer
            Get
                Return Me.permiteVerField
            End Get
            Set
                Me.permiteVerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteAgregar() As Integer
            Get
                Return Me.permiteAgregarField
            End Get
            Set
                Me.permiteAgregarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteModificar() As Integer
            Get
                Return Me.permiteModificarField
            End Get
            Set
                Me.permiteModificarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteConsultar() As Integer
            Get
                Return Me.permiteConsultarField
            End Get
            Set
                Me.permiteConsultarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteEliminar() As Integer
            Get
                Return Me.permiteEliminarField
            End Get
            Set
                Me.permiteEliminarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Usuario
        
        ''' <summary>
        ''' LlaveUsuario is an Integer that is always sent, so a new Usuario whose key was never set
        ''' goes out with 0.
        ''' </summary>
        Private llaveUsuarioField As Integer
        
        ''' <summary>
        ''' The property is Usuario1 in code, but XmlElement renames its element to Usuario.
        ''' Changing that attribute argument would stop replies that use the Usuario element from
        ''' filling this field.
        ''' </summary>
        Private usuario1Field As String
        
        ''' <summary>
        ''' The value is stored exactly as assigned, and nothing in this class transforms it before
        ''' XmlSerializer writes it as a Password element.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Nombre, AppPat and AppMat are separate strings that this class never joins. Any of them
        ''' may be Nothing after deserialization if the reply leaves it out.
        ''' </summary>
        Private nombreField As String
        
        Private appPatField As String
        
        Private appMatField As String
        
        ''' <summary>
        ''' Rol is an Integer here, while a Rol class exists with its own Integer LlaveRol. Inside
        ''' Usuario the name Rol means this property, so the class type needs qualifying in this
        ''' scope. Nothing here checks that the number matches any Rol object's LlaveRol.
        ''' </summary>
        Private rolField As Integer
        
        Private activoField As Boolean
        
        ''' <summary>
        ''' FechaAlta holds Date.MinValue when never set, and it is always written. XmlSerializer
        ''' writes a Date according to its Kind: Utc values end in Z, Local values carry the
        ''' machine's offset, and Unspecified values carry no offset. The same instant can therefore
        ''' read differently on each side.
        ''' </summary>
        Private fechaAltaField As Date
        
        ''' <summary>
        ''' With no XmlArrayItem attribute, the array goes out as a Permisos wrapper with one
        ''' Permiso element per entry. A Nothing entry is written as a nil Permiso element rather
        ''' than skipped, which differs from PermisosEspeciales.Permisos.
        ''' </summary>
        Private permisosField() As Permiso
        
        Private correoField As String
        
        ''' <summary>
        ''' Foto travels base64-encoded like Dato.Imagen. A Nothing array writes no element, and
        ''' reading that back leaves Foto Nothing.
        ''' </summary>
        Private fotoField() As Byte
        
        '''<remarks/>
        Public Property LlaveUsuario() As Integer
            Get
                Return Me.llaveUsuarioField
            End Get
            Set
                Me.llaveUsuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Usuario")>  _
        Public Property Usuario1() As String
            Get
                ' Reads the field mapped to the Usuario element; Visual Basic code must use the
                ' name Usuario1 to reach it.
                Return Me.usuario1Field
            End Get
            Set
                Me.usuario1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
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
        
        '''<remarks/>
        Public Property AppPat() As String
            Get
                Return Me.appPatField
            End Get
            Set
                Me.appPatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AppMat() As String
            Get
                Return Me.appMatField
            End Get
            Set
                Me.appMatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rol() As Integer
            Get
                Return Me.rolField
            End Get
            Set
                Me.rolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FechaAlta() As Date
            Get
                Return Me.fechaAltaField
            End Get
            Set
                Me.fechaAltaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Permisos() As Permiso()
            Get
                Return Me.permisosField
            End Get
            Set
                Me.permisosField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Foto() As Byte()
            Get
                Return Me.fotoField
            End Get
            Set
                Me.fotoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Rol
        
        ''' <summary>
        ''' Rol carries an Integer key, two strings and an Activo flag that defaults to False, so a
        ''' Rol built without setting the flag is sent with Activo False.
        ''' </summary>
        Private llaveRolField As Integer
        
        Private nombreField As String
        
        Private descripcionField As String
        
        Private activoField As Boolean
        
        '''<remarks/>
        Public Property LlaveRol() As Integer
            Get
                Return Me.llaveRolField
            End Get
            Set
                Me.llaveRolField = value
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
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Modulos
        
        ''' <summary>
        ''' Modulos is the widest class here and puts display data, flags and connection strings in
        ''' one flat object. XmlSerializer writes every member in declaration order, so each Boolean
        ''' and Integer member appears in every serialized module, even when unset.
        ''' </summary>
        Private llaveModuloField As Integer
        
        Private nombreField As String
        
        ''' <summary>
        ''' Imagen and ImagenCarga are strings, while ImagenB and ImagenCargaB hold bytes. The class
        ''' keeps all four independently, so setting one form neither updates nor clears the other.
        ''' </summary>
        Private imagenField As String
        
        Private imagenCargaField As String
        
        ''' <summary>
        ''' The base64Binary mark turns these bytes into base64 text. A module with both byte images
        ''' set carries both payloads in full every time it is serialized, so an array of modules
        ''' grows with each image.
        ''' </summary>
        Private imagenBField() As Byte
        
        Private imagenCargaBField() As Byte
        
        ''' <summary>
        ''' SegundosCarga is a plain Integer with no range check or conversion, so 0 and negative
        ''' values are stored and sent as given.
        ''' </summary>
        Private segundosCargaField As Integer
        
        ''' <summary>
        ''' NombreDLL and DatoDLL are strings held as received; the class loads nothing and checks
        ''' neither value.
        ''' </summary>
        Private nombreDLLField As String
        
        Private datoDLLField As String
        
        ''' <summary>
        ''' Color and ColorLetras are raw Integers. Inside Modulos the name Color refers to this
        ''' property, so code here that needs the System.Drawing type must write
        ''' System.Drawing.Color in full.
        ''' </summary>
        Private colorField As Integer
        
        Private colorLetrasField As Integer
        
        ''' <summary>
        ''' The Boolean flags from RequiereSeguridad to PermiteEliminar all default to False and are
        ''' independent. The class enforces no combination, so Activo False with Permite flags set
        ''' to True is stored and sent as it is.
        ''' </summary>
        Private requiereSeguridadField As Boolean
        
        Private heredaColoresField As Boolean
        
        ''' <summary>
        ''' Orden is a plain Integer. The class does not sort anything by it and does not prevent
        ''' two modules from holding the same value.
        ''' </summary>
        Private ordenField As Integer
        
        Private internoField As Boolean
        
        Private activoField As Boolean
        
        ''' <summary>
        ''' The four Permite flags here are Booleans and include PermiteEditar, while Permiso uses
        ''' Integers and PermiteModificar, so neither class can be copied into the other field by
        ''' field.
        ''' </summary>
        Private permiteAgregarField As Boolean
        
        Private permiteEditarField As Boolean
        
        Private permiteConsultarField As Boolean
        
        Private permiteEliminarField As Boolean
        
        ''' <summary>
        ''' IdCnx is an Integer, and the class also carries its own Server, BaseDatos, User and
        ''' Password strings. Nothing in the class keeps those strings in step with IdCnx, so
        ''' changing one leaves the others as they were.
        ''' </summary>
        Private idCnxField As Integer
        
        Private serverField As String
        
        Private baseDatosField As String
        
        ''' <summary>
        ''' The login field is called User here but Usuario in Conexiones, so the XML element names
        ''' differ between the two classes.
        ''' </summary>
        Private userField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' TipoBD is a String and Tipo below is an Integer; they are unrelated fields written as
        ''' separate elements.
        ''' </summary>
        Private tipoBDField As String
        
        Private tipoField As Integer
        
        '''<remarks/>
        Public Property LlaveModulo() As Integer
            Get
                Return Me.llaveModuloField
            End Get
            Set
                Me.llaveModuloField = value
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
        
        '''<remarks/>
        Public Property Imagen() As String
            Get
                Return Me.imagenField
            End Get
            Set
                Me.imagenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImagenCarga() As String
            Get
                Return Me.imagenCargaField
            End Get
            Set
                Me.imagenCargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property ImagenB() As Byte()
            Get
                Return Me.imagenBField
            End Get
            Set
                Me.imagenBField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property ImagenCargaB() As Byte()
            Get
                Return Me.imagenCargaBField
            End Get
            Set
                Me.imagenCargaBField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SegundosCarga() As Integer
            Get
                Return Me.segundosCargaField
            End Get
            Set
                Me.segundosCargaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreDLL() As String
            Get
                Return Me.nombreDLLField
            End Get
            Set
                Me.nombreDLLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DatoDLL() As String
            Get
                Return Me.datoDLLField
            End Get
            Set
                Me.datoDLLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Color() As Integer
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ColorLetras() As Integer
            Get
                Return Me.colorLetrasField
            End Get
            Set
                Me.colorLetrasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequiereSeguridad() As Boolean
            Get
                Return Me.requiereSeguridadField
            End Get
            Set
                Me.requiereSeguridadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HeredaColores() As Boolean
            Get
                Return Me.heredaColoresField
            End Get
            Set
                Me.heredaColoresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Orden() As Integer
            Get
                Return Me.ordenField
            End Get
            Set
                Me.ordenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Interno() As Boolean
            Get
                Return Me.internoField
            End Get
            Set
                Me.internoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteAgregar() As Boolean
            Get
                Return Me.permiteAgregarField
            End Get
            Set
                Me.permiteAgregarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteEditar() As Boolean
            Get
                Return Me.permiteEditarField
            End Get
            Set
                Me.permiteEditarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteConsultar() As Boolean
            Get
                Return Me.permiteConsultarField
            End Get
            Set
                Me.permiteConsultarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermiteEliminar() As Boolean
            Get
                Return Me.permiteEliminarField
            End Get
            Set
                Me.permiteEliminarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IdCnx() As Integer
            Get
                Return Me.idCnxField
            End Get
            Set
                Me.idCnxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Server() As String
            Get
                Return Me.serverField
            End Get
            Set
                Me.serverField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseDatos() As String
            Get
                Return Me.baseDatosField
            End Get
            Set
                Me.baseDatosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TipoBD() As String
            Get
                Return Me.tipoBDField
            End Get
            Set
                Me.tipoBDField = value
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
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Resultados
        
        ''' <summary>
        ''' Valor is always a String, whatever Tipo holds. This class performs no conversion, so any
        ''' parsing of the text happens wherever the value is read, with whatever culture that code
        ''' picks.
        ''' </summary>
        Private valorField As String
        
        ''' <summary>
        ''' Tipo is a TiposDato whose unset value is 0, which is Texto, the first member.
        ''' XmlSerializer writes the member name, not the number, so a reply whose text matches no
        ''' member makes deserialization throw.
        ''' </summary>
        Private tipoField As TiposDato
        
        '''<remarks/>
        Public Property Valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As TiposDato
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Parametros
        
        ''' <summary>
        ''' IdParametro and IdReporte are Integers that are always written. IdReporte here is only a
        ''' number and holds no reference to a Reportes object.
        ''' </summary>
        Private idParametroField As Integer
        
        Private idReporteField As Integer
        
        Private parametroField As String
        
        ''' <summary>
        ''' Tipo uses the same TiposDato enum as Resultados and defaults to Texto when unset.
        ''' </summary>
        Private tipoField As TiposDato
        
        Private etiquetaField As String
        
        Private esCatalogoField As Boolean
        
        ''' <summary>
        ''' BaseDatos is a Boolean in this class but a String in Conexiones and Modulos, so code
        ''' that handles several of these types must not treat the shared name as one kind of value.
        ''' </summary>
        Private baseDatosField As Boolean
        
        ''' <summary>
        ''' Valor is a String that stays Nothing until assigned and is left out of the XML while
        ''' Nothing.
        ''' </summary>
        Private valorField As String
        
        '''<remarks/>
        Public Property IdParametro() As Integer
            Get
                Return Me.idParametroField
            End Get
            Set
                Me.idParametroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IdReporte() As Integer
            Get
                Return Me.idReporteField
            End Get
            Set
                Me.idReporteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Parametro() As String
            Get
                Return Me.parametroField
            End Get
            Set
                Me.parametroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As TiposDato
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Etiqueta() As String
            Get
                Return Me.etiquetaField
            End Get
            Set
                Me.etiquetaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EsCatalogo() As Boolean
            Get
                Return Me.esCatalogoField
            End Get
            Set
                Me.esCatalogoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseDatos() As Boolean
            Get
                Return Me.baseDatosField
            End Get
            Set
                Me.baseDatosField = value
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Reportes
        
        ''' <summary>
        ''' Reportes holds display data, a Parametros array and an Integer Conexion. All its Integer
        ''' and Boolean members default to 0 or False and are always serialized.
        ''' </summary>
        Private idReporteField As Integer
        
        Private nombreReporteField As String
        
        ''' <summary>
        ''' The identifier Tamaño contains ñ, so the XML element name does too. XML names allow that
        ''' character, but both sides must spell the name identically for the value to be read.
        ''' </summary>
        Private tamañoField As Integer
        
        Private nombreFisicoField As String
        
        Private colorField As Integer
        
        Private imagenField As String
        
        ''' <summary>
        ''' The property Parametros has type Parametros(), so the wrapper element and every item
        ''' element are both named Parametros. A Nothing array omits the wrapper, and a Nothing
        ''' entry is written as a nil item.
        ''' </summary>
        Private parametrosField() As Parametros
        
        ''' <summary>
        ''' StoreProcedure is a plain string held as received; this class runs nothing with it.
        ''' </summary>
        Private storeProcedureField As String
        
        Private activoField As Boolean
        
        ''' <summary>
        ''' Conexion is an Integer rather than a Conexiones object, and 0 is sent when it was never
        ''' set.
        ''' </summary>
        Private conexionField As Integer
        
        '''<remarks/>
        Public Property IdReporte() As Integer
            Get
                Return Me.idReporteField
            End Get
            Set
                Me.idReporteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreReporte() As String
            Get
                Return Me.nombreReporteField
            End Get
            Set
                Me.nombreReporteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tamaño() As Integer
            Get
                Return Me.tamañoField
            End Get
            Set
                Me.tamañoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NombreFisico() As String
            Get
                Return Me.nombreFisicoField
            End Get
            Set
                Me.nombreFisicoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Color() As Integer
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Imagen() As String
            Get
                Return Me.imagenField
            End Get
            Set
                Me.imagenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Parametros() As Parametros()
            Get
                Return Me.parametrosField
            End Get
            Set
                Me.parametrosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StoreProcedure() As String
            Get
                Return Me.storeProcedureField
            End Get
            Set
                Me.storeProcedureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Activo() As Boolean
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Conexion() As Integer
            Get
                Return Me.conexionField
            End Get
            Set
                Me.conexionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RutasDescarga
        
        ''' <summary>
        ''' Ruta is a string taken as given. No path check happens here, and a Nothing value is left
        ''' out of the XML.
        ''' </summary>
        Private rutaField As String
        
        ''' <summary>
        ''' Internet is a Boolean that defaults to False, so a RutasDescarga created without setting
        ''' it is sent with Internet False.
        ''' </summary>
        Private internetField As Boolean
        
        '''<remarks/>
        Public Property Ruta() As String
            Get
                Return Me.rutaField
            End Get
            Set
                Me.rutaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Internet() As Boolean
            Get
                Return Me.internetField
            End Get
            Set
                Me.internetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsCaracteresReestriccion
        
        ''' <summary>
        ''' The three members are Strings, not Char, so each may hold any number of characters,
        ''' including none. This class performs no replacement itself.
        ''' </summary>
        Private caracterInvalidoField As String
        
        Private caracterValidoField As String
        
        Private reemplazarCaracterField As String
        
        '''<remarks/>
        Public Property CaracterInvalido() As String
            Get
                Return Me.caracterInvalidoField
            End Get
            Set
                Me.caracterInvalidoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CaracterValido() As String
            Get
                Return Me.caracterValidoField
            End Get
            Set
                Me.caracterValidoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReemplazarCaracter() As String
            Get
                Return Me.reemplazarCaracterField
            End Get
            Set
                Me.reemplazarCaracterField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsValidacionesReestriccion
        
        ''' <summary>
        ''' TipoValidacion is a bare Integer, not TiposDato or any other enum, so any value can be
        ''' stored. Valor is the String kept alongside it in the same entry.
        ''' </summary>
        Private tipoValidacionField As Integer
        
        Private valorField As String
        
        '''<remarks/>
        Public Property TipoValidacion() As Integer
            Get
                Return Me.tipoValidacionField
            End Get
            Set
                Me.tipoValidacionField = value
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class clsCampoReestriccion
        
        ''' <summary>
        ''' Modulo and Campo are plain strings, and an entry has no other key field.
        ''' </summary>
        Private moduloField As String
        
        Private campoField As String
        
        ''' <summary>
        ''' Tipo is a bare Integer here, not the TiposDato used by Parametros and Resultados. Under
        ''' Option Strict, putting an Integer into a TiposDato needs CType.
        ''' </summary>
        Private tipoField As Integer
        
        ''' <summary>
        ''' Length and Decimals are independent Integers. The class does not check that Decimals is
        ''' smaller than Length or that either one is positive.
        ''' </summary>
        Private lengthField As Integer
        
        Private decimalsField As Integer
        
        Private formatoFechaField As String
        
        ''' <summary>
        ''' Truncar and Redondear are separate Booleans that may both be True, and nothing here
        ''' decides which one applies first.
        ''' </summary>
        Private truncarField As Boolean
        
        Private redondearField As Boolean
        
        Private valorErrorTipoField As String
        
        ''' <summary>
        ''' ValorErrorTipo and ValorSiNulo are Strings that stay Nothing until set and are left out
        ''' of the XML while Nothing.
        ''' </summary>
        Private valorSiNuloField As String
        
        ''' <summary>
        ''' Each Valida flag is stored apart from the data it goes with. ValidaExpresion can be True
        ''' while Expresion is Nothing, and ValidaCaracteres can be True with an empty Caracteres
        ''' array, because the class keeps no such pairing.
        ''' </summary>
        Private validaNuloField As Boolean
        
        Private validaCaracteresField As Boolean
        
        Private validaExpresionField As Boolean
        
        Private expresionField As String
        
        ''' <summary>
        ''' The two arrays serialize as Validaciones and Caracteres wrappers. Their items are named
        ''' after their element types, clsValidacionesReestriccion and clsCaracteresReestriccion.
        ''' </summary>
        Private validacionesField() As clsValidacionesReestriccion
        
        Private caracteresField() As clsCaracteresReestriccion
        
        '''<remarks/>
        Public Property Modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Campo() As String
            Get
                Return Me.campoField
            End Get
            Set
                Me.campoField = value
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
        Public Property Length() As Integer
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Decimals() As Integer
            Get
                Return Me.decimalsField
            End Get
            Set
                Me.decimalsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FormatoFecha() As String
            Get
                Return Me.formatoFechaField
            End Get
            Set
                Me.formatoFechaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Truncar() As Boolean
            Get
                Return Me.truncarField
            End Get
            Set
                Me.truncarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Redondear() As Boolean
            Get
                Return Me.redondearField
            End Get
            Set
                Me.redondearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValorErrorTipo() As String
            Get
                Return Me.valorErrorTipoField
            End Get
            Set
                Me.valorErrorTipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValorSiNulo() As String
            Get
                Return Me.valorSiNuloField
            End Get
            Set
                Me.valorSiNuloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidaNulo() As Boolean
            Get
                Return Me.validaNuloField
            End Get
            Set
                Me.validaNuloField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidaCaracteres() As Boolean
            Get
                Return Me.validaCaracteresField
            End Get
            Set
                Me.validaCaracteresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidaExpresion() As Boolean
            Get
                Return Me.validaExpresionField
            End Get
            Set
                Me.validaExpresionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Expresion() As String
            Get
                Return Me.expresionField
            End Get
            Set
                Me.expresionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validaciones() As clsValidacionesReestriccion()
            Get
                Return Me.validacionesField
            End Get
            Set
                Me.validacionesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Caracteres() As clsCaracteresReestriccion()
            Get
                Return Me.caracteresField
            End Get
            Set
                Me.caracteresField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Actualizacion
        
        ''' <summary>
        ''' Actualizacion repeats Nombre and MD5 from Archivo, but it names its flag Critico instead
        ''' of Critica and types Tipo as String instead of Integer. The XML of one class therefore
        ''' does not read as the other.
        ''' </summary>
        Private nombreField As String
        
        Private mD5Field As String
        
        Private criticoField As Boolean
        
        Private tipoField As String
        
        ''' <summary>
        ''' RutaLocal is a String held as set; this class neither checks nor touches any file.
        ''' </summary>
        Private rutaLocalField As String
        
        ''' <summary>
        ''' Descargado, Instalado and Errores are separate Booleans with no order enforced.
        ''' Instalado can be True while Descargado is False, and Errores can be False while
        ''' DescErrores holds text.
        ''' </summary>
        Private descargadoField As Boolean
        
        Private instaladoField As Boolean
        
        Private erroresField As Boolean
        
        Private descErroresField As String
        
        '''<remarks/>
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MD5() As String
            Get
                Return Me.mD5Field
            End Get
            Set
                Me.mD5Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Critico() As Boolean
            Get
                Return Me.criticoField
            End Get
            Set
                Me.criticoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RutaLocal() As String
            Get
                Return Me.rutaLocalField
            End Get
            Set
                Me.rutaLocalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Descargado() As Boolean
            Get
                Return Me.descargadoField
            End Get
            Set
                Me.descargadoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Instalado() As Boolean
            Get
                Return Me.instaladoField
            End Get
            Set
                Me.instaladoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Errores() As Boolean
            Get
                Return Me.erroresField
            End Get
            Set
                Me.erroresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DescErrores() As String
            Get
                Return Me.descErroresField
            End Get
            Set
                Me.descErroresField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array passed to the constructor, of which only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in this assembly. The base constructor stores the
        ''' exception, the cancelled flag and the user state behind Error, Cancelled and UserState.
        ''' The results array is kept by reference, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled. Result
                ' therefore never returns a value from a failed or cancelled call, and handlers
                ' that check Error and Cancelled first avoid the throw.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Boolean uses the Visual Basic runtime conversion. A Nothing
                ' element gives False, a String such as True converts, and a value that cannot
                ' convert throws InvalidCastException. A Nothing results array throws
                ' NullReferenceException here.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same results-array pattern as the other CompletedEventArgs classes, with
        ''' element 0 cast to VersionApp.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VersionApp
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to a class type works as a reference cast. A Nothing element returns
                ' Nothing, so a handler must check the result before reading Major, and an object
                ' of any other type throws InvalidCastException.
                Return CType(Me.results(0),VersionApp)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GuardaBitacoraVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Backs the GuardaBitacoraVersionCompletedEventHandler delegate, whose second parameter is
        ''' this type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This Boolean comes from element 0, and a Nothing element reads as False, which a
                ' handler cannot tell apart from an explicit False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerActualizacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold an Actualizacion array for the ObtenerActualizaciones
        ''' operation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to Actualizacion(), the per-file type with Descargado, Instalado and
                ' Errores, not to the Actualizaciones wrapper that ActualizacionCompletedEventArgs
                ' returns. The cast keeps the same array instance, so edits to its entries show up
                ' in later reads of Result.
                Return CType(Me.results(0),Actualizacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerCamposReestriccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the array for the ObtenerCamposReestricciones operation, where element 0 holds the
        ''' field-rule entries.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As clsCampoReestriccion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns clsCampoReestriccion() from element 0. A Nothing element gives Nothing
                ' rather than an empty array, so loops over Result must test for Nothing first.
                Return CType(Me.results(0),clsCampoReestriccion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.79.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TiposDato
        
        '''<remarks/>
        Texto
        
        '''<remarks/>
        Fecha
        
        '''<remarks/>
        Numerico
        
        '''<remarks/>
        Boleano
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardarTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardarPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerCamposReestriccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCamposReestriccionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub GuardaBitacoraVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaBitacoraVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub Modifica_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub Actualiza_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EditarModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BorrarPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ActualizaPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EditarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EditarConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ModificaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EliminaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarReinstalarCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub QuitarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarInstaladoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub MarcarDescargadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    ''' <summary>
    ''' The handler's second argument is the ValidaModuloCompletedEventArgs declared just below,
    ''' named through the SIO8Seguridad root so that it resolves to that same type. A handler should
    ''' check e.Error and e.Cancelled before reading e.Result, which throws in either case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ValidaModuloCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ValidaModuloCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaModuloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Forwards the exception, the cancelled flag and the user state to
            ' AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The call with empty parentheses behaves the same as the bare call form in the
                ' earlier classes; both run the base check before the cast.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ValidaProcesadoCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ValidaProcesadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaProcesadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference, so later reads of Result see any change made to element
            ' 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' A numeric element also converts under the Visual Basic runtime conversion: 0
                ' gives False and any other number gives True.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ActualizacionCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ActualizacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ActualizacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results array for the Actualizacion operation, whose typed value is the
            ' Actualizaciones wrapper.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Actualizaciones
            Get
                Me.RaiseExceptionIfNecessary()
                ' Despite the class name, Result is cast to Actualizaciones, the wrapper holding
                ' an Archivo() array, not to Actualizacion. Reaching the files needs
                ' Result.Archivos, which may itself be Nothing.
                Return CType(Me.results(0), Actualizaciones)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerParametrosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerParametrosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array whose element 0 carries the Parametros entries.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Parametros()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Parametros(), and each entry's Valor is still a String, whatever its
                ' Tipo holds.
                Return CType(Me.results(0), Parametros())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerConexionesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerConexionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerConexionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the results array for the ObtenerConexiones operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Conexiones()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Conexiones(). An empty array and Nothing are different results, and
                ' reading Length works only on an array.
                Return CType(Me.results(0), Conexiones())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesHistCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerActualizacionesHistCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerActualizacionesHistCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the ObtenerActualizacionesHist operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Performs the same Actualizacion() cast as
                ' ObtenerActualizacionesCompletedEventArgs. The two classes are separate types
                ' with separate delegates, so a handler written for one cannot be attached to the
                ' other's event.
                Return CType(Me.results(0), Actualizacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesV2CompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerActualizacionesV2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerActualizacionesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The result shape is the same Actualizacion() as in the Hist and V3 variants; only
            ' the class and its delegate differ.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Element 0 is cast as an array reference, so an element of any other type throws
                ' InvalidCastException at this line instead of returning Nothing.
                Return CType(Me.results(0), Actualizacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerActualizacionesV3CompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerActualizacionesV3CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerActualizacionesV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the results array for the ObtenerActualizacionesV3 operation, read only
            ' through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                ' The check runs before the cast, so a cancelled call throws
                ' InvalidOperationException even when element 0 holds an array.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), Actualizacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerRutasActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerRutasActualizacionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerRutasActualizacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the ObtenerRutasActualizaciones operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RutasDescarga()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns RutasDescarga() in the order the array holds, and this getter neither
                ' sorts nor filters by Internet.
                Return CType(Me.results(0), RutasDescarga())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub AutentificarDominioLoginCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.AutentificarDominioLoginCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AutentificarDominioLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array whose element 0 holds the Boolean outcome of
            ' AutentificarDominioLogin.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' A False Result only reports the returned value. A failure of the call itself
                ' throws from RaiseExceptionIfNecessary instead of showing up as False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EjecutarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.EjecutarReporteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EjecutarReporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for EjecutarReporte, whose element 0 is read as text.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType to String uses the Visual Basic runtime conversion: Nothing stays Nothing,
                ' a String comes back as it is, and a number would be turned into its text.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub EjecutarReporte2CompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.EjecutarReporte2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EjecutarReporte2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Returns the same String result as EjecutarReporteCompletedEventArgs, but as a
            ' separate class with its own delegate, so handlers for the two are not
            ' interchangeable.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' Like every Result here, it reads element 0 again on each access rather than
                ' caching a value, so repeated reads repeat the check and the conversion.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerReportesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerReportesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerReportesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for ObtenerReportes, whose element 0 is a Reportes array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Reportes(), and each entry carries a Parametros array already built from
                ' the nested XML, which may itself be Nothing.
                Return CType(Me.results(0), Reportes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerReportes2CompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerReportes2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerReportes2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the results array for the ObtenerReportes2 operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Performs the same Reportes() cast as ObtenerReportesCompletedEventArgs, as a
                ' separate type tied to its own delegate.
                Return CType(Me.results(0), Reportes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerReportesXUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerReportesXUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerReportesXUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the ObtenerReportesXUsuario operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Reportes()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Reportes() exactly as held in element 0; no filtering by user happens in
                ' this getter.
                Return CType(Me.results(0), Reportes())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerModulosCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerModulosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerModulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array whose element 0 holds the Modulos entries.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modulos()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Modulos(), and each entry may carry both byte images in full, so the
                ' array can be large in memory.
                Return CType(Me.results(0), Modulos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerRolesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerRolesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the ObtenerRoles operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rol()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Rol(), and a Nothing element gives Nothing rather than an empty array.
                Return CType(Me.results(0), Rol())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerUsuariosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerUsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array whose element 0 is a Usuario array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Usuario(), and each entry's Permisos array may contain Nothing entries,
                ' because that array is serialized without IsNullable False.
                Return CType(Me.results(0), Usuario())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BuscarUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.BuscarUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuscarUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the BuscarUsuario operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Performs the same Usuario() cast as ObtenerUsuariosCompletedEventArgs; searching
                ' happens nowhere in this getter.
                Return CType(Me.results(0), Usuario())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub BuscarRolesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.BuscarRolesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuscarRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array for the BuscarRoles operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rol()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Rol() exactly as held, through the same reference cast as
                ' ObtenerRolesCompletedEventArgs.
                Return CType(Me.results(0), Rol())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerPermisosCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerPermisosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerPermisosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array whose element 0 holds Permiso entries.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Permiso()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Permiso(), whose Permite members are Integers, so handlers comparing
                ' them with Boolean flags need an explicit conversion under Option Strict.
                Return CType(Me.results(0), Permiso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerUsuariosXRolCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerUsuariosXRolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerUsuariosXRolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the results array for the ObtenerUsuariosXRol operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Usuario() as held in element 0; this getter matches no entry against any
                ' Rol value.
                Return CType(Me.results(0), Usuario())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearRolCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.CrearRolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CrearRolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array whose element 0 is read as an Integer for CrearRol.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType from Object to Integer uses the runtime conversion: Nothing becomes 0, a
                ' Double of 2.5 would round to 2 by banker's rounding, and non-numeric text throws
                ' InvalidCastException.
                Return CType(Me.results(0), Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CrearUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.CrearUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CrearUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array whose element 0 is the Integer outcome of CrearUsuario.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary()
                ' A returned 0 cannot be told apart from a Nothing element, since both read as 0.
                Return CType(Me.results(0), Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerTodosModulosCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerTodosModulosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerTodosModulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for the ObtenerTodosModulos operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modulos()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Modulos() through the same cast as ObtenerModulosCompletedEventArgs, as
                ' a separate type tied to its own delegate.
                Return CType(Me.results(0), Modulos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerTodosModulosLikeCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerTodosModulosLikeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerTodosModulosLikeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array for the ObtenerTodosModulosLike operation.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modulos()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns Modulos() exactly as held; no pattern matching is applied in this
                ' getter.
                Return CType(Me.results(0), Modulos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DatosCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.DatosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DatosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array whose element 0 is a single Dato.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Dato
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns a single Dato rather than an array, with its Imagen bytes already
                ' decoded from base64.
                Return CType(Me.results(0), Dato)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerLoginCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerLoginCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array whose element 0 is a single Usuario for ObtenerLogin.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Usuario
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns one Usuario. When element 0 is Nothing, Result is Nothing, so a handler
                ' must test it before reading Permisos or Usuario1.
                Return CType(Me.results(0), Usuario)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerTiposPermisosEspecialesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerTiposPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array for ObtenerTiposPermisosEspeciales, whose element 0 is a
            ' TipoPermisoEspecial array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TipoPermisoEspecial()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns TipoPermisoEspecial(), and each entry exposes its key as ID, not Id,
                ' unlike TipoPermiso.
                Return CType(Me.results(0), TipoPermisoEspecial())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As SIO8Seguridad.wsLanbeto.ObtenerPermisosEspecialesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtenerPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array whose element 0 is a single PermisosEspeciales object.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PermisosEspeciales
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns one PermisosEspeciales, whose Permisos array may be Nothing when the
                ' reply had no Permisos wrapper element.
                Return CType(Me.results(0), PermisosEspeciales)
            End Get
        End Property
    End Class
    
End Namespace
