Namespace eBook.EntityObjects.InternalBooks
    ''' <summary>
    ''' Plain data holder with auto-implemented properties and no validation, so unset members keep
    ''' their defaults: 0, Nothing, or False.
    ''' </summary>
    Public Class CLS_eV2BReaderValueReplaceConfig_Info
        Public Property Id() As Integer
        ''' <summary>
        ''' Typed as Double, unlike the Integer Id.
        ''' </summary>
        Public Property eV2BReaderFieldConfigId() As Double
        Public Property OldValue() As String
        Public Property NewValue() As String
        Public Property IgnoreCase() As Boolean


        ''' <summary>
        ''' Column-name constants, one per property; only Id's constant differs from its property's
        ''' name.
        ''' </summary>
        Class FieldName
            ''' <summary>
            ''' The key column is NUM_DOC. The other columns are named after their properties.
            ''' </summary>
            Public Const Id As String = "NUM_DOC"
            Public Const eV2BReaderFieldConfigId As String = "eV2BReaderFieldConfigId"
            Public Const OldValue As String = "OldValue"
            Public Const NewValue As String = "NewValue"
            Public Const IgnoreCase As String = "IgnoreCase"
        End Class
    End Class
End Namespace
