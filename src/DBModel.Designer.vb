Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="DocumentControl"),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class DocumentControl
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new DocumentControl object.
    '''</summary>
    '''<param name="documentId">Initial value of the DocumentId property.</param>
    '''<param name="documentNum">Initial value of the DocumentNum property.</param>
    '''<param name="documentRev">Initial value of the DocumentRev property.</param>
    Public Shared Function CreateDocumentControl(ByVal documentId As Integer, ByVal documentNum As String, ByVal documentRev As String) As DocumentControl
        Dim newDocumentControl As New DocumentControl()
        newDocumentControl.DocumentId = documentId
        newDocumentControl.DocumentNum = documentNum
        newDocumentControl.DocumentRev = documentRev
        Return newDocumentControl
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    ''' There are no comments for Property DocumentId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentId() As Integer
        Get
            Return Me._DocumentId
        End Get
        Set
            If (Me._DocumentId <> value) Then
                Me.ReportPropertyChanging("DocumentId")
                Me._DocumentId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DocumentId")
            End If
        End Set
    End Property
    Private _DocumentId As Integer
    
    '''<summary>
    ''' There are no comments for Property DocumentNum in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentNum() As String
        Get
            Return Me._DocumentNum
        End Get
        Set
            Me.ReportPropertyChanging("DocumentNum")
            Me._DocumentNum = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DocumentNum")
        End Set
    End Property
    Private _DocumentNum As String
    
    '''<summary>
    ''' There are no comments for Property DocumentRev in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DocumentRev() As String
        Get
            Return Me._DocumentRev
        End Get
        Set
            Me.ReportPropertyChanging("DocumentRev")
            Me._DocumentRev = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DocumentRev")
        End Set
    End Property
    Private _DocumentRev As String
    
    '''<summary>
    ''' There are no comments for Property DocumentName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentName() As String
        Get
            Return Me._DocumentName
        End Get
        Set
            Me.ReportPropertyChanging("DocumentName")
            Me._DocumentName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DocumentName")
        End Set
    End Property
    Private _DocumentName As String
    
    '''<summary>
    ''' There are no comments for Property DocumentEffDt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentEffDt() As Nullable(Of Date)
        Get
            Return Me._DocumentEffDt
        End Get
        Set
            Me.ReportPropertyChanging("DocumentEffDt")
            Me._DocumentEffDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentEffDt")
        End Set
    End Property
    Private _DocumentEffDt As Nullable(Of Date)
    
    '''<summary>
    ''' There are no comments for Property DocumentActive in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentActive() As Nullable(Of Boolean)
        Get
            Return Me._DocumentActive
        End Get
        Set
            Me.ReportPropertyChanging("DocumentActive")
            Me._DocumentActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DocumentActive")
        End Set
    End Property
    Private _DocumentActive As Nullable(Of Boolean)
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCVerificationPoint_DocumentControl", "QCVerificationPoint"),  _
     DataMemberAttribute()>  _
    Public Property QCVerificationPoints() As EntityCollection(Of QCVerificationPoint)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCVerificationPoint)("SE0085VMSModel.FK_QCVerificationPoint_DocumentControl", "QCVerificationPoint")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCVerificationPoint)("SE0085VMSModel.FK_QCVerificationPoint_DocumentControl", "QCVerificationPoint", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="EscalationLevel"),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class EscalationLevel
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new EscalationLevel object.
    '''</summary>
    '''<param name="escalationLvlId">Initial value of the EscalationLvlId property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="escalationLvlAbbrv">Initial value of the EscalationLvlAbbrv property.</param>
    '''<param name="escalationLvlName">Initial value of the EscalationLvlName property.</param>
    '''<param name="escalationLvlValue">Initial value of the EscalationLvlValue property.</param>
    Public Shared Function CreateEscalationLevel(ByVal escalationLvlId As Integer, ByVal assemLineId As Integer, ByVal escalationLvlAbbrv As String, ByVal escalationLvlName As String, ByVal escalationLvlValue As Byte) As EscalationLevel
        Dim newEscalationLevel As New EscalationLevel()
        newEscalationLevel.EscalationLvlId = escalationLvlId
        newEscalationLevel.AssemLineId = assemLineId
        newEscalationLevel.EscalationLvlAbbrv = escalationLvlAbbrv
        newEscalationLevel.EscalationLvlName = escalationLvlName
        newEscalationLevel.EscalationLvlValue = escalationLvlValue
        Return newEscalationLevel
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    ''' There are no comments for Property EscalationLvlId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EscalationLvlId() As Integer
        Get
            Return Me._EscalationLvlId
        End Get
        Set
            If (Me._EscalationLvlId <> value) Then
                Me.ReportPropertyChanging("EscalationLvlId")
                Me._EscalationLvlId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("EscalationLvlId")
            End If
        End Set
    End Property
    Private _EscalationLvlId As Integer
    
    '''<summary>
    ''' There are no comments for Property AssemLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set
            Me.ReportPropertyChanging("AssemLineId")
            Me._AssemLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Integer
    
    '''<summary>
    ''' There are no comments for Property EscalationLvlAbbrv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EscalationLvlAbbrv() As String
        Get
            Return Me._EscalationLvlAbbrv
        End Get
        Set
            Me.ReportPropertyChanging("EscalationLvlAbbrv")
            Me._EscalationLvlAbbrv = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("EscalationLvlAbbrv")
        End Set
    End Property
    Private _EscalationLvlAbbrv As String
    
    '''<summary>
    ''' There are no comments for Property EscalationLvlName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EscalationLvlName() As String
        Get
            Return Me._EscalationLvlName
        End Get
        Set
            Me.ReportPropertyChanging("EscalationLvlName")
            Me._EscalationLvlName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("EscalationLvlName")
        End Set
    End Property
    Private _EscalationLvlName As String
    
    '''<summary>
    ''' There are no comments for Property EscalationLvlValue in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EscalationLvlValue() As Byte
        Get
            Return Me._EscalationLvlValue
        End Get
        Set
            Me.ReportPropertyChanging("EscalationLvlValue")
            Me._EscalationLvlValue = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EscalationLvlValue")
        End Set
    End Property
    Private _EscalationLvlValue As Byte
    
    '''<summary>
    ''' There are no comments for Property EscalationLvlActive in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EscalationLvlActive() As Nullable(Of Boolean)
        Get
            Return Me._EscalationLvlActive
        End Get
        Set
            Me.ReportPropertyChanging("EscalationLvlActive")
            Me._EscalationLvlActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EscalationLvlActive")
        End Set
    End Property
    Private _EscalationLvlActive As Nullable(Of Boolean)
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_EscalationLevel", "ProductNonConformance"),  _
     DataMemberAttribute()>  _
    Public Property ProductNonConformances() As EntityCollection(Of ProductNonConformance)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_EscalationLevel", "ProductNonConformance")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProductNonConformance)("SE0085VMSModel.FK_ProductNonConformance_EscalationLevel", "ProductNonConformance", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="PartsAssigned"),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class PartsAssigned
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new PartsAssigned object.
    '''</summary>
    '''<param name="partAsgId">Initial value of the PartAsgId property.</param>
    '''<param name="assyPartId">Initial value of the AssyPartId property.</param>
    Public Shared Function CreatePartsAssigned(ByVal partAsgId As Integer, ByVal assyPartId As Integer) As PartsAssigned
        Dim newPartsAssigned As New PartsAssigned()
        newPartsAssigned.PartAsgId = partAsgId
        newPartsAssigned.AssyPartId = assyPartId
        Return newPartsAssigned
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    ''' There are no comments for Property PartAsgId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PartAsgId() As Integer
        Get
            Return Me._PartAsgId
        End Get
        Set
            If (Me._PartAsgId <> value) Then
                Me.ReportPropertyChanging("PartAsgId")
                Me._PartAsgId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PartAsgId")
            End If
        End Set
    End Property
    Private _PartAsgId As Integer
    
    '''<summary>
    ''' There are no comments for Property AssyPartId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssyPartId() As Integer
        Get
            Return Me._AssyPartId
        End Get
        Set
            Me.ReportPropertyChanging("AssyPartId")
            Me._AssyPartId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssyPartId")
        End Set
    End Property
    Private _AssyPartId As Integer
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_PartsAssigned_ProductNonConformance", "ProductNonConformance"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property ProductNonConformance() As ProductNonConformance
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_PartsAssigned_ProductNonConformance", "ProductNonConformance").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_PartsAssigned_ProductNonConformance", "ProductNonConformance").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProductNonConformanceReference() As EntityReference(Of ProductNonConformance)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_PartsAssigned_ProductNonConformance", "ProductNonConformance")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProductNonConformance)("SE0085VMSModel.FK_PartsAssigned_ProductNonConformance", "ProductNonConformance", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
