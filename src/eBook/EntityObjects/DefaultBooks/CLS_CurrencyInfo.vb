' Holds one currency record: an integer key, a name, a currency text and an exchange rate, each a
' plain property with no checks, plus a nested class of string keys for these fields.
Namespace eBook.EntityObjects.DefaultBooks
Public Class CLS_CurrencyInfo
#Region "Clase Campos"
    ''' <summary>
    ''' Every key except Id carries a 05 suffix, while Id uses num_doc; only these strings connect
    ''' the keys to the properties below.
    ''' </summary>
    Public Class FieldName
        Public Const Id As String = "num_doc"
        Public Const Name As String = "Name05"
        Public Const Currency As String = "Currency05"
        Public Const ExchangeRate As String = "ExchangeRate05"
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

    Private m_Name As String = ""
    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    Private m_Currency As String = ""
    Public Property Currency() As String
        Get
            Return m_Currency
        End Get
        Set(ByVal value As String)
            m_Currency = value
        End Set
    End Property

    ''' <summary>
    ''' ExchangeRate starts at 0, so a record whose rate was never set reads 0, and any amount
    ''' multiplied by it would come out as 0.
    ''' </summary>
    Private m_ExchangeRate As Double = 0
    Public Property ExchangeRate() As Double
        Get
            Return m_ExchangeRate
        End Get
        Set(ByVal value As Double)
            m_ExchangeRate = value
        End Set
    End Property

#End Region

End Class
End Namespace
