' Maps the RootCauseLevel4 entity onto an Entity Framework EntityObject, one level below
' RootCauseLevel3 and one above RootCauseLevel5 in a chain of linked entity types. Its scalar
' properties carry a key, an abbreviation, a name, a byte value and a nullable active flag. Every
' setter brackets the field write with ReportPropertyChanging and ReportPropertyChanged so a
' context can track edits. The parent link is exposed twice, as the entity and as its
' EntityReference, and the children as an EntityCollection, all resolved on demand from the
' RelationshipManager under the association names FK_RootCauseLevel4_RootCauseLevel3 and
' FK_RootCauseLevel5_RootCauseLevel4.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel4")> _
<Serializable()> _
 <DataContract(IsReference:=True)> _
Public Class RootCauseLevel4
    Inherits EntityObject
    ''' <summary>
    ''' Creates only the object. It is not added to any context, so it takes no part in saving until
    ''' it is attached or added.
    ''' </summary>
    Public Shared Function CreateRootCauseLevel4(ByVal rootCaL4Id As Integer, ByVal rootCaL4Abbrv As String, ByVal rootCaL4Name As String, ByVal rootCaL4Value As Byte) As RootCauseLevel4
        Dim newRootCauseLevel4 As New RootCauseLevel4()
        newRootCauseLevel4.RootCaL4Id = rootCaL4Id
        newRootCauseLevel4.RootCaL4Abbrv = rootCaL4Abbrv
        newRootCauseLevel4.RootCaL4Name = rootCaL4Name
        newRootCauseLevel4.RootCaL4Value = rootCaL4Value
        Return newRootCauseLevel4
    End Function
    ''' <summary>
    ''' EntityKeyProperty marks this as the identity the context uses to match the object to its row
    ''' and to other entities' references.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL4Id() As Integer
        Get
            Return Me._RootCaL4Id
        End Get
        Set(ByVal value As Integer)
            If Me._RootCaL4Id <> value Then
                Me.ReportPropertyChanging("RootCaL4Id")
                Me._RootCaL4Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RootCaL4Id")
            End If
        End Set
    End Property
    Private _RootCaL4Id As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL4Abbrv() As String
        Get
            Return Me._RootCaL4Abbrv
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL4Abbrv")
            Me._RootCaL4Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL4Abbrv")
        End Set
    End Property
    Private _RootCaL4Abbrv As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL4Name() As String
        Get
            Return Me._RootCaL4Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL4Name")
            Me._RootCaL4Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL4Name")
        End Set
    End Property
    Private _RootCaL4Name As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL4Value() As Byte
        Get
            Return Me._RootCaL4Value
        End Get
        Set(ByVal value As Byte)
            Me.ReportPropertyChanging("RootCaL4Value")
            ' The Byte type limits the stored value to 0 through 255, so larger numbers cannot
            ' reach this field.
            Me._RootCaL4Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL4Value")
        End Set
    End Property
    Private _RootCaL4Value As Byte
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RootCaL4Active() As Nullable(Of Boolean)
        Get
            Return Me._RootCaL4Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("RootCaL4Active")
            ' Nothing is allowed because the column is nullable, so readers must handle a third
            ' state besides True and False.
            Me._RootCaL4Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL4Active")
        End Set
    End Property
    Private _RootCaL4Active As Nullable(Of Boolean)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the parent object out of XML and SOAP output, since that link
    ''' runs both ways. The relationship still travels through RootCauseLevel3Reference, which lacks
    ''' these attributes.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel3")> _
    <DataMember()> _
    Public Property RootCauseLevel3() As RootCauseLevel3
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel3)("SE0085VMSModel.FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel3").Value, RootCauseLevel3)
        End Get
        Set(ByVal value As RootCauseLevel3)
            ' Setting a parent replaces any earlier one, and the relationship manager adds this
            ' entity to the new parent's RootCauseLevel4 collection. Setting Nothing removes the
            ' link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel3)("SE0085VMSModel.FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel3").Value = value
        End Set
    End Property

    <DataMember()> _
     <Browsable(False)> _
     Public Property RootCauseLevel3Reference() As EntityReference(Of RootCauseLevel3)
        Get
            ' Returns the reference object rather than the parent, so callers can read its
            ' EntityKey or call Load without touching the parent's properties.
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel3)("SE0085VMSModel.FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel3"), EntityReference(Of RootCauseLevel3))
        End Get
        Set(ByVal value As EntityReference(Of RootCauseLevel3))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCauseLevel3)("SE0085VMSModel.FK_RootCauseLevel4_RootCauseLevel3", "RootCauseLevel3", value)
            End If
        End Set
    End Property

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel5")> _
    Public Property RootCauseLevel5() As EntityCollection(Of RootCauseLevel5)
        Get
            ' The association name and the RootCauseLevel5 role must match the attribute above. A
            ' mismatch only shows up at run time, when this lookup fails.
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseLevel5)("SE0085VMSModel.FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel5"), EntityCollection(Of RootCauseLevel5))
        End Get

        Set(value As EntityCollection(Of RootCauseLevel5))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseLevel5)("SE0085VMSModel.FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel5", value)
            End If
        End Set
    End Property

End Class
