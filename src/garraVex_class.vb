Imports System.Data.Entity
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema

Public Class Delv2Racks
    ''' <summary>
    ''' Both collections are created here so a new rack can take assignments before it is saved;
    ''' without this, adding to either one would throw a null reference.
    ''' </summary>
    Public Sub New()
        Delv2RackAssigned = New HashSet(Of Delv2RackAssigned)
        DelvPart2RackAssigned = New HashSet(Of DelvPart2RackAssigned)
    End Sub
    Public Property Delv2RacksId As Int32
    Public Property AssemblyLineId As Int32
    Public Property D2RackName As String
    Public Property D2RackDesc As String
    Public Property D2RackOrder As Int32
    ''' <summary>
    ''' Byte holds only 0 to 255.
    ''' </summary>
    Public Property D2RackValue As Byte
    ''' <summary>
    ''' Nullable, so Nothing is kept apart from False; a filter on True skips both.
    ''' </summary>
    Public Property D2RackActive As Boolean?

    ' Navigation properties
    Public Overridable Property Delv2RackAssigned As ICollection(Of Delv2RackAssigned)
    Public Overridable Property DelvPart2RackAssigned As ICollection(Of DelvPart2RackAssigned)


End Class

'This class associates a delivery rack (Delv2RacksId) to WOPartsId
Public Class DelvPart2RackAssigned
    Public Property DelvPart2RackAsgId As Int32
    ''' <summary>
    ''' Both keys are non-nullable, so every row needs a part and a rack; one part on two racks
    ''' is two rows.
    ''' </summary>
    Public Property WOPartsId As Int32
    Public Property Delv2RacksId As Int32

    ' Navigation properties
    Public Overridable Property Delv2Racks As Delv2Racks
    ''' <summary>
    ''' Overridable lets Entity Framework proxies lazy-load the rack and the part.
    ''' </summary>
    Public Overridable Property WOPart As WOPart
End Class
'This class is DeviceLvl1 - 7 index as Ln Id.  Since concept of device taxonomy is more general, at a high level to navigate up/down tree.  
'  considering database changes which may need optimization for SQL access to devices concept and not at a high level AssemblyLine.  
'  Thinking SQL view for easier maintenance would be better.  

Public Class DeviceLvlVw
    Public Property AssemLineId As Integer
    ''' <summary>
    ''' Level 1 fields are non-nullable, so every row has a level 1 device; levels 2 to 7 hold
    ''' Nothing where the branch stops higher up.
    ''' </summary>
    Public Property DeviceL1Id As Integer
    Public Property DeviceL1Abbrv As String
    Public Property DeviceL1Name As String
    Public Property DeviceL1Value As Byte
    Public Property DeviceL1Active As Boolean?
    Public Property DeviceL2Id As Integer?
    Public Property DeviceL2Abbrv As String
    Public Property DeviceL2Name As String
    Public Property DeviceL2Value As Byte?
    Public Property DeviceL2Active As Boolean?
    Public Property DeviceL3Id As Integer?
    Public Property DeviceL3Abbrv As String
    Public Property DeviceL3Name As String
    Public Property DeviceL3Value As Byte?
    Public Property DeviceL3Active As Boolean?
    Public Property DeviceL4Id As Integer?
    Public Property DeviceL4Abbrv As String
    Public Property DeviceL4Name As String
    Public Property DeviceL4Value As Byte?

    Public Property DeviceL4Active As Boolean?
    Public Property DeviceL5Id As Integer?
    Public Property DeviceL5Abbrv As String
    Public Property DeviceL5Name As String
    Public Property DeviceL5Value As Byte?
    Public Property DeviceL5Active As Boolean?
    Public Property DeviceL6Id As Integer?
    Public Property DeviceL6Abbrv As String
    Public Property DeviceL6Name As String
    Public Property DeviceL6Value As Byte?
    Public Property DeviceL6Active As Boolean?
    Public Property DeviceL7Id As Integer?
    Public Property DeviceL7Abbrv As String
    Public Property DeviceL7Name As String
    Public Property DeviceL7Value As Byte?
    Public Property DeviceL7Active As Boolean?

End Class
'This class is used for extracting Dispatch data
Public Class DispatchRoutingCell
    Public Property RoutingId As Int32
    Public Property OrdSectsId As Int32
    Public Property RoutingWorkCenter As String
    Public Property RoutingNextWorkCtr As String
    ''' <summary>
    ''' Every time here is nullable; Nothing means the value is not set for this step.
    ''' </summary>
    Public Property RoutingRunTimeMin As Int32?
    Public Property RoutingSchStartDt As DateTime?
    Public Property RoutingSchFinishDt As DateTime?
    Public Property RoutingActStartDt As DateTime?
    Public Property RoutingActFinishDt As DateTime?
    Public Property RoutingQueuedDt As DateTime?
    ''' <summary>
    ''' Order fields are strings, so they sort as text: "10" comes before "9".
    ''' </summary>
    Public Property OrderFO As String
    Public Property OrderLineNum As String
    Public Property OrderLineSL As String
    Public Property OrderLineSS As String
End Class
