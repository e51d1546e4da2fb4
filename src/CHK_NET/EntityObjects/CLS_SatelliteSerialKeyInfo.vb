' Holds one serial key record in settable properties; nothing is validated or computed here.
Namespace CHK_NET.EntityObjects
    Public Class CLS_SatelliteSerialKeyInfo
        Public Property ProgramCode() As String
        Public Property SerialKey() As String
        ''' <summary>
        ''' An unset Date reads as Date.MinValue, the same as a stored minimum date.
        ''' </summary>
        Public Property CreationDate() As Date
        Public Property IsActive() As Boolean
        Public Property ExpirationDate() As Date
        Public Property SaleCode() As String
        Public Property SaleQuantity() As Double
    End Class
End Namespace
