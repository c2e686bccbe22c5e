' Entity Framework context that reaches its database through the config connection string named
' SE0085WOEntities1 and exposes one DbSet per mapped type, covering work order, rack, reason-level
' and view-row classes. The model must come from that connection string's mapping metadata,
' because building it from the classes is blocked in OnModelCreating.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure


Public Class SE0085WOEntities1 : Inherits DbContext
    Public Sub New()
        ' The name= prefix makes EF require that config entry and fail if it is missing, instead
        ' of treating the text as a database name.
        MyBase.New("name=SE0085WOEntities1")
    End Sub

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        ' EF only calls this when it tries to infer a Code First model from the classes; throwing
        ' surfaces a wrong connection string instead of a silently mismatched model.
        Throw New UnintentionalCodeFirstException()
    End Sub

    Public Overridable Property DeliverToAssigneds As DbSet(Of DeliverToAssigned)

    Public Overridable Property Delv2RackAssigned As DbSet(Of Delv2RackAssigned)

    Public Overridable Property Delv2Racks As DbSet(Of Delv2Racks)

    Public Overridable Property DelvPart2RackAssigned As DbSet(Of DelvPart2RackAssigned)

    Public Overridable Property OEWorkcells As DbSet(Of OEWorkcell)

    Public Overridable Property ReasonLevel1 As DbSet(Of ReasonLevel1)

    Public Overridable Property ReasonLevel2 As DbSet(Of ReasonLevel2)

    Public Overridable Property ReasonLevel3 As DbSet(Of ReasonLevel3)

    Public Overridable Property ReasonLevel4 As DbSet(Of ReasonLevel4)

    Public Overridable Property ReasonLevel5 As DbSet(Of ReasonLevel5)

    Public Overridable Property ReasonLevel6 As DbSet(Of ReasonLevel6)

    Public Overridable Property ReasonLevel7 As DbSet(Of ReasonLevel7)

    Public Overridable Property WOHeaders As DbSet(Of WOHeader)

    Public Overridable Property WOParts As DbSet(Of WOPart)

    Public Overridable Property WOPriorities As DbSet(Of WOPriority)

    Public Overridable Property WORPTLogs As DbSet(Of WORPTLog)

    Public Overridable Property WOWorkCtrs As DbSet(Of WOWorkCtr)

    Public Overridable Property WOOrderDataVws As DbSet(Of WOOrderDataVw)

    Public Overridable Property WOView1 As DbSet(Of WOView1)

    Public Overridable Property WOViewJoinAssyParts As DbSet(Of WOViewJoinAssyPart)

End Class
