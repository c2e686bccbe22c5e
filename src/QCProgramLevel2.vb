' Maps one QCProgramLevel2 row of the SE0085VMSModel Entity Framework model to an EntityObject
' with an integer key, an abbreviation, a name, a byte value and an optional active flag. Every
' scalar setter wraps its write in ReportPropertyChanging and ReportPropertyChanged, so the object
' context tracks each edit and PropertyChanged listeners are told. The entity sits under one
' QCProgramLevel1 through FK_QCProgramLevel2_QCProgramLevel1 and holds many QCProgramLevel3
' children through FK_QCProgramLevel3_QCProgramLevel2. The RelationshipManager reaches both ends
' by association and role name strings, which must match the model exactly. The static factory
' fills the required columns before the entity is added to a context.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference lets the DataContract serializer write repeated objects as references, so the parent
''' and child links between levels do not recurse endlessly.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel2"),  _
 Serializable(),  _
 DataContract(IsReference:=true)>  _
Public Class QCProgramLevel2
    Inherits EntityObject
    
    ''' <summary>
    ''' Goes through the property setters, so each argument is validated and reported. A Nothing
    ''' abbreviation or name throws before anything is returned, and QCProgL2Active and both
    ''' relationships start empty.
    ''' </summary>
    Public Shared Function CreateQCProgramLevel2(qCProgL2Id As Integer, qCProgL2Abbrv As String, qCProgL2Name As String, qCProgL2Value As Byte) As QCProgramLevel2
        Dim programLevel2 As QCProgramLevel2 = New QCProgramLevel2()
        programLevel2.QCProgL2Id = qCProgL2Id
        programLevel2.QCProgL2Abbrv = qCProgL2Abbrv
        programLevel2.QCProgL2Name = qCProgL2Name
        programLevel2.QCProgL2Value = qCProgL2Value
        Return programLevel2
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL2Id() As Integer
        Get
            Return Me._QCProgL2Id
        End Get
        Set
            ' Only the key setter skips equal values. Reassigning the current id raises no change
            ' report, while a real change on an entity tracked as Unchanged or Modified is refused
            ' by the tracker.
            If (Me._QCProgL2Id <> Value) Then
                Me.ReportPropertyChanging("QCProgL2Id")
                Me._QCProgL2Id = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("QCProgL2Id")
            End If
        End Set
    End Property
    Private _QCProgL2Id As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL2Abbrv() As String
        Get
            Return Me._QCProgL2Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL2Abbrv")
            ' False marks the column non-nullable, so Nothing throws a ConstraintException, and
            ' ReportPropertyChanging has already run by then.
            Me._QCProgL2Abbrv = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL2Abbrv")
        End Set
    End Property
    Private _QCProgL2Abbrv As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL2Name() As String
        Get
            Return Me._QCProgL2Name
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL2Name")
            Me._QCProgL2Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL2Name")
        End Set
    End Property
    Private _QCProgL2Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL2Value() As Byte
        Get
            Return Me._QCProgL2Value
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL2Value")
            Me._QCProgL2Value = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL2Value")
        End Set
    End Property
    Private _QCProgL2Value As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property QCProgL2Active() As System.Nullable(Of Boolean)
        Get
            Return Me._QCProgL2Active
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL2Active")
            Me._QCProgL2Active = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL2Active")
        End Set
    End Property
    Private _QCProgL2Active As System.Nullable(Of Boolean)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel1")>  _
    Public Property QCProgramLevel1() As QCProgramLevel1
        Get
            ' Gives Nothing when no QCProgramLevel1 is related in memory. QCProgramLevel1Reference
            ' exposes Load and IsLoaded for that case.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel1)("SE0085VMSModel.FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel1"),EntityReference(Of QCProgramLevel1)).Value
        End Get
        Set
            DirectCast(DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel1)("SE0085VMSModel.FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel1"),EntityReference(Of QCProgramLevel1)).Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property QCProgramLevel1Reference() As EntityReference(Of QCProgramLevel1)
        Get
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel1)("SE0085VMSModel.FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel1"),EntityReference(Of QCProgramLevel1))
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' The Nothing check keeps an assignment of Nothing from wiping the relationship.
                ' InitializeRelatedReference binds the supplied EntityReference to this entity,
                ' for example one produced by deserialization.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCProgramLevel1)("SE0085VMSModel.FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel1", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel3")>  _
    Public Property QCProgramLevel3() As EntityCollection(Of QCProgramLevel3)
        Get
            ' The relationship manager supplies this collection on demand, so the getter does not
            ' return Nothing. The collection is empty until children are added or loaded.
            Return DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCProgramLevel3)("SE0085VMSModel.FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel3")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCProgramLevel3)("SE0085VMSModel.FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel3", value)
            End If
        End Set
    End Property
    
End Class
