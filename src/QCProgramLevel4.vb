' Maps the QCProgramLevel4 entity of SE0085VMSModel as change-tracked scalars with an integer key,
' plus a relationship to one parent and many children. The parent is a QCProgramLevel3 reached
' through FK_QCProgramLevel4_QCProgramLevel3. The children are QCProgramLevel5 entities reached
' through FK_QCProgramLevel5_QCProgramLevel4. All relationship reads and writes go through the
' RelationshipManager, keyed by the qualified association name and a role name, so renaming an
' association in the model means changing every string that names it.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel4"),  _
 Serializable(),  _
 DataContract(IsReference:=true)>  _
Public Class QCProgramLevel4
    Inherits EntityObject
    
    ''' <summary>
    ''' Requires the four non-nullable scalars up front. The byte parameter limits the value to
    ''' 0–255, so a caller converting 256 with CByte gets an OverflowException before this runs.
    ''' </summary>
    Public Shared Function CreateQCProgramLevel4(qCProgL4Id As Integer, qCProgL4Abbrv As String, qCProgL4Name As String, qCProgL4Value As Byte) As QCProgramLevel4
        Dim programLevel4 As QCProgramLevel4 = New QCProgramLevel4()
        programLevel4.QCProgL4Id = qCProgL4Id
        programLevel4.QCProgL4Abbrv = qCProgL4Abbrv
        programLevel4.QCProgL4Name = qCProgL4Name
        programLevel4.QCProgL4Value = qCProgL4Value
        Return programLevel4
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL4Id() As Integer
        Get
            Return Me._QCProgL4Id
        End Get
        Set
            ' Key changes are compared first, so only a real change is reported. EF treats the key
            ' as the entity's identity and refuses to change it once the entity is tracked as
            ' Unchanged or Modified.
            If (Me._QCProgL4Id <> Value) Then
                Me.ReportPropertyChanging("QCProgL4Id")
                ' For value types, SetValidValue passes the value through, which keeps every
                ' scalar setter on the same path.
                Me._QCProgL4Id = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("QCProgL4Id")
            End If
        End Set
    End Property
    Private _QCProgL4Id As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL4Abbrv() As String
        Get
            Return Me._QCProgL4Abbrv
        End Get
        Set
            ' Changing is reported before the write so the tracker can hold the original value;
            ' reporting after the assignment would lose that value.
            Me.ReportPropertyChanging("QCProgL4Abbrv")
            Me._QCProgL4Abbrv = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL4Abbrv")
        End Set
    End Property
    Private _QCProgL4Abbrv As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL4Name() As String
        Get
            Return Me._QCProgL4Name
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL4Name")
            Me._QCProgL4Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL4Name")
        End Set
    End Property
    Private _QCProgL4Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL4Value() As Byte
        Get
            Return Me._QCProgL4Value
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL4Value")
            Me._QCProgL4Value = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL4Value")
        End Set
    End Property
    Private _QCProgL4Value As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property QCProgL4Active() As System.Nullable(Of Boolean)
        Get
            Return Me._QCProgL4Active
        End Get
        Set
            ' Nothing is a legal value here, distinct from False, and is what the factory leaves
            ' when this flag is not supplied.
            Me.ReportPropertyChanging("QCProgL4Active")
            Me._QCProgL4Active = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL4Active")
        End Set
    End Property
    Private _QCProgL4Active As System.Nullable(Of Boolean)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel3")>  _
    Public Property QCProgramLevel3() As QCProgramLevel3
        Get
            ' Returns Nothing when no QCProgramLevel3 is related in memory.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel3)("SE0085VMSModel.FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel3"),EntityReference(Of QCProgramLevel3)).Value
        End Get
        Set
            DirectCast(DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel3)("SE0085VMSModel.FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel3"),EntityReference(Of QCProgramLevel3)).Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' BrowsableAttribute(false) hides the raw EntityReference from designers. Code uses it for
    ''' Load, IsLoaded or the parent's EntityKey.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property QCProgramLevel3Reference() As EntityReference(Of QCProgramLevel3)
        Get
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel3)("SE0085VMSModel.FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel3"),EntityReference(Of QCProgramLevel3))
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCProgramLevel3)("SE0085VMSModel.FK_QCProgramLevel4_QCProgramLevel3", "QCProgramLevel3", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel5")>  _
    Public Property QCProgramLevel5() As EntityCollection(Of QCProgramLevel5)
        Get
            ' Adding or removing items here changes the FK_QCProgramLevel5_QCProgramLevel4
            ' relationship, which also sets or clears QCProgramLevel5.QCProgramLevel4 on the
            ' child.
            Return DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCProgramLevel5)("SE0085VMSModel.FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel5")
        End Get
        Set
            ' A Nothing value is ignored rather than clearing the children.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCProgramLevel5)("SE0085VMSModel.FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel5", value)
            End If
        End Set
    End Property
    
End Class
