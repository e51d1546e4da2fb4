' Holds one reader config record, and FieldName gives the field string used for each property.
Namespace eBook.EntityObjects.InternalBooks
    Public Class CLS_eV2BReaderConfig_Info
        Public Property Id() As Integer
        Public Property Name() As String
        Public Property Description() As String
        Public Property VitualBookId() As Integer
        Public Property VirtualBookName() As String

        Class FieldName
            ''' <summary>
            ''' Const values are compiled into the code that uses them, so changing one means
            ''' rebuilding any other assembly that reads it.
            ''' </summary>
            Public Const Id As String = "NUM_DOC"
            Public Const Name As String = "Name"
            Public Const Description As String = "Description"
            Public Const VitualBookId As String = "VitualBookId"
            Public Const VirtualBookName As String = "VirtualBookName"
        End Class
    End Class
End Namespace
