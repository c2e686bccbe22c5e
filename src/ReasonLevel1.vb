' Maps one row of the ReasonLevel1 entity set as an Entity Framework object. The row holds a key,
' an assembly line id, abbreviation and name text, a byte value and an optional active flag, plus
' the collection of ReasonLevel2 rows linked to it. Scalar setters report each change to the base
' EntityObject around the store. The ReasonLevel2 collection is the many end of
' FK_ReasonLevel2_ReasonLevel1, whose single end is ReasonLevel2.ReasonLevel1, so the relationship
' manager keeps both sides of that link in step. DataContract with IsReference lets the parent and
' its children serialize without looping on that cycle.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Metadata.Edm
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085WOModel", Name:="ReasonLevel1"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class ReasonLevel1
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    '''Create a new ReasonLevel1 object.
    '''</summary>
    '''<param name="reasonL1Id">Initial value of the ReasonL1Id property.</param>
    '''<param name="assemblyLineId">Initial value of the AssemblyLineId property.</param>
    '''<param name="reasonL1Abbrv">Initial value of the ReasonL1Abbrv property.</param>
    '''<param name="reasonL1Name">Initial value of the ReasonL1Name property.</param>
    '''<param name="reasonL1Value">Initial value of the ReasonL1Value property.</param>
    Public Shared Function CreateReasonLevel1(ByVal reasonL1Id As Integer, ByVal assemblyLineId As Integer, ByVal reasonL1Abbrv As String, ByVal reasonL1Name As String, ByVal reasonL1Value As Byte) As ReasonLevel1
        ' Sets the five non-nullable properties only. ReasonL1Active stays Nothing and the
        ' ReasonLevel2 collection starts empty. A Nothing abbreviation or name throws from
        ' SetValidValue.
        Dim reasonLevel1 As New ReasonLevel1()
        reasonLevel1.ReasonL1Id = reasonL1Id
        reasonLevel1.AssemblyLineId = assemblyLineId
        reasonLevel1.ReasonL1Abbrv = reasonL1Abbrv
        reasonLevel1.ReasonL1Name = reasonL1Name
        reasonLevel1.ReasonL1Value = reasonL1Value
        Return reasonLevel1
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL1Id() As Integer
        Get
            Return Me._ReasonL1Id
        End Get
        Set(ByVal value As Integer)
            ' The key setter reports only when the value actually differs. For example, 3 over 3
            ' does nothing, while 4 over 3 raises Changing, stores 4 and raises Changed.
            If (Me._ReasonL1Id <> value) Then
                Me.ReportPropertyChanging("ReasonL1Id")
                Me._ReasonL1Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ReasonL1Id")
            End If
        End Set
    End Property
    Private _ReasonL1Id As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemblyLineId() As Integer
        Get
            Return Me._AssemblyLineId
        End Get
        Set(ByVal value As Integer)
            ' Reported on every assignment, whether or not the value is equal to the stored one.
            Me.ReportPropertyChanging("AssemblyLineId")
            Me._AssemblyLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemblyLineId")
        End Set
    End Property
    Private _AssemblyLineId As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL1Abbrv() As String
        Get
            Return Me._ReasonL1Abbrv
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ReasonL1Abbrv")
            ' The false flag rejects Nothing with an exception. That exception comes after
            ' ReportPropertyChanging has already been raised, and the old value is kept.
            Me._ReasonL1Abbrv = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ReasonL1Abbrv")
        End Set
    End Property
    Private _ReasonL1Abbrv As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL1Name() As String
        Get
            Return Me._ReasonL1Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ReasonL1Name")
            ' Same non-nullable rule as ReasonL1Abbrv.
            Me._ReasonL1Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ReasonL1Name")
        End Set
    End Property
    Private _ReasonL1Name As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReasonL1Value() As Byte
        Get
            Return Me._ReasonL1Value
        End Get
        Set(ByVal value As Byte)
            ' Byte keeps the value within 0 to 255. A wider Integer fails at the conversion before
            ' it reaches this setter.
            Me.ReportPropertyChanging("ReasonL1Value")
            Me._ReasonL1Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReasonL1Value")
        End Set
    End Property
    Private _ReasonL1Value As Byte

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ReasonL1Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ReasonL1Active
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ' Nothing is a valid third state alongside True and False, and it is what the factory
            ' leaves here.
            Me.ReportPropertyChanging("ReasonL1Active")
            Me._ReasonL1Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReasonL1Active")
        End Set
    End Property
    Private _ReasonL1Active As Global.System.Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("SE0085WOModel", "FK_ReasonLevel2_ReasonLevel1", "ReasonLevel2")> _
    Public Property ReasonLevel2() As EntityCollection(Of ReasonLevel2)
        Get
            ' Returns the live EntityCollection for this end of the relationship. Adding or
            ' removing items changes which ReasonLevel2 rows are linked to this parent.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReasonLevel2)("SE0085WOModel.FK_ReasonLevel2_ReasonLevel1", "ReasonLevel2")
        End Get
        Set(ByVal value As EntityCollection(Of ReasonLevel2))
            ' Nothing is ignored. A non-null collection is installed under the same relationship
            ' name and role that the getter uses, and the two must stay identical.
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReasonLevel2)("SE0085WOModel.FK_ReasonLevel2_ReasonLevel1", "ReasonLevel2", value)
            End If
        End Set
    End Property

#End Region

End Class
