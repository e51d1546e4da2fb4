' Holds one validation rule for a field config as a risk level, an alert message, a comparator
' type and value, and a regex, all stored unchecked; FieldName names each property's field.
Namespace eBook.EntityObjects.InternalBooks
    Public Class CLS_eV2BReaderFieldValidation_Info
        Public Property Id() As Integer
        Public Property eV2BReaderFieldConfigId() As Integer
        Public Property LevelRisk() As Integer
        Public Property MessageAlert() As String
        ''' <summary>
        ''' A bare Integer, so any code value is accepted here.
        ''' </summary>
        Public Property ComparatorType() As Integer
        Public Property ComparatorValue() As String
        ''' <summary>
        ''' Kept as plain text; nothing here compiles or checks the pattern.
        ''' </summary>
        Public Property Regex() As String

        Class FieldName
            Public Const Id As String = "NUM_DOC"
            Public Const eV2BReaderFieldConfigId As String = "eV2BReaderFieldConfigId"
            Public Const LevelRisk As String = "LevelRisk"
            Public Const MessageAlert As String = "MessageAlert"
            Public Const ComparatorType As String = "ComparatorType"
            Public Const ComparatorValue As String = "ComparatorValue"
            Public Const Regex As String = "Regex"
        End Class
    End Class

End Namespace
