' Maps one QCProgramLevel3 row of SE0085VMSModel to an EntityObject whose key, abbreviation, name,
' byte value and nullable active flag are change-tracked through ReportPropertyChanging and
' ReportPropertyChanged. It is the middle link of a chain. Its parent QCProgramLevel2 comes
' through FK_QCProgramLevel3_QCProgramLevel2, the same association that
' QCProgramLevel2.QCProgramLevel3 uses from the other end. Its QCProgramLevel4 children come
' through FK_QCProgramLevel4_QCProgramLevel3. Setting either end updates the shared relationship,
' so the parent property here and the parent's collection stay in step.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The navigation properties below carry XmlIgnore and SoapIgnore, so XmlSerializer and SOAP output
''' skip the object graph and avoid parent-child cycles, while the DataContract path keeps them.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel3"),  _
 Serializable(),  _
 DataContract(IsReference:=true)>  _
Public Class QCProgramLevel3
    Inherits EntityObject
    
    ''' <summary>
    ''' For example, CreateQCProgramLevel3(7, "Ab", "Name", 3) yields an entity with key 7, value 3
    ''' and QCProgL3Active Nothing, still detached and without a QCProgramLevel2 parent.
    ''' </summary>
    Public Shared Function CreateQCProgramLevel3(qCProgL3Id As Integer, qCProgL3Abbrv As String, qCProgL3Name As String, qCProgL3Value As Byte) As QCProgramLevel3
        Dim programLevel3 As QCProgramLevel3 = New QCProgramLevel3()
        programLevel3.QCProgL3Id = qCProgL3Id
        programLevel3.QCProgL3Abbrv = qCProgL3Abbrv
        programLevel3.QCProgL3Name = qCProgL3Name
        programLevel3.QCProgL3Value = qCProgL3Value
        Return programLevel3
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL3Id() As Integer
        Get
            Return Me._QCProgL3Id
        End Get
        Set
            ' Assigning 7 to an entity whose key is already 7 does nothing at all, so code that
            ' re-sets keys on loaded rows does not trip the tracker's rule against key edits.
            If (Me._QCProgL3Id <> Value) Then
                Me.ReportPropertyChanging("QCProgL3Id")
                Me._QCProgL3Id = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("QCProgL3Id")
            End If
        End Set
    End Property
    Private _QCProgL3Id As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL3Abbrv() As String
        Get
            Return Me._QCProgL3Abbrv
        End Get
        Set
            ' Non-key setters have no equality check, so assigning the same text still fires both
            ' notifications.
            Me.ReportPropertyChanging("QCProgL3Abbrv")
            Me._QCProgL3Abbrv = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL3Abbrv")
        End Set
    End Property
    Private _QCProgL3Abbrv As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL3Name() As String
        Get
            Return Me._QCProgL3Name
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL3Name")
            ' Validation runs after the Changing report. A Nothing name throws ConstraintException
            ' and leaves the old value in place.
            Me._QCProgL3Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL3Name")
        End Set
    End Property
    Private _QCProgL3Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL3Value() As Byte
        Get
            Return Me._QCProgL3Value
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL3Value")
            Me._QCProgL3Value = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL3Value")
        End Set
    End Property
    Private _QCProgL3Value As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property QCProgL3Active() As System.Nullable(Of Boolean)
        Get
            Return Me._QCProgL3Active
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL3Active")
            Me._QCProgL3Active = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL3Active")
        End Set
    End Property
    Private _QCProgL3Active As System.Nullable(Of Boolean)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel2")>  _
    Public Property QCProgramLevel2() As QCProgramLevel2
        Get
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel2)("SE0085VMSModel.FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel2"),EntityReference(Of QCProgramLevel2)).Value
        End Get
        Set
            ' Assigning Nothing clears the parent. Assigning a QCProgramLevel2 also places this
            ' entity in that parent's QCProgramLevel3 collection through the shared association.
            DirectCast(DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel2)("SE0085VMSModel.FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel2"),EntityReference(Of QCProgramLevel2)).Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property QCProgramLevel2Reference() As EntityReference(Of QCProgramLevel2)
        Get
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel2)("SE0085VMSModel.FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel2"),EntityReference(Of QCProgramLevel2))
        End Get
        Set
            ' Skipping Nothing keeps an empty assignment from disturbing the reference. Otherwise,
            ' the given EntityReference is bound to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCProgramLevel2)("SE0085VMSModel.FK_QCProgramLevel3_QCProgramLevel2", "QCProgramLevel2", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel4")>  _
    Public Property QCProgramLevel4() As EntityCollection(Of QCProgramLevel4)
        Get
            Return DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCProgramLevel4)("SE0085VMSModel.FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel4")
        End Get
        Set
            ' Only a non-Nothing collection is accepted. It is bound as this entity's
            ' QCProgramLevel4 children, which is how a deserialized collection is reattached.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCProgramLevel4)("SE0085VMSModel.FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel4", value)
            End If
        End Set
    End Property
    
End Class
