' Maps the RootCauseLevel6 entity onto an Entity Framework EntityObject, with RootCauseLevel5 as
' its parent and RootCauseLevel7 as its children. Scalars live in private backing fields and reach
' the context only through setters that call ReportPropertyChanging, SetValidValue and
' ReportPropertyChanged in that order. The two parent properties and the child collection all read
' and write the RelationshipManager under fixed association and role names. Renaming an
' association in the model therefore requires editing every such string here and in the linked
' classes.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel6")> _
<Serializable()> _
 <DataContract(IsReference:=True)> _
Public Class RootCauseLevel6
    Inherits EntityObject
    ''' <summary>
    ''' For example, CreateRootCauseLevel6(5, "A", "B", 200) yields key 5, both strings, value 200
    ''' and RootCaL6Active set to Nothing, with no parent and an empty child collection.
    ''' </summary>
    Public Shared Function CreateRootCauseLevel6(ByVal rootCaL6Id As Integer, ByVal rootCaL6Abbrv As String, ByVal rootCaL6Name As String, ByVal rootCaL6Value As Byte) As RootCauseLevel6
        Dim newRootCauseLevel6 As New RootCauseLevel6()
        newRootCauseLevel6.RootCaL6Id = rootCaL6Id
        newRootCauseLevel6.RootCaL6Abbrv = rootCaL6Abbrv
        newRootCauseLevel6.RootCaL6Name = rootCaL6Name
        newRootCauseLevel6.RootCaL6Value = rootCaL6Value
        Return newRootCauseLevel6
    End Function
    ''' <summary>
    ''' The attribute order differs from the other properties but has no effect; both the model
    ''' mapping and data-contract serialization still apply.
    ''' </summary>
    <DataMember()> _
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property RootCaL6Id() As Integer
        Get
            Return Me._RootCaL6Id
        End Get
        Set(ByVal value As Integer)
            ' A key that has not changed reports nothing. The first real assignment on a new
            ' object, for example from 0 to 5, fires both notifications.
            If Me._RootCaL6Id <> value Then
                Me.ReportPropertyChanging("RootCaL6Id")
                Me._RootCaL6Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RootCaL6Id")
            End If
        End Set
    End Property
    Private _RootCaL6Id As Integer
    <DataMember()> _
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    Public Property RootCaL6Abbrv() As String
        Get
            Return Me._RootCaL6Abbrv
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL6Abbrv")
            ' Every call reports a change, even when the new text equals the old. A write of the
            ' same string can therefore mark an attached entity as modified.
            Me._RootCaL6Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL6Abbrv")
        End Set
    End Property
    Private _RootCaL6Abbrv As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL6Name() As String
        Get
            Return Me._RootCaL6Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL6Name")
            Me._RootCaL6Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL6Name")
        End Set
    End Property
    Private _RootCaL6Name As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL6Value() As Byte
        Get
            Return Me._RootCaL6Value
        End Get
        Set(ByVal value As Byte)
            Me.ReportPropertyChanging("RootCaL6Value")
            Me._RootCaL6Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL6Value")
        End Set
    End Property
    Private _RootCaL6Value As Byte
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RootCaL6Active() As Nullable(Of Boolean)
        Get
            Return Me._RootCaL6Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("RootCaL6Active")
            ' The flag may be set to Nothing, which maps to a null column value.
            Me._RootCaL6Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL6Active")
        End Set
    End Property
    Private _RootCaL6Active As Nullable(Of Boolean)

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel5")> _
    Public Property RootCauseLevel5() As RootCauseLevel5
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel5)("SE0085VMSModel.FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel5").Value, RootCauseLevel5)
        End Get
        Set(ByVal value As RootCauseLevel5)
            ' Setting a new parent moves this entity from the old parent's RootCauseLevel6
            ' collection into the new parent's collection.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel5)("SE0085VMSModel.FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel5").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the raw reference from property grids and designers, leaving
    ''' RootCauseLevel5 as the visible way to edit the link.
    ''' </summary>
    <ComponentModel.Browsable(False)> _
    <DataMember()> _
    Public Property RootCauseLevel5Reference() As EntityReference(Of RootCauseLevel5)
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel5)("SE0085VMSModel.FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel5"), EntityReference(Of RootCauseLevel5))
        End Get
        Set(ByVal value As EntityReference(Of RootCauseLevel5))
            ' Only a reference that is not Nothing is bound in. Assigning Nothing leaves the
            ' existing link as it is.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCauseLevel5)("SE0085VMSModel.FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel5", value)
            End If
        End Set
    End Property

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel7")> _
    Public Property RootCauseLevel7() As EntityCollection(Of RootCauseLevel7)
        Get
            ' Adding a RootCauseLevel7 to this collection sets that child's RootCauseLevel6
            ' reference to this entity through the same association.
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseLevel7)("SE0085VMSModel.FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel7"), EntityCollection(Of RootCauseLevel7))
        End Get

        Set(value As EntityCollection(Of RootCauseLevel7))
            ' Nothing is ignored; a supplied collection is bound as this entity's end of
            ' FK_RootCauseLevel7_RootCauseLevel6.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseLevel7)("SE0085VMSModel.FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel7", value)
            End If
        End Set
    End Property

End Class
