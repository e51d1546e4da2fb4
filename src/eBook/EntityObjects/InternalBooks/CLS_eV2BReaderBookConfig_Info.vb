' Holds one book-to-reader-config record, with a nested FieldName class naming the field behind
' each property.
Namespace eBook.EntityObjects.InternalBooks
    Public Class CLS_eV2BReaderBookConfig_Info
        Public Property Id() As Integer
        Public Property eV2BReaderConfigId() As Integer
        Public Property BookId() As Integer
        Public Property BookName() As String


        Class FieldName
            ''' <summary>
            ''' Id maps to NUM_DOC, not to a field named Id.
            ''' </summary>
            Public Const Id As String = "NUM_DOC"
            Public Const eV2BReaderConfigId As String = "eV2BReaderConfigId"
            Public Const BookId As String = "BookId"
            Public Const BookName As String = "BookName"
        End Class
    End Class
End Namespace
