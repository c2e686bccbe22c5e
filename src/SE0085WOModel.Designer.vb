Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="WOHeader")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class WOHeader
    Inherits EntityObject
    
    Public Shared Function CreateWOHeader(wOHId As Integer, wOSubmitDate As DateTime, requestedById As Integer) As WOHeader
        Dim newHeader As WOHeader = New WOHeader
        newHeader.WOHId = wOHId
        newHeader.WOSubmitDate = wOSubmitDate
        newHeader.RequestedById = requestedById
        Return newHeader
    End Function
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true)>  _
    <DataMemberAttribute()>  _
    Public Property WOHId() As Integer
        Get
            Return Me._WOHId
        End Get
        Set
            If (Me._WOHId <> value) Then
                Me.ReportPropertyChanging("WOHId")
                Me._WOHId = EntityObject.SetValidValue(value)
                Me.ReportPropertyChanged("WOHId")
            End If
        End Set
    End Property
    Private _WOHId As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property AssemLineId() As Nullable(Of Integer)
        Get
            Return Me._AssemLineId
        End Get
        Set
            Me.ReportPropertyChanging("AssemLineId")
            Me._AssemLineId = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property OrderLineId() As Nullable(Of Integer)
        Get
            Return Me._OrderLineId
        End Get
        Set
            Me.ReportPropertyChanging("OrderLineId")
            Me._OrderLineId = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrderLineId")
        End Set
    End Property
    Private _OrderLineId As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WOSubmitDate() As DateTime
        Get
            Return Me._WOSubmitDate
        End Get
        Set
            Me.ReportPropertyChanging("WOSubmitDate")
            Me._WOSubmitDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("WOSubmitDate")
        End Set
    End Property
    Private _WOSubmitDate As DateTime
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property RequestedById() As Integer
        Get
            Return Me._RequestedById
        End Get
        Set
            Me.ReportPropertyChanging("RequestedById")
            Me._RequestedById = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("RequestedById")
        End Set
    End Property
    Private _RequestedById As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WOComments() As String
        Get
            Return Me._WOComments
        End Get
        Set
            Me.ReportPropertyChanging("WOComments")
            Me._WOComments = EntityObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("WOComments")
        End Set
    End Property
    Private _WOComments As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WOReasonCode() As Nullable(Of Long)
        Get
            Return Me._WOReasonCode
        End Get
        Set
            Me.ReportPropertyChanging("WOReasonCode")
            Me._WOReasonCode = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("WOReasonCode")
        End Set
    End Property
    Private _WOReasonCode As Nullable(Of Long)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ASPId() As Nullable(Of Integer)
        Get
            Return Me._ASPId
        End Get
        Set
            Me.ReportPropertyChanging("ASPId")
            Me._ASPId = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("ASPId")
        End Set
    End Property
    Private _ASPId As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WOSkipNest() As Nullable(Of Boolean)
        Get
            Return Me._WOSkipNest
        End Get
        Set
            Me.ReportPropertyChanging("WOSkipNest")
            Me._WOSkipNest = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("WOSkipNest")
        End Set
    End Property
    Private _WOSkipNest As Nullable(Of Boolean)
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_DeliverToAssigned_WOHeader", "DeliverToAssigned")>  _
    <XmlIgnoreAttribute()>  _
    <SoapIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    Public Property DeliverToAssigneds() As EntityCollection(Of DeliverToAssigned)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DeliverToAssigned)("SE0085WOModel.FK_DeliverToAssigned_WOHeader", "DeliverToAssigned")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DeliverToAssigned)("SE0085WOModel.FK_DeliverToAssigned_WOHeader", "DeliverToAssigned", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_WOHeader_WOPriority", "WOPriority")>  _
    <XmlIgnoreAttribute()>  _
    <SoapIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    Public Property WOPriority() As WOPriority
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOPriority)("SE0085WOModel.FK_WOHeader_WOPriority", "WOPriority").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOPriority)("SE0085WOModel.FK_WOHeader_WOPriority", "WOPriority").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false)>  _
    <DataMemberAttribute()>  _
    Public Property WOPriorityReference() As EntityReference(Of WOPriority)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOPriority)("SE0085WOModel.FK_WOHeader_WOPriority", "WOPriority")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of WOPriority)("SE0085WOModel.FK_WOHeader_WOPriority", "WOPriority", value)
            End If
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_WOParts_WOHeader1", "WOPart")>  _
    <XmlIgnoreAttribute()>  _
    <SoapIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    Public Property WOParts() As EntityCollection(Of WOPart)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of WOPart)("SE0085WOModel.FK_WOParts_WOHeader1", "WOPart")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of WOPart)("SE0085WOModel.FK_WOParts_WOHeader1", "WOPart", value)
            End If
        End Set
    End Property
