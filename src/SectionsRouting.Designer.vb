Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=True),  _
 EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="SectionsRouting")>  _
Public Class SectionsRouting
    Inherits EntityObject
    Public Shared Function CreateSectionsRouting(ByVal routingId As Integer) As SectionsRouting
        Dim newRouting As New SectionsRouting()
        newRouting.RoutingId = routingId
        Return newRouting
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoutingId() As Integer
        Get
            Return Me._RoutingId
        End Get
        Set
            If (Me._RoutingId <> value) Then
                Me.ReportPropertyChanging("RoutingId")
                Me._RoutingId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RoutingId")
            End If
        End Set
    End Property
    Private _RoutingId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingWorkCenter() As String
        Get
            Return Me._RoutingWorkCenter
        End Get
        Set
            Me.ReportPropertyChanging("RoutingWorkCenter")
            Me._RoutingWorkCenter = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoutingWorkCenter")
        End Set
    End Property
    Private _RoutingWorkCenter As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingNextWorkCtr() As String
        Get
            Return Me._RoutingNextWorkCtr
        End Get
        Set
            Me.ReportPropertyChanging("RoutingNextWorkCtr")
            Me._RoutingNextWorkCtr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoutingNextWorkCtr")
        End Set
    End Property
    Private _RoutingNextWorkCtr As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingRunTimeMin() As System.Nullable(Of Integer)
        Get
            Return Me._RoutingRunTimeMin
        End Get
        Set
            Me.ReportPropertyChanging("RoutingRunTimeMin")
            Me._RoutingRunTimeMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingRunTimeMin")
        End Set
    End Property
    Private _RoutingRunTimeMin As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingSchStartDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingSchStartDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingSchStartDt")
            Me._RoutingSchStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingSchStartDt")
        End Set
    End Property
    Private _RoutingSchStartDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingSchFinishDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingSchFinishDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingSchFinishDt")
            Me._RoutingSchFinishDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingSchFinishDt")
        End Set
    End Property
    Private _RoutingSchFinishDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingActStartDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingActStartDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingActStartDt")
            Me._RoutingActStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingActStartDt")
        End Set
    End Property
    Private _RoutingActStartDt As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoutingActFinishDt() As System.Nullable(Of Date)
        Get
            Return Me._RoutingActFinishDt
        End Get
        Set
            Me.ReportPropertyChanging("RoutingActFinishDt")
            Me._RoutingActFinishDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoutingActFinishDt")
        End Set
    End Property
    Private _RoutingActFinishDt As System.Nullable(Of Date)

    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_LaborVouchers_SectionsRouting", "LaborVouchers"),  _
     XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property LaborVouchers() As EntityCollection(Of LaborVoucher)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LaborVoucher)("SECTModel.FK_LaborVouchers_SectionsRouting", "LaborVouchers")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LaborVoucher)("SECTModel.FK_LaborVouchers_SectionsRouting", "LaborVouchers", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_SectionsRouting_OrdSections", "OrdSections"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property OrdSection() As OrdSection
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_SectionsRouting_OrdSections", "OrdSections").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_SectionsRouting_OrdSections", "OrdSections").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectionReference() As EntityReference(Of OrdSection)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_SectionsRouting_OrdSections", "OrdSections")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrdSection)("SECTModel.FK_SectionsRouting_OrdSections", "OrdSections", value)
            End If
        End Set
    End Property

End Class
