' Maps the QCProgramLevel5 entity of SE0085VMSModel: an integer-keyed row with an abbreviation, a
' name, a byte value and a nullable active flag, whose setters report each write to the change
' tracker. Its parent QCProgramLevel4 is reached through FK_QCProgramLevel5_QCProgramLevel4, and
' its QCProgramLevel6 children through FK_QCProgramLevel6_QCProgramLevel5, both via the
' RelationshipManager. Create the entity with the factory, then relate it by setting
' QCProgramLevel4 or by adding it to the parent's collection; either route records the same
' relationship.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The EDM namespace and name here must match the conceptual model for the context to map this
''' class.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel5"),  _
 Serializable(),  _
 DataContract(IsReference:=true)>  _
Public Class QCProgramLevel5
    Inherits EntityObject
    
    ''' <summary>
    ''' Leaves QCProgL5Active as Nothing and sets no relationships. The returned entity is not
    ''' attached to any context until the caller adds it.
    ''' </summary>
    Public Shared Function CreateQCProgramLevel5(qCProgL5Id As Integer, qCProgL5Abbrv As String, qCProgL5Name As String, qCProgL5Value As Byte) As QCProgramLevel5
        Dim programLevel5 As QCProgramLevel5 = New QCProgramLevel5()
        programLevel5.QCProgL5Id = qCProgL5Id
        programLevel5.QCProgL5Abbrv = qCProgL5Abbrv
        programLevel5.QCProgL5Name = qCProgL5Name
        programLevel5.QCProgL5Value = qCProgL5Value
        Return programLevel5
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL5Id() As Integer
        Get
            Return Me._QCProgL5Id
        End Get
        Set
            ' Setting the same key again is skipped, so no notification fires and tracked entities
            ' are left alone.
            If (Me._QCProgL5Id <> Value) Then
                Me.ReportPropertyChanging("QCProgL5Id")
                Me._QCProgL5Id = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("QCProgL5Id")
            End If
        End Set
    End Property
    Private _QCProgL5Id As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL5Abbrv() As String
        Get
            Return Me._QCProgL5Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL5Abbrv")
            ' Non-nullable check: Nothing raises ConstraintException after the Changing report,
            ' and the stored abbreviation stays unchanged.
            Me._QCProgL5Abbrv = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL5Abbrv")
        End Set
    End Property
    Private _QCProgL5Abbrv As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL5Name() As String
        Get
            Return Me._QCProgL5Name
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL5Name")
            Me._QCProgL5Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("QCProgL5Name")
        End Set
    End Property
    Private _QCProgL5Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL5Value() As Byte
        Get
            Return Me._QCProgL5Value
        End Get
        Set
            ' There is no equality check here, so reassigning the same byte still raises
            ' PropertyChanging and PropertyChanged.
            Me.ReportPropertyChanging("QCProgL5Value")
            Me._QCProgL5Value = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL5Value")
        End Set
    End Property
    Private _QCProgL5Value As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property QCProgL5Active() As System.Nullable(Of Boolean)
        Get
            Return Me._QCProgL5Active
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL5Active")
            Me._QCProgL5Active = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("QCProgL5Active")
        End Set
    End Property
    Private _QCProgL5Active As System.Nullable(Of Boolean)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel4")>  _
    Public Property QCProgramLevel4() As QCProgramLevel4
        Get
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel4)("SE0085VMSModel.FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel4"),EntityReference(Of QCProgramLevel4)).Value
        End Get
        Set
            ' Both ends of FK_QCProgramLevel5_QCProgramLevel4 are kept in step. Assigning a parent
            ' adds this entity to that parent's QCProgramLevel5 collection, and assigning Nothing
            ' removes it.
            DirectCast(DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel4)("SE0085VMSModel.FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel4"),EntityReference(Of QCProgramLevel4)).Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property QCProgramLevel4Reference() As EntityReference(Of QCProgramLevel4)
        Get
            ' Uses the same association and role strings as the navigation property above, so both
            ' views read the one EntityReference.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QCProgramLevel4)("SE0085VMSModel.FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel4"),EntityReference(Of QCProgramLevel4))
        End Get
        Set
            ' Nothing is ignored so that an empty value cannot clear an existing reference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QCProgramLevel4)("SE0085VMSModel.FK_QCProgramLevel5_QCProgramLevel4", "QCProgramLevel4", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel6")>  _
    Public Property QCProgramLevel6() As EntityCollection(Of QCProgramLevel6)
        Get
            ' Returns the QCProgramLevel6 children for FK_QCProgramLevel6_QCProgramLevel5. The
            ' collection is empty until children are added or loaded, rather than Nothing.
            Return DirectCast(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCProgramLevel6)("SE0085VMSModel.FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel6")
        End Get
        Set
            ' Initialization accepts only a real collection, such as a deserialized one, and binds
            ' it to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCProgramLevel6)("SE0085VMSModel.FK_QCProgramLevel6_QCProgramLevel5", "QCProgramLevel6", value)
            End If
        End Set
    End Property
    
End Class
