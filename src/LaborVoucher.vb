' Defines an Entity Framework entity for the SECTModel LaborVoucher type: a key, one required
' integer, two optional dates, two optional integers, and a reference to one SectionsRouting
' entity. Each scalar setter reports its write to the change tracker inherited from EntityObject.
' The factory fills only the two non-nullable integers and leaves the rest as Nothing.
' SectionsRouting and SectionsRoutingReference both resolve the same EntityReference from the
' relationship manager under FK_LaborVouchers_SectionsRouting. The first exposes the related
' entity and the second the reference object itself.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="LaborVoucher")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class LaborVoucher
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new LaborVoucher object.
    '''</summary>
    '''<param name="laborVohId">Initial value of the LaborVohId property.</param>
    '''<param name="laborVohOperId">Initial value of the LaborVohOperId property.</param>
    Public Shared Function CreateLaborVoucher(ByVal laborVohId As Int32, ByVal laborVohOperId As Int32) As LaborVoucher
        ' Both arguments are Int32, so nothing here can fail on Nothing. CreateLaborVoucher(0, 5)
        ' skips the key notifications because the field already holds 0, while LaborVohOperId
        ' still reports its change.
        Dim laborVoucher As New LaborVoucher
        laborVoucher.LaborVohId = laborVohId
        laborVoucher.LaborVohOperId = laborVohOperId
        Return laborVoucher
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' LaborVohId alone is the entity key that the context uses to identify a tracked LaborVoucher.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property LaborVohId() As Int32
        Get
            Return Me._LaborVohId
        End Get
        Set(ByVal value As Int32)
            ' The guard turns a repeated key assignment into a no-op, so the change tracker, which
            ' refuses key changes on attached entities, sees only real changes.
            If Me._LaborVohId <> value Then
                Me.ReportPropertyChanging("LaborVohId")
                Me._LaborVohId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("LaborVohId")
            End If
        End Set
    End Property
    Private _LaborVohId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property LaborVohOperId() As Int32
        Get
            Return Me._LaborVohOperId
        End Get
        Set(ByVal value As Int32)
            ' This required integer is not a key, so it reports on every assignment, even of the
            ' same value, and the property is recorded as modified each time.
            Me.ReportPropertyChanging("LaborVohOperId")
            Me._LaborVohOperId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohOperId")
        End Set
    End Property
    Private _LaborVohOperId As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property LaborVohStartDt() As Nullable(Of Date)
        Get
            Return Me._LaborVohStartDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nothing clears the date. Start and end are set independently, and nothing in this
            ' class compares them or derives LaborVohActualMin or LaborVohStandardMin from them.
            Me.ReportPropertyChanging("LaborVohStartDt")
            Me._LaborVohStartDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohStartDt")
        End Set
    End Property
    Private _LaborVohStartDt As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property LaborVohEndDt() As Nullable(Of Date)
        Get
            Return Me._LaborVohEndDt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("LaborVohEndDt")
            Me._LaborVohEndDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohEndDt")
        End Set
    End Property
    Private _LaborVohEndDt As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property LaborVohActualMin() As Nullable(Of Int32)
        Get
            Return Me._LaborVohActualMin
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Nullable values pass through SetValidValue unchanged, so any Int32, including
            ' negatives, or Nothing is stored as given.
            Me.ReportPropertyChanging("LaborVohActualMin")
            Me._LaborVohActualMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohActualMin")
        End Set
    End Property
    Private _LaborVohActualMin As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property LaborVohStandardMin() As Nullable(Of Int32)
        Get
            Return Me._LaborVohStandardMin
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.ReportPropertyChanging("LaborVohStandardMin")
            Me._LaborVohStandardMin = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LaborVohStandardMin")
        End Set
    End Property
    Private _LaborVohStandardMin As Nullable(Of Int32)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' The entity is left out of XML and SOAP output but kept in the data contract. IsReference on
    ''' the class lets a SectionsRouting shared by many vouchers be written once.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_LaborVouchers_SectionsRouting", "SectionsRouting")> _
    Public Property SectionsRouting() As SectionsRouting
        Get
            ' Returns Value of the shared reference, which is Nothing while the reference holds no
            ' SectionsRouting.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SectionsRouting)("SECTModel.FK_LaborVouchers_SectionsRouting", "SectionsRouting").Value
        End Get
        Set(ByVal value As SectionsRouting)
            ' Assigning an entity replaces the association and assigning Nothing removes it. Both
            ' act on the same reference object, so SectionsRoutingReference reflects the change at
            ' once.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SectionsRouting)("SECTModel.FK_LaborVouchers_SectionsRouting", "SectionsRouting").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers, this exposes the EntityReference itself, so callers can use members
    ''' such as Load or EntityKey without going through Value.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property SectionsRoutingReference() As EntityReference(Of SectionsRouting)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SectionsRouting)("SECTModel.FK_LaborVouchers_SectionsRouting", "SectionsRouting")
        End Get
        Set(ByVal value As EntityReference(Of SectionsRouting))
            ' Nothing is ignored and the current reference is kept. A non-null reference, such as
            ' one produced by deserialization, is bound to this entity through
            ' InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SectionsRouting)("SECTModel.FK_LaborVouchers_SectionsRouting", "SectionsRouting", value)
            End If
        End Set
    End Property

#End Region

End Class
