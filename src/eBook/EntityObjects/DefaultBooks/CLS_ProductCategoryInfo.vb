' Holds one product category record: an integer key, code, name, description, a parent reference
' and an active flag, plus a nested class of string keys for these fields. Each property only
' stores and returns what it is given.
Namespace eBook.EntityObjects.DefaultBooks
Public Class CLS_ProductCategoryInfo

#Region "Clase Campos"
    Public Class FieldName
        ''' <summary>
        ''' Here the key for Id is upper-case NUM_DOC, while the other classes use num_doc, and the
        ''' remaining keys carry a 01 suffix.
        ''' </summary>
        Public Const Id As String = "NUM_DOC"
        Public Const Code As String = "Code01"
        Public Const Name As String = "Name01"
        Public Const Description As String = "Description01"
        ''' <summary>
        ''' The key is Parent01 while the matching property below is named ParentId.
        ''' </summary>
        Public Const Parent As String = "Parent01"
        Public Const IsActive As String = "IsActive01"
    End Class
#End Region

#Region "Metodos"

    Private m_Id As Integer
    Public Property Id() As Integer
        Get
            Return m_Id
        End Get
        Set(ByVal value As Integer)
            m_Id = value
        End Set
    End Property

    Private m_Code As String = ""
    Public Property Code() As String
        Get
            Return m_Code
        End Get
        Set(ByVal value As String)
            m_Code = value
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

    Private m_Description As String = ""
    Public Property Description() As String
        Get
            Return m_Description
        End Get
        Set(ByVal value As String)
            m_Description = value
        End Set
    End Property

    ''' <summary>
    ''' ParentId starts at -1 rather than Integer's default of 0, so an unset parent can be told
    ''' apart from a parent whose key is 0.
    ''' </summary>
    Private m_ParentId As Integer = -1
    Public Property ParentId() As Integer
        Get
            Return m_ParentId
        End Get
        Set(ByVal value As Integer)
            m_ParentId = value
        End Set
    End Property

    ''' <summary>
    ''' IsActive starts True here, while the contact class's IsActive starts False, so a new
    ''' category reads as active until set otherwise.
    ''' </summary>
    Private m_IsActive As Boolean = True
    Public Property IsActive() As Boolean
        Get
            Return m_IsActive
        End Get
        Set(ByVal value As Boolean)
            m_IsActive = value
        End Set
    End Property

#End Region

End Class
End Namespace
