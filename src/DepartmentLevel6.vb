' Models one row of the level-six department table as an Entity Framework entity, with a
' DepartmentLevel5 parent and a collection of DepartmentLevel7 children. Setting any column runs a
' notify, store, notify sequence, so the object context can mark the property modified and
' listeners can update. Neither navigation property caches anything; every get or set goes back to
' the RelationshipManager with the same relationship and role strings, which must match the model.
' CreateDepartmentLevel6 is the shortcut for a new detached row with all non-nullable columns
' assigned.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel6"), Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class DepartmentLevel6
    Inherits EntityObject
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL6Id() As Integer
        Get
            Return _DeptL6Id
        End Get
        Set
            ' Because the key is only written when it differs, setting it to its present value
            ' never produces a key-change report, which the tracker refuses on tracked entities.
            If (_DeptL6Id <> value) Then
                ReportPropertyChanging("DeptL6Id")
                _DeptL6Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeptL6Id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Zero until set, so an id of 0 passed to the factory leaves the field as it was with no
    ''' events.
    ''' </summary>
    Private _DeptL6Id As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL6Abbrv() As String
        Get
            Return _DeptL6Abbrv
        End Get
        Set
            ' Notification fires even when the same text is assigned again.
            ReportPropertyChanging("DeptL6Abbrv")
            ' Nothing raises an exception from SetValidValue because the nullable flag is False.
            _DeptL6Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL6Abbrv")
        End Set
    End Property
    Private _DeptL6Abbrv As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL6Name() As String
        Get
            Return _DeptL6Name
        End Get
        Set
            ReportPropertyChanging("DeptL6Name")
            _DeptL6Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL6Name")
        End Set
    End Property
    Private _DeptL6Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL6Value() As Byte
        Get
            Return _DeptL6Value
        End Get
        Set
            ReportPropertyChanging("DeptL6Value")
            ' The Byte type limits this column to 0 to 255, and no further check is made.
            _DeptL6Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL6Value")
        End Set
    End Property
    Private _DeptL6Value As Byte

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL6Active() As Nullable(Of Boolean)
        Get
            Return _DeptL6Active
        End Get
        Set
            ReportPropertyChanging("DeptL6Active")
            ' Optional column: Nothing is stored as a Nullable without a value.
            _DeptL6Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL6Active")
        End Set
    End Property
    Private _DeptL6Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel5"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel5() As DepartmentLevel5
        Get
            ' Nothing is returned when the reference has no parent or the parent was not loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel5)("SECTModel.FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel5").Value
        End Get
        Set
            ' The RelationshipManager keeps the parent's child collection in line with this
            ' assignment; Nothing breaks the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel5)("SECTModel.FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel5").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DepartmentLevel5Reference() As EntityReference(Of DepartmentLevel5)
        Get
            ' The reference wrapper itself, for loading the parent on demand or setting it by
            ' EntityKey.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel5)("SECTModel.FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel5")
        End Get
        Set
            ' A non-null reference replaces the managed one through InitializeRelatedReference;
            ' Nothing does nothing.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DepartmentLevel5)("SECTModel.FK_DepartmentLevel6_DepartmentLevel5", "DepartmentLevel5", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel7"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel7() As EntityCollection(Of DepartmentLevel7)
        Get
            ' The DepartmentLevel7 rows under this one, skipped by XML and SOAP serializers
            ' because children refer back.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel7)("SECTModel.FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel7")
        End Get
        Set
            ' Collections are only adopted when not Nothing, so assigning Nothing cannot empty the
            ' relationship.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel7)("SECTModel.FK_DepartmentLevel7_DepartmentLevel6", "DepartmentLevel7", value)
            End If
        End Set
    End Property

#End Region
#Region "Factory Method"

    '''<summary>
    ''' Create a new DepartmentLevel6 object.
    '''</summary>
    '''<param name="deptL6Id">Initial value of DeptL6Id.</param>
    '''<param name="deptL6Abbrv">Initial value of DeptL6Abbrv.</param>
    '''<param name="deptL6Name">Initial value of DeptL6Name.</param>
    '''<param name="deptL6Value">Initial value of DeptL6Value.</param>
    Public Shared Function CreateDepartmentLevel6(ByVal deptL6Id As Integer, ByVal deptL6Abbrv As String, ByVal deptL6Name As String, ByVal deptL6Value As Byte) As DepartmentLevel6
        ' Setter calls apply the same checks as ordinary edits; a Nothing name or abbreviation
        ' stops creation with an exception.
        Dim DepartmentLevel6 As New DepartmentLevel6()
        DepartmentLevel6.DeptL6Id = deptL6Id
        DepartmentLevel6.DeptL6Abbrv = deptL6Abbrv
        DepartmentLevel6.DeptL6Name = deptL6Name
        DepartmentLevel6.DeptL6Value = deptL6Value
        ' Returned detached, with DeptL6Active still Nothing.
        Return DepartmentLevel6
    End Function

#End Region

End Class
