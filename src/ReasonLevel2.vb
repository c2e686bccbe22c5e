' Maps one row of the ReasonLevel2 entity set as an Entity Framework object that sits in the
' middle of a chain: it links to one ReasonLevel1 parent and holds a collection of ReasonLevel3
' children. Scalar setters report each change to the base EntityObject around storing the value.
' ReasonLevel1 and ReasonLevel1Reference resolve the same FK_ReasonLevel2_ReasonLevel1 reference,
' whose other end is the ReasonLevel1.ReasonLevel2 collection. ReasonLevel3 is the many end of
' FK_ReasonLevel3_ReasonLevel2. Unlike ReasonLevel1, this class declares no AssemblyLineId.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Metadata.Edm
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel2"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ReasonLevel2
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new ReasonLevel2 object.
    '''</summary>
    '''<param name="reasonL2Id">Initial value of the ReasonL2Id property.</param>
    '''<param name="reasonL2Abbrv">Initial value of the ReasonL2Abbrv property.</param>
    '''<param name="reasonL2Name">Initial value of the ReasonL2Name property.</param>
    '''<param name="reasonL2Value">Initial value of the ReasonL2Value property.</param>
    Public Shared Function CreateReasonLevel2(ByVal reasonL2Id As Integer, ByVal reasonL2Abbrv As String, ByVal reasonL2Name As String, ByVal reasonL2Value As Byte) As ReasonLevel2
        ' Four non-nullable properties are set. ReasonL2Active stays Nothing and the ReasonLevel3
        ' collection starts empty. The parent link stays unset until ReasonLevel1 or
        ' ReasonLevel1Reference is assigned.
        Dim reasonLevel2 As New ReasonLevel2()
        reasonLevel2.ReasonL2Id = reasonL2Id
        reasonLevel2.ReasonL2Abbrv = reasonL2Abbrv
        reasonLevel2.ReasonL2Name = reasonL2Name
        reasonLevel2.ReasonL2Value = reasonL2Value
        Return reasonLevel2
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL2Id() As Integer
        Get
            Return Me._ReasonL2Id
        End Get
        Set(ByVal value As Integer)
            ' Key guard: re-assigning the held id skips both notifications. For example, 2 over 2
            ' does nothing, while 6 over 2 reports and stores.
            If (Me._ReasonL2Id <> value) Then
                Me.ReportPropertyChanging("ReasonL2Id")
                Me._ReasonL2Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ReasonL2Id")
            End If
        End Set
    End Property
    Private _ReasonL2Id As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL2Abbrv() As String
        Get
            Return Me._ReasonL2Abbrv
        End Get
        Set(ByVal value As String)
            ' The false flag makes SetValidValue throw on Nothing, after ReportPropertyChanging
            ' has already fired, leaving the old abbreviation in place.
            Me.ReportPropertyChanging("ReasonL2Abbrv")
            Me._ReasonL2Abbrv = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ReasonL2Abbrv")
        End Set
    End Property
    Private _ReasonL2Abbrv As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL2Name() As String
        Get
            Return Me._ReasonL2Name
        End Get
        Set(ByVal value As String)
            ' Same non-nullable rule as ReasonL2Abbrv: a Nothing name throws instead of being
            ' stored.
            Me.ReportPropertyChanging("ReasonL2Name")
            Me._ReasonL2Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ReasonL2Name")
        End Set
    End Property
    Private _ReasonL2Name As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL2Value() As Byte
        Get
            Return Me._ReasonL2Value
        End Get
        Set(ByVal value As Byte)
            ' Byte limits the stored value to 0 through 255. Wider values fail at the conversion
            ' before reaching this setter.
            Me.ReportPropertyChanging("ReasonL2Value")
            Me._ReasonL2Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReasonL2Value")
        End Set
    End Property
    Private _ReasonL2Value As Byte

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReasonL2Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ReasonL2Active
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ' Nullable Boolean, so Nothing is stored as a third state next to True and False.
            Me.ReportPropertyChanging("ReasonL2Active")
            Me._ReasonL2Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReasonL2Active")
        End Set
    End Property
    Private _ReasonL2Active As Global.System.Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel2_ReasonLevel1", "ReasonLevel1")> _
    Public Property ReasonLevel1() As ReasonLevel1
        Get
            ' Value is Nothing when no parent is linked or when the reference has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel1)("SE0085WOModel.FK_ReasonLevel2_ReasonLevel1", "ReasonLevel1").Value
        End Get
        Set(ByVal value As ReasonLevel1)
            ' Setting a parent here also places this object in that parent's ReasonLevel2
            ' collection through relationship fix-up. Assigning Nothing detaches it from its
            ' parent.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel1)("SE0085WOModel.FK_ReasonLevel2_ReasonLevel1", "ReasonLevel1").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false), _
     DataMemberAttribute()> _
    Public Property ReasonLevel1Reference() As EntityReference(Of ReasonLevel1)
        Get
            ' Returns the EntityReference itself, so the link can be loaded or inspected without
            ' going through Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReasonLevel1)("SE0085WOModel.FK_ReasonLevel2_ReasonLevel1", "ReasonLevel1")
        End Get
        Set(ByVal value As EntityReference(Of ReasonLevel1))
            ' Nothing is ignored, so the current reference is kept rather than cleared.
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReasonLevel1)("SE0085WOModel.FK_ReasonLevel2_ReasonLevel1", "ReasonLevel1", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel3_ReasonLevel2", "ReasonLevel3")> _
    Public Property ReasonLevel3() As EntityCollection(Of ReasonLevel3)
        Get
            ' Live collection of ReasonLevel3 rows for this object. It belongs to
            ' FK_ReasonLevel3_ReasonLevel2 and is separate from the parent link above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReasonLevel3)("SE0085WOModel.FK_ReasonLevel3_ReasonLevel2", "ReasonLevel3")
        End Get
        Set(ByVal value As EntityCollection(Of ReasonLevel3))
            ' Installs only a non-null collection, under the same relationship name and role that
            ' the getter uses.
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReasonLevel3)("SE0085WOModel.FK_ReasonLevel3_ReasonLevel2", "ReasonLevel3", value)
            End If
        End Set
    End Property

#End Region

End Class
