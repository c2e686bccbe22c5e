''' <summary>
''' Entity row tying a GatexRef to an OrdSectsId with its SectTotalOperations count.
''' </summary>
Public Class SectLaborContent
    Public Property SectLaborContentId As Integer
    Public Property GatexRefId As Integer
    Public Property OrdSectsId As Integer
    Public Property SectTotalOperations As Integer

    Public Overridable Property GatexRef As GatexRef
End Class
