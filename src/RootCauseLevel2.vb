' Holds the middle of three linked levels of root-cause entries as an Entity Framework entity. Its
' data are a key, a required abbreviation and name, a one-byte Value and an optional Active flag,
' plus a reference up to its RootCauseLevel1 and a collection of RootCauseLevel3 entries below it.
' No scalar property in this class holds the parent's key; the parent link lives only in the
' relationship manager, under the FK_RootCauseLevel2_RootCauseLevel1 relationship that
' RootCauseLevel1's collection shares. The setters follow the same Changing, report, write,
' report, Changed order as the other entities.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel2")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class RootCauseLevel2
    Inherits EntityObject
    '''<summary>
    ''' Create a new RootCauseLevel2 object.
    '''</summary>
    '''<param name="rootCaL2Id">Initial value of the RootCaL2Id property.</param>
    '''<param name="rootCaL2Abbrv">Initial value of the RootCaL2Abbrv property.</param>
    '''<param name="rootCaL2Name">Initial value of the RootCaL2Name property.</param>
    '''<param name="rootCaL2Value">Initial value of the RootCaL2Value property.</param>
    Public Shared Function CreateRootCauseLevel2(rootCaL2Id As Integer, rootCaL2Abbrv As String, rootCaL2Name As String, rootCaL2Value As Byte) As RootCauseLevel2
        ' Unlike RootCauseLevel1's factory, this one takes no line or parent argument. A new
        ' Level2 has no RootCauseLevel1 until one is assigned or it is added to that entity's
        ' RootCauseLevel2 collection.
        Dim newLevel2 As New RootCauseLevel2()
        newLevel2.RootCaL2Id = rootCaL2Id
        newLevel2.RootCaL2Abbrv = rootCaL2Abbrv
        newLevel2.RootCaL2Name = rootCaL2Name
        ' The Byte parameter limits the value to 0 through 255; for example, CByte(256) overflows
        ' in the caller.
        newLevel2.RootCaL2Value = rootCaL2Value
        Return newLevel2
    End Function

    '''<summary>
    ''' There are no comments for Property RootCaL2Id in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL2Id() As Integer
        Get
            Return _RootCaL2Id
        End Get
        Set(value As Integer)
            ' As on the other key setters, an unchanged key skips the whole notification sequence.
            If _RootCaL2Id <> value Then
                OnRootCaL2IdChanging(value)
                ReportPropertyChanging("RootCaL2Id")
                _RootCaL2Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCaL2Id")
                OnRootCaL2IdChanged()
            End If
        End Set
    End Property
    Private _RootCaL2Id As Integer
    Partial Private Sub OnRootCaL2IdChanging(value As Integer)
    End Sub
    Partial Private Sub OnRootCaL2IdChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL2Abbrv in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL2Abbrv() As String
        Get
            Return _RootCaL2Abbrv
        End Get
        Set(value As String)
            OnRootCaL2AbbrvChanging(value)
            ReportPropertyChanging("RootCaL2Abbrv")
            ' False makes the abbreviation required, in line with IsNullable:=False on its
            ' attribute.
            _RootCaL2Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RootCaL2Abbrv")
            OnRootCaL2AbbrvChanged()
        End Set
    End Property
    Private _RootCaL2Abbrv As String
    Partial Private Sub OnRootCaL2AbbrvChanging(value As String)
    End Sub
    Partial Private Sub OnRootCaL2AbbrvChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL2Name in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL2Name() As String
        Get
            Return _RootCaL2Name
        End Get
        Set(value As String)
            OnRootCaL2NameChanging(value)
            ReportPropertyChanging("RootCaL2Name")
            ' The name is required in the same way as the abbreviation.
            _RootCaL2Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RootCaL2Name")
            OnRootCaL2NameChanged()
        End Set
    End Property
    Private _RootCaL2Name As String
    Partial Private Sub OnRootCaL2NameChanging(value As String)
    End Sub
    Partial Private Sub OnRootCaL2NameChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL2Value in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL2Value() As Byte
        Get
            Return _RootCaL2Value
        End Get
        Set(value As Byte)
            OnRootCaL2ValueChanging(value)
            ReportPropertyChanging("RootCaL2Value")
            ' The value is stored as given, with no check against the other Level2 entries.
            _RootCaL2Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCaL2Value")
            OnRootCaL2ValueChanged()
        End Set
    End Property
    Private _RootCaL2Value As Byte
    Partial Private Sub OnRootCaL2ValueChanging(value As Byte)
    End Sub
    Partial Private Sub OnRootCaL2ValueChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL2Active in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCaL2Active() As Nullable(Of Boolean)
        Get
            Return _RootCaL2Active
        End Get
        Set(value As Nullable(Of Boolean))
            OnRootCaL2ActiveChanging(value)
            ReportPropertyChanging("RootCaL2Active")
            ' The flag is optional and can be True, False or Nothing; readers have to handle the
            ' Nothing case.
            _RootCaL2Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCaL2Active")
            OnRootCaL2ActiveChanged()
        End Set
    End Property
    Private _RootCaL2Active As Nullable(Of Boolean)
    Partial Private Sub OnRootCaL2ActiveChanging(value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnRootCaL2ActiveChanged()
    End Sub

    '''<summary>
    ''' There are no comments for RootCauseLevel1 in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel1")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCauseLevel1() As RootCauseLevel1
        Get
            ' Returns the linked RootCauseLevel1 through the reference's Value. It is Nothing when
            ' unlinked or not yet loaded, so callers should check it before reading its
            ' properties.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel1)("SE0085VMSModel.FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel1").Value
        End Get
        Set(value As RootCauseLevel1)
            ' Assigning another Level1 moves this entry under that parent, and its old parent's
            ' RootCauseLevel2 collection no longer holds it; Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel1)("SE0085VMSModel.FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel1").Value = value
        End Set
    End Property

    '''<summary>
    ''' There are no comments for RootCauseLevel1 in the schema.
    '''</summary>
    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property RootCauseLevel1Reference() As EntityReference(Of RootCauseLevel1)
        Get
            ' Returns the EntityReference itself, which supports loading or inspecting the parent
            ' link; RootCauseLevel1 returns only its Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel1)("SE0085VMSModel.FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel1")
        End Get
        Set(value As EntityReference(Of RootCauseLevel1))
            ' A Nothing reference is ignored rather than clearing the parent link.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCauseLevel1)("SE0085VMSModel.FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel1", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' There are no comments for RootCauseLevel3 in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel3")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCauseLevel3() As EntityCollection(Of RootCauseLevel3)
        Get
            ' Holds the children under FK_RootCauseLevel3_RootCauseLevel2, found by the
            ' relationship and role names, which must match the model's strings exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseLevel3)("SE0085VMSModel.FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel3")
        End Get
        Set(value As EntityCollection(Of RootCauseLevel3))
            ' Only a supplied collection is attached; Nothing leaves the current one unchanged.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseLevel3)("SE0085VMSModel.FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel3", value)
            End If
        End Set
    End Property

End Class
