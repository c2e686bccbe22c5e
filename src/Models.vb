''' <summary>
''' Plain data classes that carry rows between the application and its data store: a seven-level
''' defect hierarchy per assembly line, a vendor and part cross-reference, rack assignments for work
''' orders, and per-application user privileges. None of them holds logic beyond property storage.
''' They link through integer key properties paired with Overridable navigation properties, so the
''' Id values and the referenced objects should describe the same record. AppList owns a collection
''' of AssocUserPriv, and each AssocUserPriv points back to its AppList and to an Associate.
''' </summary>
Public Class DefectLvlVw

    Public Property AssemLineId As Integer
    Public Property DefectL1Id As Integer
    Public Property DefectL1Abbrv As String
    Public Property DefectL1Name As String
    Public Property DefectL1Value As Byte
    Public Property DefectL1Active As Nullable(Of Boolean)


    ''' <summary>
    ''' Levels 2 to 7 use Nullable Id and Value, while level 1 does not. So every row has a level-1
    ''' defect, and any deeper level may be absent and read as Nothing.
    ''' </summary>
    Public Property DefectL2Id As Nullable(Of Integer)
    Public Property DefectL2Abbrv As String
    Public Property DefectL2Name As String
    Public Property DefectL2Value As Nullable(Of Byte)
    Public Property DefectL2Active As Nullable(Of Boolean)


    Public Property DefectL3Id As Nullable(Of Integer)
    Public Property DefectL3Abbrv As String
    Public Property DefectL3Name As String
    Public Property DefectL3Value As Nullable(Of Byte)
    Public Property DefectL3Active As Nullable(Of Boolean)

    Public Property DefectL4Id As Nullable(Of Integer)
    Public Property DefectL4Abbrv As String
    Public Property DefectL4Name As String
    Public Property DefectL4Value As Nullable(Of Byte)
    Public Property DefectL4Active As Nullable(Of Boolean)

    Public Property DefectL5Id As Nullable(Of Integer)
    Public Property DefectL5Abbrv As String
    Public Property DefectL5Name As String
    Public Property DefectL5Value As Nullable(Of Byte)
    Public Property DefectL5Active As Nullable(Of Boolean)

    Public Property DefectL6Id As Nullable(Of Integer)
    Public Property DefectL6Abbrv As String
    Public Property DefectL6Name As String
    Public Property DefectL6Value As Nullable(Of Byte)
    Public Property DefectL6Active As Nullable(Of Boolean)

    Public Property DefectL7Id As Nullable(Of Integer)
    Public Property DefectL7Abbrv As String
    Public Property DefectL7Name As String
    Public Property DefectL7Value As Nullable(Of Byte)
    Public Property DefectL7Active As Nullable(Of Boolean)

End Class

Public Class AssyPartVendorXrefVw

    Public Property Vendor As String
    Public Property AssyPartNum As String
    Public Property ShipLocation As String

End Class


Public Class Delv2RackAssigned

    ''' <summary>
    ''' WOHId and Delv2RacksId are the key values of the WOHeader and Delv2Racks objects below, so
    ''' changing one side without the other leaves the record inconsistent.
    ''' </summary>
    Public Property Delv2RackAsgId As Integer
    Public Property WOHId As Integer
    Public Property Delv2RacksId As Integer
    Public Overridable Property Delv2Racks As Delv2Racks
    Public Overridable Property WOHeader As WOHeader

End Class


Public Class AppList
    ''' <summary>
    ''' Starting with an empty HashSet means a new AppList never exposes a null AssocUserPrivs, and
    ''' callers can Add privileges immediately.
    ''' </summary>
    Public Sub New()
        Me.AssocUserPrivs = New HashSet(Of AssocUserPriv)()
    End Sub
    ' Primitive properties
    Public Property AppId As Integer
    Public Property AppAbbrv As String
    Public Property AppName As String
    Public Property AppValue As Integer
    Public Property AppMask01 As Nullable(Of Long)
    Public Property AppMask02 As Nullable(Of Long)
    Public Property AppMask03 As Nullable(Of Long)
    Public Property AppActive As Nullable(Of Boolean)
    Public Property AppURL As String
    Public Property AppStartLoc As String

    ' Navigation properties
    Public Overridable Property AssocUserPrivs As ICollection(Of AssocUserPriv)
End Class

Public Class AssocUserPriv
    ' Primitive properties
    Public Property UserPrivId As Integer
    ''' <summary>
    ''' AssocId and AppId pair one Associate with one AppList, and they mirror the two navigation
    ''' properties at the end of the class.
    ''' </summary>
    Public Property AssocId As Integer
    Public Property AppId As Integer
    Public Property UserPriv01 As Nullable(Of Long)
    Public Property UserPriv02 As Nullable(Of Long)
    Public Property UserPriv03 As Nullable(Of Long)
    Public Property UserPrivDesc As String
    Public Property UserPrivUpdatedLogin As String
    Public Property UserPrivUpdatedDt As Nullable(Of Date)
    Public Property UserPrivHistory As String

    ' Navigation properties
    Public Overridable Property AppList As AppList
    Public Overridable Property Associate As Associate
End Class
