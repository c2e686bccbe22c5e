' Maps one row of the level-four department table to an Entity Framework entity with an integer
' key, required abbreviation and name strings, a byte, an optional active flag, a single
' DepartmentLevel3 parent and a collection of DepartmentLevel5 children. Scalar edits flow through
' setters that report the change before and after storing, which is how the object context learns
' what to write on save. Links are not stored in fields: each navigation property looks up its end
' of a named relationship in the RelationshipManager, so setting the parent here and adding to the
' parent's collection describe the same link. CreateDepartmentLevel4 builds a detached object with
' its required values set.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="DepartmentLevel4"), Serializable(),  _
 DataContractAttribute(IsReference:=True)>  _
Public Class DepartmentLevel4
    Inherits EntityObject
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL4Id() As Integer
        Get
            Return _DeptL4Id
        End Get
        Set
            ' Skipping equal values keeps a repeated assignment of the key, for example 0 on a
            ' fresh object, from being reported as a key change, which the tracker refuses on
            ' tracked entities.
            If (_DeptL4Id <> value) Then
                ReportPropertyChanging("DeptL4Id")
                _DeptL4Id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DeptL4Id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Default 0 until assigned; the factory's first assignment only reports when the id passed is
    ''' not 0.
    ''' </summary>
    Private _DeptL4Id As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL4Abbrv() As String
        Get
            Return _DeptL4Abbrv
        End Get
        Set
            ' Reported on every assignment, equal or not, so rewriting the same name still raises
            ' both notifications.
            ReportPropertyChanging("DeptL4Abbrv")
            ' SetValidValue with False rejects Nothing by throwing, enforcing the non-nullable
            ' column before the field is changed.
            _DeptL4Abbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL4Abbrv")
        End Set
    End Property
    Private _DeptL4Abbrv As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL4Name() As String
        Get
            Return _DeptL4Name
        End Get
        Set
            ReportPropertyChanging("DeptL4Name")
            _DeptL4Name = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("DeptL4Name")
        End Set
    End Property
    Private _DeptL4Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DeptL4Value() As Byte
        Get
            Return _DeptL4Value
        End Get
        Set
            ReportPropertyChanging("DeptL4Value")
            ' Byte range is 0 to 255; SetValidValue returns the value unchanged for this type.
            _DeptL4Value = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL4Value")
        End Set
    End Property
    Private _DeptL4Value As Byte

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DeptL4Active() As Nullable(Of Boolean)
        Get
            Return _DeptL4Active
        End Get
        Set
            ReportPropertyChanging("DeptL4Active")
            ' Accepts Nothing, stored as a Nullable with no value; the factory never sets this, so
            ' new objects start without a flag.
            _DeptL4Active = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DeptL4Active")
        End Set
    End Property
    Private _DeptL4Active As Nullable(Of Boolean)

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel3"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel3() As DepartmentLevel3
        Get
            ' Reads Value from the EntityReference; Nothing means no linked parent, or one not yet
            ' loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel3)("SECTModel.FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel3").Value
        End Get
        Set
            ' The RelationshipManager applies this to both ends of
            ' FK_DepartmentLevel4_DepartmentLevel3; the role name "DepartmentLevel3" must match
            ' the model's role or the lookup fails at run time.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel3)("SECTModel.FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel3").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DepartmentLevel3Reference() As EntityReference(Of DepartmentLevel3)
        Get
            ' Returns the reference object rather than the parent, so callers can call Load or set
            ' EntityKey to link by key alone.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of DepartmentLevel3)("SECTModel.FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel3")
        End Get
        Set
            ' A Nothing reference is ignored; otherwise InitializeRelatedReference adopts the
            ' given reference, which is how a deserialized reference is restored.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of DepartmentLevel3)("SECTModel.FK_DepartmentLevel4_DepartmentLevel3", "DepartmentLevel3", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel5"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property DepartmentLevel5() As EntityCollection(Of DepartmentLevel5)
        Get
            ' Collection end of FK_DepartmentLevel5_DepartmentLevel4; ignored by the XML and SOAP
            ' serializers because each child points back here.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DepartmentLevel5)("SECTModel.FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel5")
        End Get
        Set
            ' Only a non-null collection is adopted through InitializeRelatedCollection; Nothing
            ' is silently dropped.
            If (Not value Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DepartmentLevel5)("SECTModel.FK_DepartmentLevel5_DepartmentLevel4", "DepartmentLevel5", value)
            End If
        End Set
    End Property

#End Region
#Region "Factory Method"

    '''<summary>
    ''' Create a new DepartmentLevel4 object.
    '''</summary>
    '''<param name="deptL4Id">Initial value of DeptL4Id.</param>
    '''<param name="deptL4Abbrv">Initial value of DeptL4Abbrv.</param>
    '''<param name="deptL4Name">Initial value of DeptL4Name.</param>
    '''<param name="deptL4Value">Initial value of DeptL4Value.</param>
    Public Shared Function CreateDepartmentLevel4(ByVal deptL4Id As Integer, ByVal deptL4Abbrv As String, ByVal deptL4Name As String, ByVal deptL4Value As Byte) As DepartmentLevel4
        ' Each assignment uses the checked setters, so Nothing for the abbreviation or name throws
        ' an exception from SetValidValue.
        Dim DepartmentLevel4 As New DepartmentLevel4()
        DepartmentLevel4.DeptL4Id = deptL4Id
        DepartmentLevel4.DeptL4Abbrv = deptL4Abbrv
        DepartmentLevel4.DeptL4Name = deptL4Name
        DepartmentLevel4.DeptL4Value = deptL4Value
        ' The returned object is new and detached; DeptL4Active is left Nothing.
        Return DepartmentLevel4
    End Function

#End Region

End Class
