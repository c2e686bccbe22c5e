' Defines an Entity Framework entity for the OrdFASExt type of the SECTModel model. It holds an
' integer key, a set of nullable text, count, date and flag columns, a reference to one OrderLine
' and a collection of OrdFASExtDtl rows. Every scalar setter wraps its assignment in
' ReportPropertyChanging and ReportPropertyChanged, so a tracking ObjectContext can record the
' original value and the change. Navigation properties keep no fields of their own. They read and
' write through the RelationshipManager inherited from EntityObject, keyed by relationship and
' role name strings that must match the model exactly.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Objects.DataClasses

''' <summary>
''' Entity Framework maps the class by the namespace and name in this attribute, not by the class
''' name, so these must equal the conceptual model. IsReference:=True makes the data-contract
''' serializer write each object once and refer back to it later. Without it, the two-way link
''' between this entity and its OrdFASExtDtl rows would recurse endlessly.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrdFASExt")> _
<Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class OrdFASExt
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new OrdFASExt object.
    ''' </summary>
    ''' <param name="ordFASExtId">Initial value of the OrdFASExtId property.</param>
    Public Shared Function CreateOrdFASExt(ByVal ordFASExtId As Global.System.Int32) As OrdFASExt
        ' Assigning through the property rather than the field fires the key's change
        ' notifications. The field starts at 0, so a call with ordFASExtId 0 matches it and
        ' reports nothing, while 42 differs from 0 and is reported. Only the key is set; every
        ' other column is Nothing and both relationships are empty.
        Dim newOrdFASExt As New OrdFASExt()
        newOrdFASExt.OrdFASExtId = ordFASExtId
        Return newOrdFASExt
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty:=true makes this the identity the context uses to attach and look up the
    ''' entity. IsNullable:=false matches Int32, which cannot hold Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property OrdFASExtId() As Global.System.Int32
        Get
            Return Me._OrdFASExtId
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Unlike the other setters, this one skips the notifications when the value is
            ' unchanged, so reassigning the current key is harmless. A real change to the key of
            ' an entity already tracked by a context is rejected by Entity Framework inside the
            ' ReportPropertyChanging call, before the field is touched.
            If (Me._OrdFASExtId <> value) Then
                ' The changing call must come before the assignment so the tracker can capture the
                ' old value, and the changed call must follow it. Splitting or reordering the pair
                ' leaves the tracker's view inconsistent.
                Me.ReportPropertyChanging("OrdFASExtId")
                Me._OrdFASExtId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("OrdFASExtId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It stays 0 until assigned, and the equality test in the setter
    ''' compares against that default.
    ''' </summary>
    Private _OrdFASExtId As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASOrdNbr() As Global.System.String
        Get
            Return Me._FASOrdNbr
        End Get
        Set(ByVal value As Global.System.String)
            ' There is no equality test here. Every assignment raises both notifications, even if
            ' the text is the same as before.
            Me.ReportPropertyChanging("FASOrdNbr")
            ' The true argument lets SetValidValue accept Nothing, matching IsNullable:=true on
            ' the attribute. With false, a null string would be rejected with an exception.
            Me._FASOrdNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FASOrdNbr")
        End Set
    End Property
    Private _FASOrdNbr As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASAsmblLn() As Global.System.String
        Get
            Return Me._FASAsmblLn
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("FASAsmblLn")
            Me._FASAsmblLn = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FASAsmblLn")
        End Set
    End Property
    Private _FASAsmblLn As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASWorkCtr() As Global.System.String
        Get
            Return Me._FASWorkCtr
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("FASWorkCtr")
            Me._FASWorkCtr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FASWorkCtr")
        End Set
    End Property
    Private _FASWorkCtr As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASOrdQty() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' Nothing means the quantity was never set; it is different from 0. Callers must check
            ' HasValue before reading Value.
            Return Me._FASOrdQty
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("FASOrdQty")
            Me._FASOrdQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASOrdQty")
        End Set
    End Property
    Private _FASOrdQty As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASUnfilledQty() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._FASUnfilledQty
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' This class does nothing to keep FASOrdQty, FASUnfilledQty and FASCmplQty consistent.
            ' For example, an order quantity of 10 with 4 completed is not checked against an
            ' unfilled value of 6. Any such rule must be enforced by the code that sets these
            ' values.
            Me.ReportPropertyChanging("FASUnfilledQty")
            Me._FASUnfilledQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASUnfilledQty")
        End Set
    End Property
    Private _FASUnfilledQty As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASCmplQty() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._FASCmplQty
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("FASCmplQty")
            Me._FASCmplQty = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASCmplQty")
        End Set
    End Property
    Private _FASCmplQty As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASDueDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FASDueDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FASDueDt")
            ' The Nullable(Of DateTime) overload takes no nullability flag; Nothing is stored as a
            ' Nullable without a value. No range or ordering against OrdBldReqDt is checked.
            Me._FASDueDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASDueDt")
        End Set
    End Property
    Private _FASDueDt As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property FASPrgrsPnt() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._FASPrgrsPnt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("FASPrgrsPnt")
            Me._FASPrgrsPnt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FASPrgrsPnt")
        End Set
    End Property
    Private _FASPrgrsPnt As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdCatlgNbr() As Global.System.String
        Get
            Return Me._OrdCatlgNbr
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("OrdCatlgNbr")
            Me._OrdCatlgNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdCatlgNbr")
        End Set
    End Property
    Private _OrdCatlgNbr As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdMfgPartNbr() As Global.System.String
        Get
            Return Me._OrdMfgPartNbr
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("OrdMfgPartNbr")
            Me._OrdMfgPartNbr = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdMfgPartNbr")
        End Set
    End Property
    Private _OrdMfgPartNbr As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdCdDesc() As Global.System.String
        Get
            Return Me._OrdCdDesc
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("OrdCdDesc")
            Me._OrdCdDesc = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdCdDesc")
        End Set
    End Property
    Private _OrdCdDesc As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdProdLn() As Global.System.String
        Get
            Return Me._OrdProdLn
        End Get
        Set(ByVal value As Global.System.String)
            Me.ReportPropertyChanging("OrdProdLn")
            Me._OrdProdLn = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrdProdLn")
        End Set
    End Property
    Private _OrdProdLn As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBuildReq() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._OrdBuildReq
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            Me.ReportPropertyChanging("OrdBuildReq")
            ' This Boolean has three states: True, False and Nothing, meaning not set. A test such
            ' as If OrdBuildReq Then must decide how Nothing should count.
            Me._OrdBuildReq = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBuildReq")
        End Set
    End Property
    Private _OrdBuildReq As Global.System.Nullable(Of Global.System.Boolean)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldReqDt() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._OrdBldReqDt
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("OrdBldReqDt")
            Me._OrdBldReqDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldReqDt")
        End Set
    End Property
    Private _OrdBldReqDt As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldReqSect() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._OrdBldReqSect
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("OrdBldReqSect")
            Me._OrdBldReqSect = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldReqSect")
        End Set
    End Property
    Private _OrdBldReqSect As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property OrdBldTimeSec() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._OrdBldTimeSec
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("OrdBldTimeSec")
            ' No range check is made on this value. Any Int32, including a negative one, is stored
            ' as given.
            Me._OrdBldTimeSec = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OrdBldTimeSec")
        End Set
    End Property
    Private _OrdBldTimeSec As Global.System.Nullable(Of Global.System.Int32)

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop the XML and SOAP serializers from walking into the related
    ''' OrderLine. DataMember still lets data-contract serialization carry it.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdFASExt_OrderLines", "OrderLine")>  _
    Public Property OrderLine() As OrderLine
        Get
            ' Returns the Value of the EntityReference for this relationship. It is Nothing while
            ' no OrderLine is attached to that reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdFASExt_OrderLines", "OrderLine").Value
        End Get
        Set(ByVal value As OrderLine)
            ' Assigning an OrderLine replaces any existing link, and assigning Nothing removes it.
            ' The relationship manager keeps the other end of the association in step.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdFASExt_OrderLines", "OrderLine").Value = value
        End Set
    End Property

    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property OrderLineReference() As EntityReference(Of OrderLine)
        Get
            ' Returns the manager's EntityReference object, so callers can check IsLoaded or call
            ' Load to fetch the OrderLine from the store.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrderLine)("SECTModel.FK_OrdFASExt_OrderLines", "OrderLine")
        End Get
        Set(ByVal value As EntityReference(Of OrderLine))
            ' A null value is ignored rather than clearing the link. InitializeRelatedReference is
            ' how a deserializer hands back a reference it rebuilt, which is why this setter
            ' exists even though the getter returns the manager's own instance.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrderLine)("SECTModel.FK_OrdFASExt_OrderLines", "OrderLine", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This uses the same relationship string as OrdFASExtDtl.OrdFASExt, seen from the other end.
    ''' Adding a detail to this collection sets that detail's OrdFASExt, and setting a detail's
    ''' OrdFASExt to this object puts it in this collection.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrdFASExtDtl_OrdFASExt", "OrdFASExtDtl")>  _
    Public Property OrdFASExtDtls() As EntityCollection(Of OrdFASExtDtl)
        Get
            ' GetRelatedCollection creates the collection on first request, so the getter does not
            ' return Nothing. It is empty until details are added or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdFASExtDtl)("SECTModel.FK_OrdFASExtDtl_OrdFASExt", "OrdFASExtDtl")
        End Get
        Set(ByVal value As EntityCollection(Of OrdFASExtDtl))
            If (Not (value) Is Nothing) Then
                ' Used when a serialized collection is restored. A null value is ignored, so this
                ' setter cannot detach the existing details.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdFASExtDtl)("SECTModel.FK_OrdFASExtDtl_OrdFASExt", "OrdFASExtDtl", value)
            End If
        End Set
    End Property

    #End Region

End Class
