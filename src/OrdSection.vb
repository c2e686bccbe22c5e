' Maps one SECTModel OrdSection entity for the Entity Framework: five scalar columns held in
' private fields, plus links to one OrderLine and to collections of SectionsRouting, ProdFlowLane
' and OrdFASExtDtl rows. Each scalar setter wraps its field write between ReportPropertyChanging
' and ReportPropertyChanged, so the change tracking inherited from EntityObject sees the edit.
' String setters pass each property's declared nullability to StructuralObject.SetValidValue.
' Navigation properties keep no fields of their own: every access asks the RelationshipManager for
' the reference or collection by relationship and role name, so those strings must match the model
' exactly.
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrdSection"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class OrdSection
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new OrdSection object.
    '''</summary>
    '''<param name="ordSectsId">Initial value of OrdSectsId.</param>
    '''<param name="ordSectsNum">Initial value of OrdSectsNum.</param>
    Public Shared Function CreateOrdSection(ordSectsId As Int32, ordSectsNum As Int32) As OrdSection
        ' Fills only the two non-nullable integers; the strings, the date and all links stay
        ' Nothing until set. A new object already holds 0 in its key field, so CreateOrdSection(0,
        ' 7) skips the key setter's notifications entirely. OrdSectsNum still reports a change,
        ' even when the value passed is 0.
        Dim ordSection as OrdSection = New OrdSection()
        ordSection.OrdSectsId = ordSectsId
        ordSection.OrdSectsNum = ordSectsNum
        Return ordSection
    End Function

    #End Region

    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsId() As  Int32
        Get
            Return Me._OrdSectsId
        End Get
        Set
            ' The equality guard makes assigning the current key a no-op that raises no
            ' notifications. The Entity Framework rejects key changes on an entity its context
            ' already tracks, so re-assigning the same value must not look like an edit.
            If (Me._OrdSectsId <> value) Then
                Me.ReportPropertyChanging("OrdSectsId")
                Me._OrdSectsId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdSectsId")
            End If
        End Set
    End Property
    Private _OrdSectsId As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsNum() As  Int32
        Get
            Return Me._OrdSectsNum
        End Get
        Set
            ' Unlike the key, this setter has no equality check: assigning the value already held
            ' still runs both notifications.
            Me.ReportPropertyChanging("OrdSectsNum")
            Me._OrdSectsNum = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdSectsNum")
        End Set
    End Property
    Private _OrdSectsNum As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsProdNum() As  String
        Get
            Return Me._OrdSectsProdNum
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsProdNum")
            ' Passing true lets SetValidValue accept Nothing, matching IsNullable:=true on the
            ' attribute; the other two string properties here follow the same rule.
            Me._OrdSectsProdNum = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsProdNum")
        End Set
    End Property
    Private _OrdSectsProdNum As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsCryptRt() As  String
        Get
            Return Me._OrdSectsCryptRt
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsCryptRt")
            Me._OrdSectsCryptRt = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsCryptRt")
        End Set
    End Property
    Private _OrdSectsCryptRt As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsRelMfg() As  Global.System.Nullable(Of Date)
        Get
            Return Me._OrdSectsRelMfg
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsRelMfg")
            Me._OrdSectsRelMfg = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdSectsRelMfg")
        End Set
    End Property
    Private _OrdSectsRelMfg As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrdSectsCurrWorkCtr() As  String
        Get
            Return Me._OrdSectsCurrWorkCtr
        End Get
        Set
            Me.ReportPropertyChanging("OrdSectsCurrWorkCtr")
            Me._OrdSectsCurrWorkCtr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdSectsCurrWorkCtr")
        End Set
    End Property
    Private _OrdSectsCurrWorkCtr As String
    
    #End Region

    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdSections_OrderLines", "OrderLines")>  _
    Public Property OrderLine() As  OrderLine
        Get
            ' Reads the single related OrderLine through the relationship manager. Value is
            ' Nothing when no OrderLine is attached or it has not been loaded. The setter assigns
            ' Value, so setting Nothing removes the link rather than clearing a field.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdSections_OrderLines", "OrderLines").Value,OrderLine)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdSections_OrderLines", "OrderLines").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineReference() As  EntityReference(Of OrderLine)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdSections_OrderLines", "OrderLines")
        End Get
        Set
            ' A Nothing value is ignored and the existing reference object is kept. A non-null one
            ' goes to InitializeRelatedReference, which installs an EntityReference built
            ' elsewhere, such as one produced by data-contract deserialization of this DataMember.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderLine)("SECTModel.FK_OrdSections_OrderLines", "OrderLines", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_SectionsRouting_OrdSections", "SectionsRouting")>  _
    Public Property SectionsRoutings() As  EntityCollection(Of SectionsRouting)
        Get
            ' Items added to or removed from the returned collection change the relationship
            ' itself. The null-guarded setter only initializes the collection, mirroring
            ' OrderLineReference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SectionsRouting)("SECTModel.FK_SectionsRouting_OrdSections", "SectionsRouting")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SectionsRouting)("SECTModel.FK_SectionsRouting_OrdSections", "SectionsRouting", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_ProdFlowLanes_OrdSections", "ProdFlowLane")>  _
    Public Property ProdFlowLanes() As  EntityCollection(Of ProdFlowLane)
        Get
            ' This property and ProdFlowLane.OrdSection are the two ends of the same association,
            ' FK_ProdFlowLanes_OrdSections. A lane added here is therefore a lane whose OrdSection
            ' points back to this section.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProdFlowLane)("SECTModel.FK_ProdFlowLanes_OrdSections", "ProdFlowLane")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProdFlowLane)("SECTModel.FK_ProdFlowLanes_OrdSections", "ProdFlowLane", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdFASExtDtl_OrdSections", "OrdFASExtDtl")>  _
    Public Property OrdFASExtDtls() As  EntityCollection(Of OrdFASExtDtl)
        Get
            ' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP serialization,
            ' while DataMember keeps it in data-contract serialization. There, IsReference:=true
            ' on the class lets cyclic links back to this section be written once.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdFASExtDtl)("SECTModel.FK_OrdFASExtDtl_OrdSections", "OrdFASExtDtl")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdFASExtDtl)("SECTModel.FK_OrdFASExtDtl_OrdSections", "OrdFASExtDtl", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
