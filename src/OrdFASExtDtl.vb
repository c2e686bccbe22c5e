' Defines an Entity Framework entity for the OrdFASExtDtl type of SECTModel. It holds an integer
' key, a nullable flag, three dates and two counts, plus references to one OrdSection and one
' parent OrdFASExt. Scalar setters report each assignment to the tracking context through the
' changing/changed pair, and only the key setter tests for an unchanged value. Each reference is
' exposed twice, as the related entity and as its EntityReference, and both resolve through the
' RelationshipManager using the same relationship and role strings.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects.DataClasses

''' <summary>
''' The model name in this attribute, not the class name, is what Entity Framework maps.
''' IsReference:=True preserves object identity when a detail and its parent OrdFASExt are
''' serialized together.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrdFASExtDtl")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class OrdFASExtDtl
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new OrdFASExtDtl object.
    ''' </summary>
    ''' <param name="ordFASExtDtlId">Initial value of the OrdFASExtDtlId property.</param>
    Public Shared Function CreateOrdFASExtDtl(ByVal ordFASExtDtlId As Global.System.Int32) As OrdFASExtDtl
        ' Sets only the key. The new detail is linked to no OrdFASExt or OrdSection until a
        ' reference is assigned or it is added to a parent's OrdFASExtDtls collection.
        Dim newOrdFASExtDtl As New OrdFASExtDtl()
        newOrdFASExtDtl.OrdFASExtDtlId = ordFASExtDtlId
        Return newOrdFASExtDtl
    End Function

    #End Region

    #Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property OrdFASExtDtlId() As Global.System.Int32
        Get
            Return Me._OrdFASExtDtlId
        End Get
        Set(ByVal value As Global.System.Int32)
            ' For example, assigning 7 when the key is already 7 skips both notifications.
            ' Changing the key of an entity already tracked by a context is refused during
            ' ReportPropertyChanging.
            If (Me._OrdFASExtDtlId <> value) Then
                Me.ReportPropertyChanging("OrdFASExtDtlId")
                Me._OrdFASExtDtlId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdFASExtDtlId")
            End If
        End Set
    End Property
    Private _OrdFASExtDtlId As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldRequest() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._OrdBldRequest
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            ' This is a three-state flag, where Nothing means not set. It is stored separately
            ' from the parent's OrdBuildReq, and nothing here keeps the two in agreement.
            Me.ReportPropertyChanging("OrdBldRequest")
            Me._OrdBldRequest = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldRequest")
        End Set
    End Property
    Private _OrdBldRequest As Global.System.Nullable(Of Global.System.Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldRequestedDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrdBldRequestedDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            ' No ordering is enforced among the requested, required and complete dates. A
            ' completion date earlier than the request date is stored as given.
            Me.ReportPropertyChanging("OrdBldRequestedDt")
            Me._OrdBldRequestedDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldRequestedDt")
        End Set
    End Property
    Private _OrdBldRequestedDt As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldRequiredDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrdBldRequiredDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("OrdBldRequiredDt")
            Me._OrdBldRequiredDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldRequiredDt")
        End Set
    End Property
    Private _OrdBldRequiredDt As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldReqShipSpt() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._OrdBldReqShipSpt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' No range check is made on this value; SetValidValue passes any Int32 or Nothing
            ' straight through.
            Me.ReportPropertyChanging("OrdBldReqShipSpt")
            Me._OrdBldReqShipSpt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldReqShipSpt")
        End Set
    End Property
    Private _OrdBldReqShipSpt As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldReqSectQty() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._OrdBldReqSectQty
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' The same rule applies here: this count is not compared with any quantity on the
            ' parent OrdFASExt.
            Me.ReportPropertyChanging("OrdBldReqSectQty")
            Me._OrdBldReqSectQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldReqSectQty")
        End Set
    End Property
    Private _OrdBldReqSectQty As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldCompleteDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrdBldCompleteDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("OrdBldCompleteDt")
            Me._OrdBldCompleteDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldCompleteDt")
        End Set
    End Property
    Private _OrdBldCompleteDt As Global.System.Nullable(Of Global.System.DateTime)

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' Hidden from XML and SOAP serialization but included in data-contract serialization. It
    ''' follows the FK_OrdFASExtDtl_OrdSections relationship, whose role name must match the model.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdFASExtDtl_OrdSections", "OrdSection")>  _
    Public Property OrdSection() As OrdSection
        Get
            ' This is Nothing while no OrdSection is attached to the reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_OrdFASExtDtl_OrdSections", "OrdSection").Value
        End Get
        Set(ByVal value As OrdSection)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_OrdFASExtDtl_OrdSections", "OrdSection").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrdSectionReference() As EntityReference(Of OrdSection)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdSection)("SECTModel.FK_OrdFASExtDtl_OrdSections", "OrdSection")
        End Get
        Set(ByVal value As EntityReference(Of OrdSection))
            If (Not (value) Is Nothing) Then
                ' A null value is ignored. A non-null value installs a reference that was rebuilt
                ' during deserialization.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrdSection)("SECTModel.FK_OrdFASExtDtl_OrdSections", "OrdSection", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdFASExtDtl_OrdFASExt", "OrdFASExt")>  _
    Public Property OrdFASExt() As OrdFASExt
        Get
            ' Returns the parent, or Nothing while no OrdFASExt is attached to the reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdFASExt)("SECTModel.FK_OrdFASExtDtl_OrdFASExt", "OrdFASExt").Value
        End Get
        Set(ByVal value As OrdFASExt)
            ' Assigning a different parent moves this detail from the old parent's OrdFASExtDtls
            ' collection to the new one's, because both ends share one relationship. Assigning
            ' Nothing removes it from the old collection.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdFASExt)("SECTModel.FK_OrdFASExtDtl_OrdFASExt", "OrdFASExt").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrdFASExtReference() As EntityReference(Of OrdFASExt)
        Get
            ' Callers can use this reference's IsLoaded or Load to get the parent without going
            ' through the Value getter.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdFASExt)("SECTModel.FK_OrdFASExtDtl_OrdFASExt", "OrdFASExt")
        End Get
        Set(ByVal value As EntityReference(Of OrdFASExt))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrdFASExt)("SECTModel.FK_OrdFASExtDtl_OrdFASExt", "OrdFASExt", value)
            End If
        End Set
    End Property

    #End Region

End Class