End Class

<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="WOPart")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class WOPart
    Inherits EntityObject
    
    Public Shared Function CreateWOPart(wOPartsId As Integer, partNumber As String, partQuantity As Integer, partECNDate As DateTime, partDueDate As DateTime) As WOPart
        Dim newPart As WOPart = New WOPart
        newPart.WOPartsId = wOPartsId
        newPart.PartNumber = partNumber
        newPart.PartQuantity = partQuantity
        newPart.PartECNDate = partECNDate
        newPart.PartDueDate = partDueDate
        Return newPart
    End Function
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true)>  _
    <DataMemberAttribute()>  _
    Public Property WOPartsId() As Integer
        Get
            Return Me._WOPartsId
        End Get
        Set
            If (Me._WOPartsId <> value) Then
                Me.ReportPropertyChanging("WOPartsId")
                Me._WOPartsId = EntityObject.SetValidValue(value)
                Me.ReportPropertyChanged("WOPartsId")
            End If
        End Set
    End Property
    Private _WOPartsId As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartTypeId() As Nullable(Of Integer)
        Get
            Return Me._PartTypeId
        End Get
        Set
            Me.ReportPropertyChanging("PartTypeId")
            Me._PartTypeId = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartTypeId")
        End Set
    End Property
    Private _PartTypeId As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartAttrComp() As Nullable(Of Long)
        Get
            Return Me._PartAttrComp
        End Get
        Set
            Me.ReportPropertyChanging("PartAttrComp")
            Me._PartAttrComp = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartAttrComp")
        End Set
    End Property
    Private _PartAttrComp As Nullable(Of Long)
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartNumber() As String
        Get
            Return Me._PartNumber
        End Get
        Set
            Me.ReportPropertyChanging("PartNumber")
            Me._PartNumber = EntityObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("PartNumber")
        End Set
    End Property
    Private _PartNumber As String
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartQuantity() As Integer
        Get
            Return Me._PartQuantity
        End Get
        Set
            Me.ReportPropertyChanging("PartQuantity")
            Me._PartQuantity = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartQuantity")
        End Set
    End Property
    Private _PartQuantity As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartECNDate() As DateTime
        Get
            Return Me._PartECNDate
        End Get
        Set
            Me.ReportPropertyChanging("PartECNDate")
            Me._PartECNDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartECNDate")
        End Set
    End Property
    Private _PartECNDate As DateTime
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartDueDate() As DateTime
        Get
            Return Me._PartDueDate
        End Get
        Set
            Me.ReportPropertyChanging("PartDueDate")
            Me._PartDueDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartDueDate")
        End Set
    End Property
    Private _PartDueDate As DateTime
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartCompDate() As Nullable(Of DateTime)
        Get
            Return Me._PartCompDate
        End Get
        Set
            Me.ReportPropertyChanging("PartCompDate")
            Me._PartCompDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartCompDate")
        End Set
    End Property
    Private _PartCompDate As Nullable(Of DateTime)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartSectionId() As Nullable(Of Integer)
        Get
            Return Me._PartSectionId
        End Get
        Set
            Me.ReportPropertyChanging("PartSectionId")
            Me._PartSectionId = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartSectionId")
        End Set
    End Property
    Private _PartSectionId As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartWorkCell() As String
        Get
            Return Me._PartWorkCell
        End Get
        Set
            Me.ReportPropertyChanging("PartWorkCell")
            Me._PartWorkCell = EntityObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PartWorkCell")
        End Set
    End Property
    Private _PartWorkCell As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartNestDate() As Nullable(Of DateTime)
        Get
            Return Me._PartNestDate
        End Get
        Set
            Me.ReportPropertyChanging("PartNestDate")
            Me._PartNestDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartNestDate")
        End Set
    End Property
    Private _PartNestDate As Nullable(Of DateTime)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartDelvFabDate() As Nullable(Of DateTime)
        Get
            Return Me._PartDelvFabDate
        End Get
        Set
            Me.ReportPropertyChanging("PartDelvFabDate")
            Me._PartDelvFabDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartDelvFabDate")
        End Set
    End Property
    Private _PartDelvFabDate As Nullable(Of DateTime)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartFinalDelvDate() As Nullable(Of DateTime)
        Get
            Return Me._PartFinalDelvDate
        End Get
        Set
            Me.ReportPropertyChanging("PartFinalDelvDate")
            Me._PartFinalDelvDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartFinalDelvDate")
        End Set
    End Property
    Private _PartFinalDelvDate As Nullable(Of DateTime)
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartOrderTrk() As String
        Get
            Return Me._PartOrderTrk
        End Get
        Set
            Me.ReportPropertyChanging("PartOrderTrk")
            Me._PartOrderTrk = EntityObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PartOrderTrk")
        End Set
    End Property
    Private _PartOrderTrk As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PartDelv2Assoc() As Nullable(Of Integer)
        Get
            Return Me._PartDelv2Assoc
        End Get
        Set
            Me.ReportPropertyChanging("PartDelv2Assoc")
            Me._PartDelv2Assoc = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartDelv2Assoc")
        End Set
    End Property
    Private _PartDelv2Assoc As Nullable(Of Integer)
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_WOParts_WOHeader1", "WOHeader")>  _
    <XmlIgnoreAttribute()>  _
    <SoapIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    Public Property WOHeader() As WOHeader
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOHeader)("SE0085WOModel.FK_WOParts_WOHeader1", "WOHeader").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOHeader)("SE0085WOModel.FK_WOParts_WOHeader1", "WOHeader").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false)>  _
    <DataMemberAttribute()>  _
    Public Property WOHeaderReference() As EntityReference(Of WOHeader)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of WOHeader)("SE0085WOModel.FK_WOParts_WOHeader1", "WOHeader")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of WOHeader)("SE0085WOModel.FK_WOParts_WOHeader1", "WOHeader", value)
            End If
        End Set
    End Property
