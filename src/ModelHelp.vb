' Defines entity classes for an Entity Framework object model, each derived from EntityObject so
' an ObjectContext can track, persist and serialize its rows. Every class follows the same path: a
' shared Create factory builds an instance and assigns the columns that cannot be null, and each
' property setter wraps StructuralObject.SetValidValue between ReportPropertyChanging and
' ReportPropertyChanged so the change tracker sees every write. Key properties only report when
' the value actually differs, while other properties report on every assignment. Navigation
' properties keep no field of their own; they ask the RelationshipManager for the related end by
' relationship and role name, so those strings must match the mapping metadata exactly.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity for a severity rating row; its key is SeverityId alone, and it links to many
''' ProductNonConformance entities through a one-to-many relationship exposed as a collection.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="SeverityRate")>
<DataContractAttribute(IsReference:=True)>
Public Class SeverityRate
    Inherits EntityObject

    ''' <summary>
    ''' The backing fields hold current values only; the properties are the sole route that raises
    ''' change notifications, so writing a field directly from inside the class would change data
    ''' without the context ever marking it modified.
    ''' </summary>
    Private _SeverityId As Integer
    Private _AssemLineId As Integer
    Private _SeverityAbbrv As String
    Private _SeverityName As String
    Private _SeverityValue As Byte
    Private _SeverityActive As Nullable(Of Boolean)

    ''' <summary>
    ''' Sets the five columns mapped as non-nullable and leaves SeverityActive as Nothing. Passing
    ''' Nothing for either string throws here, because those setters validate with nullability
    ''' turned off.
    ''' </summary>
    Public Shared Function CreateSeverityRate(severityId As Integer, assemLineId As Integer, severityAbbrv As String, severityName As String, severityValue As Byte) As SeverityRate
        Dim entity As SeverityRate = New SeverityRate()
        entity.SeverityId = severityId
        entity.AssemLineId = assemLineId
        entity.SeverityAbbrv = severityAbbrv
        entity.SeverityName = severityName
        entity.SeverityValue = severityValue
        Return entity
    End Function

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property SeverityId() As Integer
        Get
            Return _SeverityId
        End Get
        Set(value As Integer)
            ' The inequality test lets code reassign a key its current value without side effects.
            ' For example, with SeverityId already 4, assigning 4 does nothing, while assigning 5
            ' reaches ReportPropertyChanging, which Entity Framework rejects on an entity the
            ' context is tracking because key members cannot change once attached.
            If (_SeverityId <> value) Then
                ReportPropertyChanging("SeverityId")
                _SeverityId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("SeverityId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property AssemLineId() As Integer
        Get
            Return _AssemLineId
        End Get
        Set(value As Integer)
            ' Non-key setters report even when the new value equals the old one, so any assignment
            ' marks the property modified and it is included in the next save.
            ReportPropertyChanging("AssemLineId")
            _AssemLineId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssemLineId")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property SeverityAbbrv() As String
        Get
            Return _SeverityAbbrv
        End Get
        Set(value As String)
            ReportPropertyChanging("SeverityAbbrv")
            ' Passing False tells SetValidValue the column is not nullable, so assigning Nothing
            ' raises a ConstraintException, and the field keeps its previous value because the
            ' exception occurs before the assignment.
            _SeverityAbbrv = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("SeverityAbbrv")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property SeverityName() As String
        Get
            Return _SeverityName
        End Get
        Set(value As String)
            ReportPropertyChanging("SeverityName")
            _SeverityName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("SeverityName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SeverityValue() As Byte
        Get
            Return _SeverityValue
        End Get
        Set(value As Byte)
            ' A Byte holds only 0 to 255, so a computed severity value such as 300 cannot be
            ' stored; the conversion to Byte fails before this setter runs.
            ReportPropertyChanging("SeverityValue")
            _SeverityValue = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SeverityValue")
        End Set
    End Property

    ''' <summary>
    ''' Nullable Boolean gives three states: True, False, and Nothing, which is stored as a database
    ''' null. The factory does not set it, so new instances start as Nothing.
    ''' </summary>
    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property SeverityActive() As Nullable(Of Boolean)
        Get
            Return _SeverityActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("SeverityActive")
            _SeverityActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SeverityActive")
        End Set
    End Property

    ''' <summary>
    ''' The XML and SOAP ignore attributes keep the related collection out of those serializers,
    ''' while DataMember keeps it in data contract serialization, where IsReference on the class
    ''' lets cycles back to this entity serialize once instead of recursing.
    ''' </summary>
    <SoapIgnore()>
    <XmlIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_Severity", "ProductNonConformance")>
    Public Property ProductNonConformances() As EntityCollection(Of ProductNonConformance)
        Get
            ' Each call returns the collection the RelationshipManager holds for this relationship
            ' end rather than a field, so items added to it are tracked as new relationships when
            ' the entity is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_Severity", "ProductNonConformance")
        End Get
        Set(value As EntityCollection(Of ProductNonConformance))
            ' A Nothing assignment is ignored, leaving the current collection in place; a non-null
            ' collection is handed to InitializeRelatedCollection, which lets a deserializer
            ' attach the collection it rebuilt.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_Severity", "ProductNonConformance", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Read-only style entity over assigned associates; its key is composite, made of six members:
