' Holds the first of three linked levels of root-cause entries as an Entity Framework entity. Its
' data are a key, an AssemLineId, a required abbreviation and name, a one-byte Value and an
' optional Active flag, plus the collection of RootCauseLevel2 entries under it. Each scalar
' setter reports the change to the tracker around the field write, and the key setter does so only
' for a new value. RootCauseLevel2 points back here through the same
' FK_RootCauseLevel2_RootCauseLevel1 relationship.
Option Strict On
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel1")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class RootCauseLevel1
    Inherits EntityObject
    '''<summary>
    ''' Create a new RootCauseLevel1 object.
    '''</summary>
    '''<param name="rootCaL1Id">Initial value of the RootCaL1Id property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="rootCaL1Abbrv">Initial value of the RootCaL1Abbrv property.</param>
    '''<param name="rootCaL1Name">Initial value of the RootCaL1Name property.</param>
    '''<param name="rootCaL1Value">Initial value of the RootCaL1Value property.</param>
    Public Shared Function CreateRootCauseLevel1(rootCaL1Id As Integer, assemLineId As Integer, rootCaL1Abbrv As String, rootCaL1Name As String, rootCaL1Value As Byte) As RootCauseLevel1
        ' The factory sets every property the model marks non-nullable. RootCaL1Active stays
        ' Nothing, and there are no Level2 children until they are added.
        Dim newLevel1 As New RootCauseLevel1()
        newLevel1.RootCaL1Id = rootCaL1Id
        newLevel1.AssemLineId = assemLineId
        ' The abbreviation and name setters tell SetValidValue that Nothing is not allowed, so
        ' both arguments should be real strings.
        newLevel1.RootCaL1Abbrv = rootCaL1Abbrv
        newLevel1.RootCaL1Name = rootCaL1Name
        ' RootCaL1Value is a Byte, so only 0 through 255 fit. Under Option Strict an Integer
        ' argument needs an explicit conversion, and CByte(300) throws OverflowException before
        ' the factory runs.
        newLevel1.RootCaL1Value = rootCaL1Value
        Return newLevel1
    End Function

    '''<summary>
    ''' There are no comments for Property RootCaL1Id in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL1Id() As Integer
        Get
            Return _RootCaL1Id
        End Get
        Set(value As Integer)
            ' Reassigning the current key is a no-op, so a fresh object created with key 0 raises
            ' no key notifications.
            If _RootCaL1Id <> value Then
                OnRootCaL1IdChanging(value)
                ReportPropertyChanging("RootCaL1Id")
                _RootCaL1Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RootCaL1Id")
                OnRootCaL1IdChanged()
            End If
        End Set
    End Property
    Private _RootCaL1Id As Integer
    Partial Private Sub OnRootCaL1IdChanging(value As Integer)
    End Sub
    Partial Private Sub OnRootCaL1IdChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property AssemLineId in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property AssemLineId() As Integer
        Get
            Return _AssemLineId
        End Get
        Set(value As Integer)
            OnAssemLineIdChanging(value)
            ReportPropertyChanging("AssemLineId")
            ' AssemLineId is a plain integer in this class; no navigation property here ties it to
            ' another entity.
            _AssemLineId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssemLineId")
            OnAssemLineIdChanged()
        End Set
    End Property
    Private _AssemLineId As Integer
    Partial Private Sub OnAssemLineIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnAssemLineIdChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL1Abbrv in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL1Abbrv() As String
        Get
            Return _RootCaL1Abbrv
        End Get
        Set(value As String)
            OnRootCaL1AbbrvChanging(value)
            ReportPropertyChanging("RootCaL1Abbrv")
            ' False declares the abbreviation required, matching IsNullable:=False on its
            ' attribute, so SetValidValue does not accept Nothing here.
            _RootCaL1Abbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RootCaL1Abbrv")
            OnRootCaL1AbbrvChanged()
        End Set
    End Property
    Private _RootCaL1Abbrv As String
    Partial Private Sub OnRootCaL1AbbrvChanging(value As String)
    End Sub
    Partial Private Sub OnRootCaL1AbbrvChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL1Name in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL1Name() As String
        Get
            Return _RootCaL1Name
        End Get
        Set(value As String)
            OnRootCaL1NameChanging(value)
            ReportPropertyChanging("RootCaL1Name")
            ' The name is required in the same way as the abbreviation.
            _RootCaL1Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("RootCaL1Name")
            OnRootCaL1NameChanged()
        End Set
    End Property
    Private _RootCaL1Name As String
    Partial Private Sub OnRootCaL1NameChanging(value As String)
    End Sub
    Partial Private Sub OnRootCaL1NameChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL1Value in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RootCaL1Value() As Byte
        Get
            Return _RootCaL1Value
        End Get
        Set(value As Byte)
            OnRootCaL1ValueChanging(value)
            ReportPropertyChanging("RootCaL1Value")
            ' The byte is stored unchanged; nothing checks its order or uniqueness among the other
            ' Level1 entries.
            _RootCaL1Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCaL1Value")
            OnRootCaL1ValueChanged()
        End Set
    End Property
    Private _RootCaL1Value As Byte
    Partial Private Sub OnRootCaL1ValueChanging(value As Byte)
    End Sub
    Partial Private Sub OnRootCaL1ValueChanged()
    End Sub

    '''<summary>
    ''' There are no comments for Property RootCaL1Active in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RootCaL1Active() As Nullable(Of Boolean)
        Get
            Return _RootCaL1Active
        End Get
        Set(value As Nullable(Of Boolean))
            OnRootCaL1ActiveChanging(value)
            ReportPropertyChanging("RootCaL1Active")
            ' The flag has three states, True, False or Nothing when unset, so code that reads it
            ' has to handle Nothing rather than treat it as False.
            _RootCaL1Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RootCaL1Active")
            OnRootCaL1ActiveChanged()
        End Set
    End Property
    Private _RootCaL1Active As Nullable(Of Boolean)
    Partial Private Sub OnRootCaL1ActiveChanging(value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnRootCaL1ActiveChanged()
    End Sub

    '''<summary>
    ''' There are no comments for RootCauseLevel2 in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel2")>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    Public Property RootCauseLevel2() As EntityCollection(Of RootCauseLevel2)
        Get
            ' Holds the Level2 children linked under FK_RootCauseLevel2_RootCauseLevel1. Each
            ' child's RootCauseLevel1 reference uses this same relationship, so the relationship
            ' manager keeps both ends in step.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseLevel2)("SE0085VMSModel.FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel2")
        End Get
        Set(value As EntityCollection(Of RootCauseLevel2))
            ' Assigning Nothing is ignored and leaves the existing children collection as it is.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseLevel2)("SE0085VMSModel.FK_RootCauseLevel2_RootCauseLevel1", "RootCauseLevel2", value)
            End If
        End Set
    End Property

End Class
