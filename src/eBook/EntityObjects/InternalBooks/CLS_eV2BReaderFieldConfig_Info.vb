' Holds one field config record tied to a book config through eV2BReaderBookConfigId, pairing
' VFieldName with BFieldName plus a default value and a mandatory flag; FieldName names the field
' behind each property.
Namespace eBook.EntityObjects.InternalBooks
    Public Class CLS_eV2BReaderFieldConfig_Info
        Public Property Id() As Integer
        Public Property eV2BReaderBookConfigId() As Integer
        Public Property VFieldName() As String
        Public Property BFieldName() As String
        Public Property DefaultValue() As String
        ''' <summary>
        ''' Reads False when never set, so an unloaded record looks optional.
        ''' </summary>
        Public Property IsMandatory() As Boolean

        Class FieldName
            Public Const Id As String = "NUM_DOC"
            Public Const eV2BReaderBookConfigId As String = "eV2BReaderBookConfigId"
            Public Const VFieldName As String = "VFieldName"
            Public Const BFieldName As String = "BFieldName"
            Public Const DefaultValue As String = "DefaultValue"
            Public Const IsMandatory As String = "IsMandatory"
        End Class
    End Class
End Namespace
