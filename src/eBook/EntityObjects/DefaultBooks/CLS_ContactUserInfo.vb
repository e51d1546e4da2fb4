' Holds one contact or user record as a flat set of read/write properties, with a nested class of
' string keys that name the record's fields. No property checks, trims or converts what it is
' given: each setter stores the value and each getter returns it unchanged, so the only behaviour
' is each field's starting value. Most strings start empty, three start as Nothing, numbers start
' at 0, flags at False and dates at Date's default. No property depends on another, and the
' properties need no call order.
Namespace eBook.EntityObjects.DefaultBooks
''' <summary>
''' Instances use the implicit parameterless constructor, so every field begins at the initializer
''' beside it, or at its type's default when there is none.
''' </summary>
Public Class CLS_ContactUserInfo

#Region "Clase Campos"
    ''' <summary>
    ''' Nothing in this class reads these constants, so they line up with the properties below only
    ''' by name. When a field is added or renamed, both lists must be edited together.
    ''' </summary>
    Public Class FieldName
        ''' <summary>
        ''' The key for Id is num_doc rather than the property's own name, so code that builds a key
        ''' from a property name alone would not find this one.
        ''' </summary>
        Public Const Id As String = "num_doc"
        Public Const ClientId As String = "ClientId"
        Public Const IsActive As String = "IsActive"
        Public Const IsWhoDecides As String = "IsWhoDecides"
        Public Const City As String = "City"
        Public Const District As String = "District"
        Public Const Email As String = "Email"
        Public Const Extension As String = "Extension"
        Public Const Fax As String = "Fax"
        Public Const FaxExtension As String = "FaxExtension"
        Public Const Name As String = "Name"
        Public Const Password As String = "Password"
        Public Const Position As String = "Position"
        Public Const PostCode As String = "PostCode"
        Public Const StateId As String = "StateId"
        Public Const Street As String = "Street"
        Public Const Telephone As String = "Telephone"
        Public Const Telephone2 As String = "Telephone2"
        Public Const UserName As String = "UserName"
        Public Const DirectoryCode As String = "DirectoryCode"
        Public Const Empresa As String = "Empresa"
        Public Const Notas As String = "Notas"
        Public Const AdminUser As String = "AdminUser"
        ''' <summary>
        ''' Unlike every other key here, this one is empty and has no matching property below.
        ''' </summary>
        Public Const prueba As String = ""
        Public Const ClaveCliente As String = "ClaveCliente"
        Public Const EnvioAutomatico As String = "EnvioAutomatico"
        Public Const UsuarioActivo As String = "UsuarioActivo"
        Public Const PreAlta As String = "PreAlta"
        Public Const ForzoPassword As String = "ForzoPassword"
        Public Const UsuarioPreAlta As String = "UsuarioPreAlta"
        Public Const Estatus As String = "Estatus"
        Public Const BandejaCompras As String = "BandejaCompras"
        Public Const BandejaCXP As String = "BandejaCXP"
        Public Const BandejaTesoreria As String = "BandejaTesoreria"
        Public Const Motivo As String = "Motivo"
        Public Const Procedencia As String = "Procedencia"
        Public Const ProveedorXFacturacion = "ProveedorXFacturacion"
        Public Const fhaPreAlta As String = "fhaPreAlta"
        Public Const fhaProvFinProc As String = "fhaProvFinProc"
        Public Const Area As String = "Area"
        Public Const RechazoCompras As String = "RechazoCompras"
        Public Const RechazoCXP As String = "RechazoCXP"
        Public Const RechazoTesoreria As String = "RechazoTesoreria"
        Public Const Cuestionario As String = "Cuestionario"
        Public Const fhaFinPreAlta As String = "fhaFinPreAlta"
        Public Const fhaFinPreAltaVencimiento As String = "fhaFinPreAltaVencimiento"
        Public Const Actualizacion As String = "Actualizacion"
        Public Const TipoActualizacion As String = "TipoActualizacion"
        Public Const ProveedorAcreedor As String = "ProveedorAcreedor"
        Public Const Tipo As String = "Tipo"
        Public Const Nota As String = "Nota"
        Public Const PlazoFiscal As String = "PlazoFiscal"
        Public Const CuentaContable As String = "CuentaContable"
        Public Const fhaPreAltaDefinitiva As String = "fhaPreAltaDefinitiva"
    End Class
#End Region

#Region "Metodos"
    ''' <summary>
    ''' Id starts at 0, like the other Integer fields, so an instance that was never filled cannot
    ''' be told apart by this value from a record whose key really is 0.
    ''' </summary>
    Private m_Id As Integer
    Public Property Id() As Integer
        Get
            Return m_Id
        End Get
        Set(ByVal value As Integer)
            m_Id = value
        End Set
    End Property

    Private m_ClientId As Integer
    Public Property ClientId() As Integer
        Get
            Return m_ClientId
        End Get
        Set(ByVal value As Integer)
            m_ClientId = value
        End Set
    End Property

    Private m_IsActive As Boolean
    Public Property IsActive() As Boolean
        Get
            Return m_IsActive
        End Get
        Set(ByVal value As Boolean)
            m_IsActive = value
        End Set
    End Property

    Private m_IsWhoDecides As Boolean
    Public Property IsWhoDecides() As Boolean
        Get
            Return m_IsWhoDecides
        End Get
        Set(ByVal value As Boolean)
            m_IsWhoDecides = value
        End Set
    End Property

    ''' <summary>
    ''' The String fields from here through UserName start as an empty string. That holds only until
    ''' Nothing is assigned through a setter, which nothing here prevents.
    ''' </summary>
    Private m_City As String = ""
    Public Property City() As String
        Get
            Return m_City
        End Get
        Set(ByVal value As String)
            m_City = value
        End Set
    End Property

    Private m_District As String = ""
    Public Property District() As String
        Get
            Return m_District
        End Get
        Set(ByVal value As String)
            m_District = value
        End Set
    End Property

    Private m_Email As String = ""
    Public Property Email() As String
        Get
            Return m_Email
        End Get
        Set(ByVal value As String)
            m_Email = value
        End Set
    End Property

    ''' <summary>
    ''' Extension is an Integer while FaxExtension is a String, so this one cannot keep leading
    ''' zeros or text: a value such as 007 is held as 7, and an unset value reads 0.
    ''' </summary>
    Private m_Extension As Integer
    Public Property Extension() As Integer
        Get
            Return m_Extension
        End Get
        Set(ByVal value As Integer)
            m_Extension = value
        End Set
    End Property

    Private m_Fax As String = ""
    Public Property Fax() As String
        Get
            Return m_Fax
        End Get
        Set(ByVal value As String)
            m_Fax = value
        End Set
    End Property

    Private m_FaxExtension As String = ""
    Public Property FaxExtension() As String
        Get
            Return m_FaxExtension
        End Get
        Set(ByVal value As String)
            m_FaxExtension = value
        End Set
    End Property

    Private m_Name As String = ""
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the text exactly as passed, with no hashing or checking in this class.
    ''' </summary>
    Private m_Password As String = ""
    Public Property Password() As String
        Get
            Return m_Password
        End Get
        Set(ByVal value As String)
            m_Password = value
        End Set
    End Property

    Private m_Position As String = ""
    Public Property Position() As String
        Get
            Return m_Position
        End Get
        Set(ByVal value As String)
            m_Position = value
        End Set
    End Property

    Private m_PostCode As String = ""
    Public Property PostCode() As String
        Get
            Return m_PostCode
        End Get
        Set(ByVal value As String)
            m_PostCode = value
        End Set
    End Property

    ''' <summary>
    ''' StateId is a number, unlike City and District, which are free text, and it reads 0 when
    ''' unset.
    ''' </summary>
    Private m_StateId As Integer
    Public Property StateId() As Integer
        Get
            Return m_StateId
        End Get
        Set(ByVal value As Integer)
            m_StateId = value
        End Set
    End Property

    Private m_Street As String = ""
    Public Property Street() As String
        Get
            Return m_Street
        End Get
        Set(ByVal value As String)
            m_Street = value
        End Set
    End Property

    Private m_Telephone As String = ""
    Public Property Telephone() As String
        Get
            Return m_Telephone
        End Get
        Set(ByVal value As String)
            m_Telephone = value
        End Set
    End Property

    Private m_Telephone2 As String = ""
    Public Property Telephone2() As String
        Get
            Return m_Telephone2
        End Get
        Set(ByVal value As String)
            m_Telephone2 = value
        End Set
    End Property

    Private m_UserName As String = ""
    Public Property UserName() As String
        Get
            Return m_UserName
        End Get
        Set(ByVal value As String)
            m_UserName = value
        End Set
    End Property

    ''' <summary>
    ''' DirectoryCode, Empresa and Notas have no initializer, so they start as Nothing rather than
    ''' an empty string. Calling a member such as Length or Trim on them needs a Nothing test first,
    ''' although VB's = "" comparison treats Nothing as equal to an empty string.
    ''' </summary>
    Private m_DirectoryCode As String
    Public Property DirectoryCode() As String
        Get
            Return m_DirectoryCode
        End Get
        Set(ByVal value As String)
            m_DirectoryCode = value
        End Set
    End Property

    Private m_Empresa As String
    Public Property Empresa() As String
        Get
            Return m_Empresa
        End Get
        Set(ByVal value As String)
            m_Empresa = value
        End Set
    End Property

    Private m_Notas As String
    Public Property Notas() As String
        Get
            Return m_Notas
        End Get
        Set(ByVal value As String)
            m_Notas = value
        End Set
    End Property

    ''' <summary>
    ''' AdminUser is an Integer rather than a Boolean, so it can carry more than two values, and an
    ''' unset instance reads 0.
    ''' </summary>
    Private m_AdminUser As Integer
    Public Property AdminUser() As Integer
        Get
            Return m_AdminUser
        End Get
        Set(ByVal value As Integer)
            m_AdminUser = value
        End Set
    End Property

    ''' <summary>
    ''' From here on, the backing fields use an underscore prefix. String.Empty gives the same
    ''' starting value as the "" used above.
    ''' </summary>
    Private _ClaveCliente As String = String.Empty
    Public Property ClaveCliente() As String
        Get
            Return _ClaveCliente
        End Get
        Set(ByVal Value As String)
            _ClaveCliente = Value
        End Set
    End Property

    ''' <summary>
    ''' These Boolean fields are set to False explicitly, which is also Boolean's default, so
    ''' dropping the initializer would not change behaviour.
    ''' </summary>
    Private _EnvioAutomatico As Boolean = False
    Public Property EnvioAutomatico() As Boolean
        Get
            Return _EnvioAutomatico
        End Get
        Set(ByVal Value As Boolean)
            _EnvioAutomatico = Value
        End Set
    End Property

    Private _UsuarioActivo As Boolean = False
    Public Property UsuarioActivo() As Boolean
        Get
            Return _UsuarioActivo
        End Get
        Set(ByVal Value As Boolean)
            _UsuarioActivo = Value
        End Set
    End Property

    Private _PreAlta As Boolean = False
    Public Property PreAlta() As Boolean
        Get
            Return _PreAlta
        End Get
        Set(ByVal Value As Boolean)
            _PreAlta = Value
        End Set
    End Property

    Private _ForzoPassword As Boolean = False
    Public Property ForzoPassword() As Boolean
        Get
            Return _ForzoPassword
        End Get
        Set(ByVal Value As Boolean)
            _ForzoPassword = Value
        End Set
    End Property

    ''' <summary>
    ''' UsuarioPreAlta is text while PreAlta above is a flag; the two are set independently, and
    ''' nothing here keeps them consistent.
    ''' </summary>
    Private _UsuarioPreAlta As String = ""
    Public Property UsuarioPreAlta() As String
        Get
            Return _UsuarioPreAlta
        End Get
        Set(ByVal Value As String)
            _UsuarioPreAlta = Value
        End Set
    End Property

    ''' <summary>
    ''' Estatus is free text with an empty default, and no set of allowed values is enforced here.
    ''' </summary>
    Private _Estatus As String = ""
    Public Property Estatus() As String
        Get
            Return _Estatus
        End Get
        Set(ByVal Value As String)
            _Estatus = Value
        End Set
    End Property

    ''' <summary>
    ''' The three Bandeja flags are separate fields, so any combination can be set at once,
    ''' including all three or none.
    ''' </summary>
    Private _BandejaCompras As Boolean = False
    Public Property BandejaCompras() As Boolean
        Get
            Return _BandejaCompras
        End Get
        Set(ByVal Value As Boolean)
            _BandejaCompras = Value
        End Set
    End Property

    Private _BandejaCXP As Boolean = False
    Public Property BandejaCXP() As Boolean
        Get
            Return _BandejaCXP
        End Get
        Set(ByVal Value As Boolean)
            _BandejaCXP = Value
        End Set
    End Property

    Private _BandejaTesoreria As Boolean = False
    Public Property BandejaTesoreria() As Boolean
        Get
            Return _BandejaTesoreria
        End Get
        Set(ByVal Value As Boolean)
            _BandejaTesoreria = Value
        End Set
    End Property

    Private _Motivo As String = ""
    Public Property Motivo() As String
        Get
            Return _Motivo
        End Get
        Set(ByVal Value As String)
            _Motivo = Value
        End Set
    End Property

    Private _Procedencia As String = ""
    Public Property Procedencia() As String
        Get
            Return _Procedencia
        End Get
        Set(ByVal Value As String)
            _Procedencia = Value
        End Set
    End Property

    Private _ProveedorXFacturacion As String = ""
    Public Property ProveedorXFacturacion() As String
        Get
            Return _ProveedorXFacturacion
        End Get
        Set(ByVal Value As String)
            _ProveedorXFacturacion = Value
        End Set
    End Property

    ''' <summary>
    ''' The Date fields have no initializer, so they start at Date.MinValue, midnight on 1 January
    ''' of year 1. A Date cannot be Nothing here, and assigning Nothing yields that same value, so
    ''' testing whether a date was ever set means comparing against it.
    ''' </summary>
    Private _fhaPreAlta As Date
    Public Property fhaPreAlta() As Date
        Get
            Return _fhaPreAlta
        End Get
        Set(ByVal Value As Date)
            _fhaPreAlta = Value
        End Set
    End Property

    ''' <summary>
    ''' This property is spelled fhaProvFinProce while its key in FieldName is fhaProvFinProc, so a
    ''' search or rename by one spelling will not find the other.
    ''' </summary>
    Private _fhaProvFinProce As Date
    Public Property fhaProvFinProce() As Date
        Get
            Return _fhaProvFinProce
        End Get
        Set(ByVal Value As Date)
            _fhaProvFinProce = Value
        End Set
    End Property

    Private _Area As String = ""
    Public Property Area() As String
        Get
            Return _Area
        End Get
        Set(ByVal Value As String)
            _Area = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the Bandeja flags, the three Rechazo flags are stored independently, and nothing ties a
    ''' Rechazo flag to the Bandeja flag of the same name.
    ''' </summary>
    Private _RechazoCompras As Boolean = False
    Public Property RechazoCompras() As Boolean
        Get
            Return _RechazoCompras
        End Get
        Set(ByVal Value As Boolean)
            _RechazoCompras = Value
        End Set
    End Property

    Private _RechazoCXP As Boolean = False
    Public Property RechazoCXP() As Boolean
        Get
            Return _RechazoCXP
        End Get
        Set(ByVal Value As Boolean)
            _RechazoCXP = Value
        End Set
    End Property

    Private _RechazoTesoreria As Boolean = False
    Public Property RechazoTesoreria() As Boolean
        Get
            Return _RechazoTesoreria
        End Get
        Set(ByVal Value As Boolean)
            _RechazoTesoreria = Value
        End Set
    End Property

    ''' <summary>
    ''' Cuestionario records only a Boolean state; it holds no further content.
    ''' </summary>
    Private _Cuestionario As Boolean = False
    Public Property Cuestionario() As Boolean
        Get
            Return _Cuestionario
        End Get
        Set(ByVal Value As Boolean)
            _Cuestionario = Value
        End Set
    End Property

    ''' <summary>
    ''' fhaFinPreAlta and fhaFinPreAltaVencimiento are separate values, and nothing here requires
    ''' one to fall before the other.
    ''' </summary>
    Private _fhaFinPreAlta As Date
    Public Property fhaFinPreAlta() As Date
        Get
            Return _fhaFinPreAlta
        End Get
        Set(ByVal Value As Date)
            _fhaFinPreAlta = Value
        End Set
    End Property

    Private _fhaFinPreAltaVencimiento As Date
    Public Property fhaFinPreAltaVencimiento() As Date
        Get
            Return _fhaFinPreAltaVencimiento
        End Get
        Set(ByVal Value As Date)
            _fhaFinPreAltaVencimiento = Value
        End Set
    End Property

    ''' <summary>
    ''' Actualizacion is a flag and TipoActualizacion is free text, set independently, so a type can
    ''' be present while the flag is False.
    ''' </summary>
    Private _Actualizacion As Boolean = False
    Public Property Actualizacion() As Boolean
        Get
            Return _Actualizacion
        End Get
        Set(ByVal Value As Boolean)
            _Actualizacion = Value
        End Set
    End Property

    Private _TipoActualizacion As String = ""
    Public Property TipoActualizacion() As String
        Get
            Return _TipoActualizacion
        End Get
        Set(ByVal Value As String)
            _TipoActualizacion = Value
        End Set
    End Property

    Private _ProveedorAcreedor As String = ""
    Public Property ProveedorAcreedor() As String
        Get
            Return _ProveedorAcreedor
        End Get
        Set(ByVal Value As String)
            _ProveedorAcreedor = Value
        End Set
    End Property

    Private _Tipo As String = ""
    Public Property Tipo() As String
        Get
            Return _Tipo
        End Get
        Set(ByVal Value As String)
            _Tipo = Value
        End Set
    End Property

    Private _Nota As String = ""
    Public Property Nota() As String
        Get
            Return _Nota
        End Get
        Set(ByVal Value As String)
            _Nota = Value
        End Set
    End Property

    ''' <summary>
    ''' PlazoFiscal is held as text, so arithmetic on it needs a conversion by the caller. An unset
    ''' value is an empty string, which fails a numeric parse.
    ''' </summary>
    Private _PlazoFiscal As String = ""
    Public Property PlazoFiscal() As String
        Get
            Return _PlazoFiscal
        End Get
        Set(ByVal Value As String)
            _PlazoFiscal = Value
        End Set
    End Property

    ''' <summary>
    ''' Held as text, so any separators or leading zeros in the account code are kept as given.
    ''' </summary>
    Private _CuentaContable As String = ""
    Public Property CuentaContable() As String
        Get
            Return _CuentaContable
        End Get
        Set(ByVal Value As String)
            _CuentaContable = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last field. A field added after it also needs its own key in FieldName, since
    ''' nothing links the two automatically.
    ''' </summary>
    Private _fhaPreAltaDefinitiva As Date
    Public Property fhaPreAltaDefinitiva() As Date
        Get
            Return _fhaPreAltaDefinitiva
        End Get
        Set(ByVal Value As Date)
            _fhaPreAltaDefinitiva = Value
        End Set
    End Property


#End Region
End Class
End Namespace
