''' <summary>
''' Maps a vendor and ship location to an assembly part, held both as AssyPartId and as an AssyPart
''' reference that subclasses may override.
''' </summary>
Public Class VendorXref
    Public Property VendorXrefId As Integer
    Public Property Vendor As String
    Public Property AssyPartId As Integer
    Public Property ShipLocation As String

    Public Overridable Property AssyPart As AssyPart

End Class
