''' <summary>
''' Plain data holder for a pick location: its ids, an optional group number, the location, pick
''' type, material type and notes.
''' </summary>
Public Class TPickLoc1Save
    Public Property TPkLoc1Id As Integer
    Public Property AssyPartId As Integer
    Public Property GroupNum As Nullable(Of Integer)
    Public Property Location As String
    Public Property PickTypeId As Integer
    Public Property MaterialType As String
    Public Property SpNotes As String

End Class
