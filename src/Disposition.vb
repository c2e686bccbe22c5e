' Maps the SE0085VMSModel entity Disposition, keyed by DispositionId. It has a required
' AssemLineId, abbreviation, name and byte-sized DispositionValue, plus an optional
' DispositionActive flag. Its one navigation property exposes, as an EntityCollection, the
' ProductNonConformance entities linked through FK_ProductNonConformance_Dispositions. The factory
' sets every non-nullable member through the setters. Because the string setters have no equality
' guard, the two required strings are checked for Nothing as soon as the object is created.
Imports System.Runtime.Serialization
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="Disposition")>
<Serializable()>
<DataContractAttribute(IsReference:=true)>
Public Class Disposition
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new Disposition object.
    '''</summary>
    '''<param name="dispositionId">Initial value of the DispositionId property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="dispositionAbbrv">Initial value of the DispositionAbbrv property.</param>
    '''<param name="dispositionName">Initial value of the DispositionName property.</param>
    '''<param name="dispositionValue">Initial value of the DispositionValue property.</param>
    Public Shared Function CreateDisposition(dispositionId As Integer, assemLineId As Integer, dispositionAbbrv As String, dispositionName As String, dispositionValue As Byte) As Disposition
        ' Example: CreateDisposition(3, 1, Nothing, ...) raises a ConstraintException at the
        ' DispositionAbbrv assignment, because that setter always runs the non-null check. The key
        ' and AssemLineId are already set by then. dispositionValue is a Byte, so a number outside
        ' 0 to 255 cannot arrive here.
        Dim newDisposition As New Disposition()
        newDisposition.DispositionId = dispositionId
        newDisposition.AssemLineId = assemLineId
        newDisposition.DispositionAbbrv = dispositionAbbrv
        newDisposition.DispositionName = dispositionName
        newDisposition.DispositionValue = dispositionValue
        Return newDisposition
    End Function

    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DispositionId As Integer
        Get
            Return Me._DispositionId
        End Get
        Set(value As Integer)
            ' Only the key member has a same-value guard, which keeps a repeated assignment from
            ' reaching the tracker's refusal of key changes; the other scalar setters notify on
            ' every assignment.
            If (Me._DispositionId <> value) Then
                ReportPropertyChanging("DispositionId")
                ' SetValidValue returns the Integer unchanged, so the stored key is exactly the
                ' assigned value.
                Me._DispositionId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DispositionId")
            End If
        End Set
    End Property
    Private _DispositionId As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property AssemLineId As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set(value As Integer)
            ReportPropertyChanging("AssemLineId")
            ' Any Int32 is accepted; this class declares no relationship property for AssemLineId,
            ' so setting it changes only the scalar.
            Me._AssemLineId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DispositionAbbrv As String
        Get
            Return Me._DispositionAbbrv
        End Get
        Set(value As String)
            ReportPropertyChanging("DispositionAbbrv")
            ' False rejects Nothing with a ConstraintException before the field is written; an
            ' empty string passes.
            Me._DispositionAbbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DispositionAbbrv")
        End Set
    End Property
    Private _DispositionAbbrv As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DispositionName As String
        Get
            Return Me._DispositionName
        End Get
        Set(value As String)
            ReportPropertyChanging("DispositionName")
            ' Same required-string rule as DispositionAbbrv, applied on every assignment,
            ' including the factory's.
            Me._DispositionName = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DispositionName")
        End Set
    End Property
    Private _DispositionName As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property DispositionValue As Byte
        Get
            Return Me._DispositionValue
        End Get
        Set(value As Byte)
            ReportPropertyChanging("DispositionValue")
            ' The Byte type limits the stored number to 0 through 255; SetValidValue returns it
            ' unchanged.
            Me._DispositionValue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DispositionValue")
        End Set
    End Property
    Private _DispositionValue As Byte
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property DispositionActive As Nullable(Of Boolean)
        Get
            Return Me._DispositionActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("DispositionActive")
            ' Nothing is stored as a third state, distinct from False.
            Me._DispositionActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DispositionActive")
        End Set
    End Property
    Private _DispositionActive As Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_Dispositions", "ProductNonConformance")> _
    Public Property ProductNonConformances As EntityCollection(Of ProductNonConformance)
        Get
            ' GetRelatedCollection returns the live EntityCollection for this relationship and
            ' role, so adding to or removing from it changes which ProductNonConformance entities
            ' are linked to this Disposition. The relationship name is namespace-qualified and
            ' must match the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_Dispositions", "ProductNonConformance")
        End Get
        Set(value As EntityCollection(Of ProductNonConformance))
            ' Only a non-null collection is handed to InitializeRelatedCollection, which
            ' data-contract deserialization reaches through this DataMember property; assigning
            ' Nothing is ignored and the current collection stays.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_Dispositions", "ProductNonConformance", value)
            End If
        End Set
    End Property

    #End Region

End Class