''' NonConfId, TaskAssocId, AssocId, AssocEmpId, AssocFirstName and AssocLastName, and two instances
''' are the same entity only when all six match.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="TaskAssocAssignedVw")>
<DataContractAttribute(IsReference:=True)>
Public Class TaskAssocAssignedVw
    Inherits EntityObject

    Private _NonConfId As Integer
    Private _TaskAssocId As Integer
    Private _AssocId As Integer
    Private _AssocEmpId As Integer
    Private _AssocLaborName As String
    Private _AssocFirstName As String
    Private _AssocLogin As String
    Private _AssocSESA As String
    Private _AssocLastName As String
    Private _AssocEmail As String
    Private _AssocQCInsp As Nullable(Of Boolean)
    Private _AssocActive As Nullable(Of Boolean)
    Private _AssocPhone As String
    Private _AssocExt As String

    ''' <summary>
    ''' Assigns exactly the six key members, which are also the only non-nullable ones, so every
    ''' other column starts as Nothing.
    ''' </summary>
    Public Shared Function CreateTaskAssocAssignedVw(nonConfId As Integer, taskAssocId As Integer, assocId As Integer, assocEmpId As Integer, assocFirstName As String, assocLastName As String) As TaskAssocAssignedVw
        Dim entity As TaskAssocAssignedVw = New TaskAssocAssignedVw()
        entity.NonConfId = nonConfId
        entity.TaskAssocId = taskAssocId
        entity.AssocId = assocId
        entity.AssocEmpId = assocEmpId
        entity.AssocFirstName = assocFirstName
        entity.AssocLastName = assocLastName
        Return entity
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NonConfId() As Integer
        Get
            Return _NonConfId
        End Get
        Set(value As Integer)
            ' Same guard as every key setter: an equal value is a no-op, and a different value on
            ' a tracked instance is refused by Entity Framework inside ReportPropertyChanging.
            If (_NonConfId <> value) Then
                ReportPropertyChanging("NonConfId")
                _NonConfId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("NonConfId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property TaskAssocId() As Integer
        Get
            Return _TaskAssocId
        End Get
        Set(value As Integer)
            If (_TaskAssocId <> value) Then
                ReportPropertyChanging("TaskAssocId")
                _TaskAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("TaskAssocId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(value As Integer)
            If (_AssocId <> value) Then
                ReportPropertyChanging("AssocId")
                _AssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property AssocEmpId() As Integer
        Get
            Return _AssocEmpId
        End Get
        Set(value As Integer)
            If (_AssocEmpId <> value) Then
                ReportPropertyChanging("AssocEmpId")
                _AssocEmpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocLaborName() As String
        Get
            Return _AssocLaborName
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocLaborName")
            ' Passing True marks the column nullable, so Nothing is stored as is instead of
            ' raising an exception.
            _AssocLaborName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLaborName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AssocFirstName() As String
        Get
            Return _AssocFirstName
        End Get
        Set(value As String)
            ' Visual Basic string comparison treats Nothing and an empty string as equal, so
            ' assigning either one while the field is still Nothing skips the whole block; the
            ' field stays Nothing and SetValidValue's null check never runs. Assigning Nothing
            ' when the field holds text still throws, since the values differ.
            If (_AssocFirstName <> value) Then
                ReportPropertyChanging("AssocFirstName")
                _AssocFirstName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AssocLogin() As String
        Get
            Return _AssocLogin
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocLogin")
            _AssocLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocLogin")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocSESA() As String
        Get
            Return _AssocSESA
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocSESA")
            _AssocSESA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocSESA")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AssocLastName() As String
        Get
            Return _AssocLastName
        End Get
        Set(value As String)
            ' Behaves like AssocFirstName: a key string that is compared with VB string rules
            ' before validation with nullability turned off.
            If (_AssocLastName <> value) Then
                ReportPropertyChanging("AssocLastName")
                _AssocLastName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AssocEmail() As String
        Get
            Return _AssocEmail
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocEmail")
            _AssocEmail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocEmail")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AssocQCInsp() As Nullable(Of Boolean)
        Get
            ' Nothing here means the column was null, which differs from False; callers testing it
            ' must check HasValue or compare to True explicitly.
            Return _AssocQCInsp
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocQCInsp")
            _AssocQCInsp = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocActive() As Nullable(Of Boolean)
        Get
            Return _AssocActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("AssocActive")
            _AssocActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocActive")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AssocPhone() As String
        Get
            Return _AssocPhone
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocPhone")
            _AssocPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocPhone")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AssocExt() As String
        Get
            Return _AssocExt
        End Get
        Set(value As String)
            ReportPropertyChanging("AssocExt")
            _AssocExt = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AssocExt")
        End Set
    End Property
End Class

''' <summary>
''' Entity linking an associate to a ProductNonConformance; its key is TaskAssocId, and it exposes
''' the related nonconformance both as a plain value and as an EntityReference.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="TaskAssociate")>
<DataContractAttribute(IsReference:=True)>
Public Class TaskAssociate
    Inherits EntityObject

    Private _TaskAssocId As Integer
    Private _AssocId As Integer

    ''' <summary>
    ''' Sets the key and AssocId only; the relationship to ProductNonConformance has to be assigned
    ''' separately through the navigation property.
    ''' </summary>
    Public Shared Function CreateTaskAssociate(taskAssocId As Integer, assocId As Integer) As TaskAssociate
        Dim entity As TaskAssociate = New TaskAssociate()
        entity.TaskAssocId = taskAssocId
        entity.AssocId = assocId
        Return entity
    End Function

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property TaskAssocId() As Integer
        Get
            Return _TaskAssocId
        End Get
        Set(value As Integer)
            If (_TaskAssocId <> value) Then
                ReportPropertyChanging("TaskAssocId")
                _TaskAssocId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("TaskAssocId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(value As Integer)
            ' AssocId is not part of the key, so it reports on every assignment, even one that
            ' repeats the current value.
            ReportPropertyChanging("AssocId")
            _AssocId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocId")
        End Set
    End Property

    ''' <summary>
    ''' Single-valued navigation property on the many side of the relationship; the same
    ''' serialization rules as the collection end apply, so it is skipped by XML and SOAP but kept
    ''' for data contracts.
    ''' </summary>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <XmlIgnore()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_TaskAssociates_ProductNonConformance", "ProductNonConformance")>
    Public Property ProductNonConformance() As ProductNonConformance
        Get
            ' Returns Value from the related EntityReference, which is Nothing when no
            ' nonconformance is linked or when the reference has not been loaded yet; calling Load
            ' on ProductNonConformanceReference fills it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_TaskAssociates_ProductNonConformance", "ProductNonConformance").Value
        End Get
        Set(value As ProductNonConformance)
            ' Assigning an entity creates or replaces the relationship, and assigning Nothing
            ' removes it; both changes are tracked when the entity is attached.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_TaskAssociates_ProductNonConformance", "ProductNonConformance").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the underlying EntityReference so callers can Load it or check IsLoaded; Browsable
    ''' False hides it from design-time property grids.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ProductNonConformanceReference() As EntityReference(Of ProductNonConformance)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_TaskAssociates_ProductNonConformance", "ProductNonConformance")
        End Get
        Set(value As EntityReference(Of ProductNonConformance))
            ' As with the collection end, Nothing is ignored, and a non-null reference is passed
            ' to InitializeRelatedReference so a deserialized reference can be attached.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_TaskAssociates_ProductNonConformance", "ProductNonConformance", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Entity keyed on UserPrivId holding per-associate Long values, a description, the login and time
''' of the last update, and a history text; only UserPrivId, AssocId and UserPriv02 are
''' non-nullable.
''' </summary>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="UserPriv")>
Public Class UserPriv
    Inherits EntityObject

    Private _UserPrivId As Integer
    Private _AssocId As Integer
    Private _UserPriv01 As Nullable(Of Long)
    Private _UserPriv02 As Long
    Private _UserPriv03 As Nullable(Of Long)
    Private _UserPrivDesc As String
    Private _UserPrivUpdatedLogin As String
    Private _UserPrivUpdatedDt As Nullable(Of DateTime)
    Private _UserPrivHistory As String

    ''' <summary>
    ''' Sets only the three non-nullable members; UserPriv01, UserPriv03 and the descriptive columns
    ''' start as Nothing.
    ''' </summary>
    Public Shared Function CreateUserPriv(userPrivId As Integer, assocId As Integer, userPriv02 As Long) As UserPriv
        Dim entity As UserPriv = New UserPriv()
        entity.UserPrivId = userPrivId
        entity.AssocId = assocId
        entity.UserPriv02 = userPriv02
        Return entity
    End Function

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property UserPrivId() As Integer
        Get
            Return _UserPrivId
        End Get
        Set(value As Integer)
            If (_UserPrivId <> value) Then
                ReportPropertyChanging("UserPrivId")
                _UserPrivId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("UserPrivId")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property AssocId() As Integer
        Get
            Return _AssocId
        End Get
        Set(value As Integer)
            ReportPropertyChanging("AssocId")
            _AssocId = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AssocId")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserPriv01() As Nullable(Of Long)
        Get
            Return _UserPriv01
        End Get
        Set(value As Nullable(Of Long))
            ' UserPriv01 and UserPriv03 are nullable Longs, so an unset value reads as Nothing
            ' rather than 0, and HasValue separates a stored 0 from a database null.
            ReportPropertyChanging("UserPriv01")
            _UserPriv01 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserPriv01")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UserPriv02() As Long
        Get
            Return _UserPriv02
        End Get
        Set(value As Long)
            ' UserPriv02 is a plain Long; an instance built with New and never assigned holds 0,
            ' which is indistinguishable from a stored 0.
            ReportPropertyChanging("UserPriv02")
            _UserPriv02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserPriv02")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UserPriv03() As Nullable(Of Long)
        Get
            Return _UserPriv03
        End Get
        Set(value As Nullable(Of Long))
            ReportPropertyChanging("UserPriv03")
            _UserPriv03 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserPriv03")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UserPrivDesc() As String
        Get
            Return _UserPrivDesc
        End Get
        Set(value As String)
            ReportPropertyChanging("UserPrivDesc")
            _UserPrivDesc = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserPrivDesc")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserPrivUpdatedLogin() As String
        Get
            Return _UserPrivUpdatedLogin
        End Get
        Set(value As String)
            ReportPropertyChanging("UserPrivUpdatedLogin")
            ' Nullable string; nothing in this class fills it in, so whatever writes the update
            ' time must also assign this value.
            _UserPrivUpdatedLogin = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserPrivUpdatedLogin")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UserPrivUpdatedDt() As Nullable(Of DateTime)
        Get
            Return _UserPrivUpdatedDt
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("UserPrivUpdatedDt")
            ' Nullable DateTime, so an instance that was never assigned reads as Nothing rather
            ' than the DateTime default.
            _UserPrivUpdatedDt = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserPrivUpdatedDt")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property UserPrivHistory() As String
        Get
            Return _UserPrivHistory
        End Get
        Set(value As String)
            ReportPropertyChanging("UserPrivHistory")
            _UserPrivHistory = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UserPrivHistory")
        End Set
    End Property
End Class

''' <summary>
''' Entity keyed on RPTLOGId recording a request time, the id of the requester, and an optional
''' request text.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="VMSRPTLog")>
<DataContractAttribute(IsReference:=True)>
Public Class VMSRPTLog
    Inherits EntityObject

    Private _RPTLOGId As Integer
    Private _RPTEXEDate As DateTime
    Private _RPTReqById As Integer
    Private _RPTRequest As String

    ''' <summary>
    ''' Sets the key, the time and the requester id, the three non-nullable members; RPTRequest is
    ''' left as Nothing.
    ''' </summary>
    Public Shared Function CreateVMSRPTLog(rPTLOGId As Integer, rPTEXEDate As DateTime, rPTReqById As Integer) As VMSRPTLog
        Dim entity As VMSRPTLog = New VMSRPTLog()
        entity.RPTLOGId = rPTLOGId
        entity.RPTEXEDate = rPTEXEDate
        entity.RPTReqById = rPTReqById
        Return entity
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RPTLOGId() As Integer
        Get
            Return _RPTLOGId
        End Get
        Set(value As Integer)
            ' Key guard as elsewhere: an unchanged value returns silently, and a changed value on
            ' a tracked instance is refused by Entity Framework.
            If (_RPTLOGId <> value) Then
                ReportPropertyChanging("RPTLOGId")
                _RPTLOGId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("RPTLOGId")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RPTEXEDate() As DateTime
        Get
            Return _RPTEXEDate
        End Get
        Set(value As DateTime)
            ' RPTEXEDate is a non-nullable DateTime; an instance built with New and never assigned
            ' keeps the DateTime type default, which is saved as is.
            ReportPropertyChanging("RPTEXEDate")
            _RPTEXEDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RPTEXEDate")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property RPTReqById() As Integer
        Get
            Return _RPTReqById
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RPTReqById")
            _RPTReqById = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RPTReqById")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RPTRequest() As String
        Get
            Return _RPTRequest
        End Get
        Set(value As String)
            ReportPropertyChanging("RPTRequest")
            ' Nullable string column, so Nothing is stored as null and an empty string is stored
            ' as an empty value.
            _RPTRequest = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RPTRequest")
        End Set
    End Property
End Class
