' Maps the RootCauseLevel5 entity onto an Entity Framework EntityObject, with RootCauseLevel4 as
' its parent and RootCauseLevel6 as its children. The factory sets the four required scalars, and
' the nullable active flag is set afterwards. Every setter reports the change to the base class
' before and after storing the value, which lets an attached context detect edits. The navigation
' properties hold no state of their own: each call asks the RelationshipManager for the named
' association end, so the parent entity and its EntityReference read the same tracked link.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel5")> _
<Serializable()> _
 <DataContract(IsReference:=True)> _
Public Class RootCauseLevel5
    Inherits EntityObject
    ''' <summary>
    ''' Values are checked in setter order. A Nothing name argument therefore throws only after the
    ''' key and abbreviation have been stored on the discarded object, and a Nothing abbreviation
    ''' throws before the name is reached.
    ''' </summary>
    Public Shared Function CreateRootCauseLevel5(ByVal rootCaL5Id As Integer, ByVal rootCaL5Abbrv As String, ByVal rootCaL5Name As String, ByVal rootCaL5Value As Byte) As RootCauseLevel5
        Dim newRootCauseLevel5 As New RootCauseLevel5()
        newRootCauseLevel5.RootCaL5Id = rootCaL5Id
        newRootCauseLevel5.RootCaL5Abbrv = rootCaL5Abbrv
        newRootCauseLevel5.RootCaL5Name = rootCaL5Name
        newRootCauseLevel5.RootCaL5Value = rootCaL5Value
        Return newRootCauseLevel5
    End Function
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL5Id() As Integer
        Get
            Return Me._RootCaL5Id
        End Get
        Set(ByVal value As Integer)
            ' The equality check turns a same-value write into a no-op. Assigning an attached
            ' entity's current key is therefore harmless, while a real key change is refused by
            ' the context.
            If Me._RootCaL5Id <> value Then
                Me.ReportPropertyChanging("RootCaL5Id")
                Me._RootCaL5Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RootCaL5Id")
            End If
        End Set
    End Property
    Private _RootCaL5Id As Integer
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL5Abbrv() As String
        Get
            Return Me._RootCaL5Abbrv
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL5Abbrv")
            ' SetValidValue with False throws a ConstraintException for Nothing, so after any
            ' setter call this property does not hold Nothing.
            Me._RootCaL5Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL5Abbrv")
        End Set
    End Property
    Private _RootCaL5Abbrv As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL5Name() As String
        Get
            Return Me._RootCaL5Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL5Name")
            Me._RootCaL5Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL5Name")
        End Set
    End Property
    Private _RootCaL5Name As String
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL5Value() As Byte
        Get
            Return Me._RootCaL5Value
        End Get
        Set(ByVal value As Byte)
            ' The tracker captures the original byte at the Changing call, before the field
            ' changes.
            Me.ReportPropertyChanging("RootCaL5Value")
            Me._RootCaL5Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL5Value")
        End Set
    End Property
    Private _RootCaL5Value As Byte
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RootCaL5Active() As Nullable(Of Boolean)
        Get
            Return Me._RootCaL5Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("RootCaL5Active")
            Me._RootCaL5Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL5Active")
        End Set
    End Property
    Private _RootCaL5Active As Nullable(Of Boolean)

    <XmlIgnore()> _
    <SoapIgnore()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel4")> _
    <DataMember()> _
    Public Property RootCauseLevel4() As RootCauseLevel4
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel4)("SE0085VMSModel.FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel4").Value, RootCauseLevel4)
        End Get
        Set(ByVal value As RootCauseLevel4)
            ' Writes through the same EntityReference that RootCauseLevel4Reference returns, so
            ' setting either property changes the same link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel4)("SE0085VMSModel.FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel4").Value = value
        End Set
    End Property

    <DataMember()> _
     <Browsable(False)> _
     Public Property RootCauseLevel4Reference() As EntityReference(Of RootCauseLevel4)
        Get
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel4)("SE0085VMSModel.FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel4"), EntityReference(Of RootCauseLevel4))
        End Get
        Set(ByVal value As EntityReference(Of RootCauseLevel4))
            ' Nothing is skipped, so assigning Nothing leaves the current reference in place. To
            ' clear the parent, set RootCauseLevel4 to Nothing instead.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCauseLevel4)("SE0085VMSModel.FK_RootCauseLevel5_RootCauseLevel4", "RootCauseLevel4", value)
            End If
        End Set
    End Property

    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel6")> _
    Public Property RootCauseLevel6() As EntityCollection(Of RootCauseLevel6)
        Get
            ' The RelationshipManager creates this collection on first use and returns the same
            ' one afterwards, so callers need no null check.
            Return CType(CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RootCauseLevel6)("SE0085VMSModel.FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel6"), EntityCollection(Of RootCauseLevel6))
        End Get

        Set(value As EntityCollection(Of RootCauseLevel6))
            ' Lets a serializer supply a rebuilt collection. Nothing is ignored, and a supplied
            ' collection becomes this entity's child end of FK_RootCauseLevel6_RootCauseLevel5.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RootCauseLevel6)("SE0085VMSModel.FK_RootCauseLevel6_RootCauseLevel5", "RootCauseLevel6", value)
            End If
        End Set
    End Property

End Class
