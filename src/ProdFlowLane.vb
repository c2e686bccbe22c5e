' Maps the SECTModel ProdFlowLane entity for the Entity Framework: an integer key, an optional
' entry date, and references to one AssyPart, one FlowLaneType and one OrdSection. Each scalar
' setter notifies the inherited change tracker around its field write. Each link is exposed twice:
' as the related entity itself, read and set through EntityReference.Value, and as the hidden
' EntityReference that can be initialized but not cleared. The OrdSection link is the
' single-valued end of the association whose collection end is OrdSection.ProdFlowLanes.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="ProdFlowLane"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ProdFlowLane
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ProdFlowLane object.
    '''</summary>
    '''<param name="flowLaneId">Initial value of FlowLaneId.</param>
    Public Shared Function CreateProdFlowLane(flowLaneId As Int32) As ProdFlowLane
        ' Only the key is required, so every other member starts unset. CreateProdFlowLane(0)
        ' leaves the key field at its default without any notification, because the guarded setter
        ' sees no change.
        Dim prodFlowLane as ProdFlowLane = New ProdFlowLane()
        prodFlowLane.FlowLaneId = flowLaneId
        Return prodFlowLane
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FlowLaneId() As  Int32
        Get
            Return Me._FlowLaneId
        End Get
        Set
            ' Skips notifications when the key is unchanged, so the tracker never sees a
            ' same-value key edit as a modification.
            If (Me._FlowLaneId <> value) Then
                Me.ReportPropertyChanging("FlowLaneId")
                Me._FlowLaneId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FlowLaneId")
            End If
        End Set
    End Property
    Private _FlowLaneId As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FlowLaneEnterDt() As  Global.System.Nullable(Of Date)
        Get
            Return Me._FlowLaneEnterDt
        End Get
        Set
            ' No equality check here: assigning the same date, or Nothing again, still raises both
            ' notifications.
            Me.ReportPropertyChanging("FlowLaneEnterDt")
            Me._FlowLaneEnterDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FlowLaneEnterDt")
        End Set
    End Property
    Private _FlowLaneEnterDt As Global.System.Nullable(Of Date)
    
    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProdFlowLanes_AssyParts", "AssyPart"),  _
     DataMemberAttribute()>  _
    Public Property AssyPart() As  AssyPart
        Get
            ' Returns the AssyPart linked through FK_ProdFlowLanes_AssyParts, or Nothing if none
            ' is attached or loaded. Assigning through Value links a new part, and assigning
            ' Nothing removes the link.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssyPart)("SECTModel.FK_ProdFlowLanes_AssyParts", "AssyPart").Value,AssyPart)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssyPart)("SECTModel.FK_ProdFlowLanes_AssyParts", "AssyPart").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AssyPartReference() As  EntityReference(Of AssyPart)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssyPart)("SECTModel.FK_ProdFlowLanes_AssyParts", "AssyPart")
        End Get
        Set
            ' A Nothing argument leaves the existing reference in place; only a non-null
            ' EntityReference is installed through InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AssyPart)("SECTModel.FK_ProdFlowLanes_AssyParts", "AssyPart", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProdFlowLanes_FlowLaneType", "FlowLaneType")>  _
    Public Property FlowLaneType() As  FlowLaneType
        Get
            ' Same get and set pattern as AssyPart, on the FK_ProdFlowLanes_FlowLaneType
            ' association.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FlowLaneType)("SECTModel.FK_ProdFlowLanes_FlowLaneType", "FlowLaneType").Value,FlowLaneType)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FlowLaneType)("SECTModel.FK_ProdFlowLanes_FlowLaneType", "FlowLaneType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FlowLaneTypeReference() As  EntityReference(Of FlowLaneType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FlowLaneType)("SECTModel.FK_ProdFlowLanes_FlowLaneType", "FlowLaneType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FlowLaneType)("SECTModel.FK_ProdFlowLanes_FlowLaneType", "FlowLaneType", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProdFlowLanes_OrdSections", "OrdSection")>  _
    Public Property OrdSection() As  OrdSection
        Get
            ' Setting this to a section adds the lane to that section's ProdFlowLanes collection,
            ' because both ends use FK_ProdFlowLanes_OrdSections. Setting it to Nothing removes
            ' the lane from that collection.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_ProdFlowLanes_OrdSections", "OrdSection").Value,OrdSection)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_ProdFlowLanes_OrdSections", "OrdSection").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectionReference() As  EntityReference(Of OrdSection)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_ProdFlowLanes_OrdSections", "OrdSection")
        End Get
        Set
            ' Like the other Reference setters, Nothing is ignored, so unlinking must go through
            ' OrdSection itself.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrdSection)("SECTModel.FK_ProdFlowLanes_OrdSections", "OrdSection", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