End Class

<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="WOPriority")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class WOPriority
    Inherits EntityObject
    
    Public Shared Function CreateWOPriority(priorityId As Integer, priorityDesc As String, priorityRespTime As String) As WOPriority
        Dim newPriority As WOPriority = New WOPriority
        newPriority.PriorityId = priorityId
        newPriority.PriorityDesc = priorityDesc
        newPriority.PriorityRespTime = priorityRespTime
        Return newPriority
    End Function
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true)>  _
    <DataMemberAttribute()>  _
    Public Property PriorityId() As Integer
        Get
            Return Me._PriorityId
        End Get
        Set
            If (Me._PriorityId <> value) Then
                Me.ReportPropertyChanging("PriorityId")
                Me._PriorityId = EntityObject.SetValidValue(value)
                Me.ReportPropertyChanged("PriorityId")
            End If
        End Set
    End Property
    Private _PriorityId As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PriorityLvl() As Nullable(Of Integer)
        Get
            Return Me._PriorityLvl
        End Get
        Set
            Me.ReportPropertyChanging("PriorityLvl")
            Me._PriorityLvl = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PriorityLvl")
        End Set
    End Property
    Private _PriorityLvl As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PriorityDesc() As String
        Get
            Return Me._PriorityDesc
        End Get
        Set
            Me.ReportPropertyChanging("PriorityDesc")
            Me._PriorityDesc = EntityObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("PriorityDesc")
        End Set
    End Property
    Private _PriorityDesc As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PriorityAlert() As Nullable(Of Integer)
        Get
            Return Me._PriorityAlert
        End Get
        Set
            Me.ReportPropertyChanging("PriorityAlert")
            Me._PriorityAlert = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PriorityAlert")
        End Set
    End Property
    Private _PriorityAlert As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PriorityRespTime() As String
        Get
            Return Me._PriorityRespTime
        End Get
        Set
            Me.ReportPropertyChanging("PriorityRespTime")
            Me._PriorityRespTime = EntityObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("PriorityRespTime")
        End Set
    End Property
    Private _PriorityRespTime As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property PriorityActive() As Nullable(Of Boolean)
        Get
            Return Me._PriorityActive
        End Get
        Set
            Me.ReportPropertyChanging("PriorityActive")
            Me._PriorityActive = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("PriorityActive")
        End Set
    End Property
    Private _PriorityActive As Nullable(Of Boolean)
    
    <EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_WOHeader_WOPriority", "WOHeader")>  _
    <SoapIgnoreAttribute()>  _
    <XmlIgnoreAttribute()>  _
    <DataMemberAttribute()>  _
    Public Property WOHeaders() As EntityCollection(Of WOHeader)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of WOHeader)("SE0085WOModel.FK_WOHeader_WOPriority", "WOHeader")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of WOHeader)("SE0085WOModel.FK_WOHeader_WOPriority", "WOHeader", value)
            End If
        End Set
    End Property
