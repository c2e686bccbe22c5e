' Maps the RootCauseLevel7 entity onto an Entity Framework EntityObject as the last type in the
' chain: it has a parent link to RootCauseLevel6 but no child collection. Its scalar properties
' match the other levels: a key guarded against no-op writes, two required strings, a byte value
' and a nullable active flag, each written between ReportPropertyChanging and
' ReportPropertyChanged. The parent is reached through the RelationshipManager, both as an entity
' and as an EntityReference, under FK_RootCauseLevel7_RootCauseLevel6. DirectCast is used on those
' results, which requires the exact type rather than converting.
Imports System
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityType(NamespaceName:="SE0085VMSModel", Name:="RootCauseLevel7")> _
<Serializable()> _
<DataContract(IsReference:=True)> _
Public Class RootCauseLevel7
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new RootCauseLevel7 object.
    ''' </summary>
    ''' <param name="rootCaL7Id">Initial value of the RootCaL7Id property.</param>
    ''' <param name="rootCaL7Abbrv">Initial value of the RootCaL7Abbrv property.</param>
    ''' <param name="rootCaL7Name">Initial value of the RootCaL7Name property.</param>
    ''' <param name="rootCaL7Value">Initial value of the RootCaL7Value property.</param>
    Public Shared Function CreateRootCauseLevel7(ByVal rootCaL7Id As Integer, ByVal rootCaL7Abbrv As String, ByVal rootCaL7Name As String, ByVal rootCaL7Value As Byte) As RootCauseLevel7
        ' Each assignment goes through a setter, so Nothing for either string throws a
        ' ConstraintException. RootCaL7Active is left as Nothing.
        Dim newRootCauseLevel7 As New RootCauseLevel7()
        newRootCauseLevel7.RootCaL7Id = rootCaL7Id
        newRootCauseLevel7.RootCaL7Abbrv = rootCaL7Abbrv
        newRootCauseLevel7.RootCaL7Name = rootCaL7Name
        newRootCauseLevel7.RootCaL7Value = rootCaL7Value
        Return newRootCauseLevel7
    End Function

#End Region
#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL7Id() As Integer
        Get
            Return Me._RootCaL7Id
        End Get
        Set(ByVal value As Integer)
            ' Compares first, so setting the key to the value it already holds, such as 0 on a new
            ' object, reports no change.
            If Me._RootCaL7Id <> value Then
                Me.ReportPropertyChanging("RootCaL7Id")
                Me._RootCaL7Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RootCaL7Id")
            End If
        End Set
    End Property
    Private _RootCaL7Id As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL7Abbrv() As String
        Get
            Return Me._RootCaL7Abbrv
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL7Abbrv")
            ' The False argument forbids Nothing for this non-nullable column.
            Me._RootCaL7Abbrv = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL7Abbrv")
        End Set
    End Property
    Private _RootCaL7Abbrv As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL7Name() As String
        Get
            Return Me._RootCaL7Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RootCaL7Name")
            Me._RootCaL7Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("RootCaL7Name")
        End Set
    End Property
    Private _RootCaL7Name As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property RootCaL7Value() As Byte
        Get
            Return Me._RootCaL7Value
        End Get
        Set(ByVal value As Byte)
            ' The change tracker records the original byte at this call, before the field is
            ' overwritten.
            Me.ReportPropertyChanging("RootCaL7Value")
            Me._RootCaL7Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL7Value")
        End Set
    End Property
    Private _RootCaL7Value As Byte

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property RootCaL7Active() As Nullable(Of Boolean)
        Get
            Return Me._RootCaL7Active
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("RootCaL7Active")
            ' Nothing is a valid value here, matching IsNullable:=True on the attribute.
            Me._RootCaL7Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RootCaL7Active")
        End Set
    End Property
    Private _RootCaL7Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XML and SOAP serialization skip this object because the link to the parent's RootCauseLevel7
    ''' collection runs both ways. RootCauseLevel6Reference still carries the parent's key.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("SE0085VMSModel", "FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel6")> _
    Public Property RootCauseLevel6() As RootCauseLevel6
        Get
            ' Value is Nothing when no parent is linked or when it has not been loaded.
            Return DirectCast(DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel6)("SE0085VMSModel.FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel6").Value, RootCauseLevel6)
        End Get
        Set(ByVal value As RootCauseLevel6)
            ' Assigning a parent also places this entity in that parent's RootCauseLevel7
            ' collection. Assigning Nothing removes it from the old parent's collection.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel6)("SE0085VMSModel.FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel6").Value = value
        End Set
    End Property

    <ComponentModel.Browsable(False)> _
    <DataMember()> _
    Public Property RootCauseLevel6Reference() As EntityReference(Of RootCauseLevel6)
        Get
            Return DirectCast(DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCauseLevel6)("SE0085VMSModel.FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel6"), EntityReference(Of RootCauseLevel6))
        End Get
        Set(ByVal value As EntityReference(Of RootCauseLevel6))
            ' Nothing is skipped, so this setter cannot clear the link. Any other reference is
            ' bound as this entity's end of the association, as happens during deserialization.
            If Not (value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCauseLevel6)("SE0085VMSModel.FK_RootCauseLevel7_RootCauseLevel6", "RootCauseLevel6", value)
            End If
        End Set
    End Property

#End Region
End Class
