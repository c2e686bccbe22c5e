' Maps the RootCauseLevel3 entity of the SE0085VMSModel model onto an Entity Framework
' EntityObject. It holds a key, an abbreviation, a name, a byte value and an optional active flag,
' and each setter reports the change to the base class around the field update. Links are not held
' in fields: the navigation properties ask the RelationshipManager, by association name, for one
' parent RootCauseLevel2 and a collection of RootCauseLevel4 children. The factory builds a
' detached instance with every non-nullable scalar set, and links are attached afterwards through
' the navigation properties.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference keeps object identity in data-contract serialization. The two-way parent and child
''' links are then written once and restored as shared objects instead of recursing without end.
''' </summary>
<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel3")> _
<Serializable()> _
 <DataContract(IsReference:=True)> _
Public Class RootCauseLevel3
    Inherits EntityObject
    ''' <summary>
    ''' Assigns through the public setters, so Nothing for rootCaL3Abbrv or rootCaL3Name throws a
    ''' ConstraintException. RootCaL3Active stays Nothing and no links are set.
    ''' </summary>
    Public Shared Function CreateRootCauseLevel3(ByVal rootCaL3Id As Integer, ByVal rootCaL3Abbrv As String, ByVal rootCaL3Name As String, ByVal rootCaL3Value As Byte) As RootCauseLevel3
        Dim newRootCauseLevel3 As New RootCauseLevel3()
        newRootCauseLevel3.RootCaL3Id = rootCaL3Id
        newRootCauseLevel3.RootCaL3Abbrv = rootCaL3Abbrv
        newRootCauseLevel3.RootCaL3Name = rootCaL3Name
        newRootCauseLevel3.RootCaL3Value = rootCaL3Value
        Return newRootCauseLevel3
    End Function
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL3Id() As Integer
        Get
            Return Me._RootCaL3Id
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter skips equal values. A fresh instance holds 0, so calling the
            ' factory with key 0 fires no notifications, and rewriting the key of a tracked entity
            ' with its own value does not raise the key-change error.
            If Me._RootCaL3Id <> value Then
                ' Changing must come before the write so the change tracker can keep the original
                ' value; Changed afterwards marks the property modified.
                Me.ReportPropertyChanging("RootCaL3Id")
                Me._RootCaL3Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RootCaL3Id")
            End If
        End Set
    End Property
    Private _RootCaL3Id As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL3Abbrv() As String
        Get
            Return Me._RootCaL3Abbrv
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL3Abbrv")
            ' False marks the column non-nullable, so Nothing is rejected here. Unlike the key, an
            ' unchanged string still reports a change.
            Me._RootCaL3Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL3Abbrv")
        End Set
    End Property
    Private _RootCaL3Abbrv As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL3Name() As String
        Get
            Return Me._RootCaL3Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL3Name")
            Me._RootCaL3Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL3Name")
        End Set
    End Property
    Private _RootCaL3Name As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL3Value() As Byte
        Get
            Return Me._RootCaL3Value
        End Get
        Set(ByVal value As Byte)
            Me.ReportPropertyChanging("RootCaL3Value")
            Me._RootCaL3Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL3Value")
        End Set
    End Property
    Private _RootCaL3Value As Byte
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RootCaL3Active() As Nullable(Of Boolean)
        Get
            Return Me._RootCaL3Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("RootCaL3Active")
            Me._RootCaL3Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL3Active")
        End Set
    End Property
    Private _RootCaL3Active As Nullable(Of Boolean)

    <XmlIgnore()> _
    <SoapIgnore()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel2")> _
    <DataMember()> _
    Public Property RootCauseLevel2() As RootCauseLevel2
        Get
            ' Value is Nothing when no parent is linked or when the parent has not been loaded
            ' into the context.
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel2)("SE0085VMSModel.FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel2").Value, RootCauseLevel2)
        End Get
        Set(ByVal value As RootCauseLevel2)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel2)("SE0085VMSModel.FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel2").Value = value
        End Set
    End Property

    <DataMember()> _
     <Browsable(False)> _
     Public Property RootCauseLevel2Reference() As EntityReference(Of RootCauseLevel2)
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel2)("SE0085VMSModel.FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel2"), EntityReference(Of RootCauseLevel2))
        End Get
        Set(ByVal value As EntityReference(Of RootCauseLevel2))
            ' Nothing is ignored rather than clearing the link. Any other reference becomes this
            ' entity's end of the association, as happens when a deserialized graph is rebuilt.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCauseLevel2)("SE0085VMSModel.FK_RootCauseLevel3_RootCauseLevel2", "RootCauseLevel2", value)
            End If
        End Set
    End Property

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel4")> _
    Public Property RootCauseLevel4() As EntityCollection(Of RootCauseLevel4)
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseLevel4)("SE0085VMSModel.FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel4"), EntityCollection(Of RootCauseLevel4))
        End Get

        Set(value As EntityCollection(Of RootCauseLevel4))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseLevel4)("SE0085VMSModel.FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel4", value)
            End If
        End Set
    End Property

End Class