End Class

<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="WORPTLog")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class WORPTLog
    Inherits EntityObject
    
    Public Shared Function CreateWORPTLog(rPTLOGId As Integer, rPTEXEDate As DateTime, rPTReqById As Integer) As WORPTLog
        Dim newLog As WORPTLog = New WORPTLog
        newLog.RPTLOGId = rPTLOGId
        newLog.RPTEXEDate = rPTEXEDate
        newLog.RPTReqById = rPTReqById
        Return newLog
    End Function
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true)>  _
    <DataMemberAttribute()>  _
    Public Property RPTLOGId() As Integer
        Get
            Return Me._RPTLOGId
        End Get
        Set
            If (Me._RPTLOGId <> value) Then
                Me.ReportPropertyChanging("RPTLOGId")
                Me._RPTLOGId = EntityObject.SetValidValue(value)
                Me.ReportPropertyChanged("RPTLOGId")
            End If
        End Set
    End Property
    Private _RPTLOGId As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property RPTEXEDate() As DateTime
        Get
            Return Me._RPTEXEDate
        End Get
        Set
            Me.ReportPropertyChanging("RPTEXEDate")
            Me._RPTEXEDate = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("RPTEXEDate")
        End Set
    End Property
    Private _RPTEXEDate As DateTime
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property RPTReqById() As Integer
        Get
            Return Me._RPTReqById
        End Get
        Set
            Me.ReportPropertyChanging("RPTReqById")
            Me._RPTReqById = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("RPTReqById")
        End Set
    End Property
    Private _RPTReqById As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property RPTRequest() As String
        Get
            Return Me._RPTRequest
        End Get
        Set
            Me.ReportPropertyChanging("RPTRequest")
            Me._RPTRequest = EntityObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RPTRequest")
        End Set
    End Property
    Private _RPTRequest As String
End Class

<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="WOWorkCtr")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class WOWorkCtr
    Inherits EntityObject
    
    Public Shared Function CreateWOWorkCtr(wOWCId As Integer, assemLineId As Integer, workCenter As String) As WOWorkCtr
        Dim newWorkCtr As WOWorkCtr = New WOWorkCtr
        newWorkCtr.WOWCId = wOWCId
        newWorkCtr.AssemLineId = assemLineId
        newWorkCtr.WorkCenter = workCenter
        Return newWorkCtr
    End Function
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=true)>  _
    <DataMemberAttribute()>  _
    Public Property WOWCId() As Integer
        Get
            Return Me._WOWCId
        End Get
        Set
            If (Me._WOWCId <> value) Then
                Me.ReportPropertyChanging("WOWCId")
                Me._WOWCId = EntityObject.SetValidValue(value)
                Me.ReportPropertyChanged("WOWCId")
            End If
        End Set
    End Property
    Private _WOWCId As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set
            Me.ReportPropertyChanging("AssemLineId")
            Me._AssemLineId = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Integer
    
    <EdmScalarPropertyAttribute(IsNullable:=false, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WorkCenter() As String
        Get
            Return Me._WorkCenter
        End Get
        Set
            Me.ReportPropertyChanging("WorkCenter")
            Me._WorkCenter = EntityObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("WorkCenter")
        End Set
    End Property
    Private _WorkCenter As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WorkCenterDesc() As String
        Get
            Return Me._WorkCenterDesc
        End Get
        Set
            Me.ReportPropertyChanging("WorkCenterDesc")
            Me._WorkCenterDesc = EntityObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("WorkCenterDesc")
        End Set
    End Property
    Private _WorkCenterDesc As String
    
    <EdmScalarPropertyAttribute(IsNullable:=true, EntityKeyProperty:=false)>  _
    <DataMemberAttribute()>  _
    Public Property WCActive() As Nullable(Of Boolean)
        Get
            Return Me._WCActive
        End Get
        Set
            Me.ReportPropertyChanging("WCActive")
            Me._WCActive = EntityObject.SetValidValue(value)
            Me.ReportPropertyChanged("WCActive")
        End Set
    End Property
    Private _WCActive As Nullable(Of Boolean)
End Class
