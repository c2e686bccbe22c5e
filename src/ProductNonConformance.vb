' Maps one product non-conformance record of the SE0085VMSModel entity model onto an Entity
' Framework EntityObject, so an object context can track, save and serialize it. Each scalar
' property keeps its value in a private field. Each setter calls ReportPropertyChanging, stores
' the value through StructuralObject.SetValidValue, then calls ReportPropertyChanged, and this
' sequence is how the change tracker and PropertyChanged listeners learn of edits. Navigation
' properties keep no fields of their own: they read and write related entities through the
' RelationshipManager, using association and role name strings that must match the model. The
' shared factory builds an instance with all three non-nullable scalars filled in.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute binds this class to the ProductNonConformance entity type in
''' SE0085VMSModel, so both strings must stay in step with the model. IsReference:=True on the data
''' contract makes the serializer write each object once and refer back to it afterwards. That lets
''' the two-way link with ProductVerification serialize without looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="ProductNonConformance")>
<Serializable(), DataContractAttribute(IsReference:=True)>
Public Class ProductNonConformance
    Inherits EntityObject
#Region "Factory Method"

    '''<summary>
    ''' Create a new ProductNonConformance object.
    '''</summary>
    '''<param name="nonConfId">Initial value of the NonConfId property.</param>
    '''<param name="nonConfRv">Initial value of the NonConfRv property.</param>
    '''<param name="nonConfDefect">Initial value of the NonConfDefect property.</param>
    Public Shared Function CreateProductNonConformance(nonConfId As Int32, nonConfRv As Byte(), nonConfDefect As Int64) As ProductNonConformance
        ' The instance is built with the parameterless constructor and then filled through the
        ' property setters, so the same validation and change notifications run as for any later
        ' edit. Passing Nothing for nonConfRv makes its setter fail, because that column is
        ' non-nullable.
        Dim nonConformance As New TELNOVIO.garraVex.ProductNonConformance()
        nonConformance.NonConfId = nonConfId
        nonConformance.NonConfRv = nonConfRv
        nonConformance.NonConfDefect = nonConfDefect
        Return nonConformance
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Entity key. The setter compares before it reports, so assigning the current id is a no-op
    ''' that raises no change events. Every other setter in this class reports a change even when
    ''' the new value equals the old one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property NonConfId() As Int32
        Get
            Return _NonConfId
        End Get
        Set
            If _NonConfId <> Value Then
                ReportPropertyChanging("NonConfId")
                ' SetValidValue for a plain Int32 returns the value unchanged. It is called so
                ' that every setter follows the same validate-then-store pattern.
                _NonConfId = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("NonConfId")
            End If
        End Set
    End Property
    Private _NonConfId As Int32

    ''' <summary>
    ''' Non-nullable byte array. The getter goes through GetValidValue instead of returning the
    ''' field directly.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property NonConfRv() As Byte()
        Get
            Return StructuralObject.GetValidValue(_NonConfRv)
        End Get
        Set
            ReportPropertyChanging("NonConfRv")
            ' The False flag tells SetValidValue that Nothing is not allowed, matching
            ' IsNullable:=False above, so assigning Nothing fails instead of being stored.
            _NonConfRv = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("NonConfRv")
        End Set
    End Property
    Private _NonConfRv As Byte()

    ''' <summary>
    ''' Nullable Int64 column. Nothing is stored as is and stays distinct from 0.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfResponsible() As Nullable(Of Int64)
        Get
            Return _NonConfResponsible
        End Get
        Set
            ReportPropertyChanging("NonConfResponsible")
            _NonConfResponsible = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfResponsible")
        End Set
    End Property
    Private _NonConfResponsible As Nullable(Of Int64)

    ''' <summary>
    ''' Required Int64 with no nullable wrapper, so it can never hold Nothing. An entity created
    ''' with New instead of the factory carries 0 here until it is set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property NonConfDefect() As Int64
        Get
            Return _NonConfDefect
        End Get
        Set
            ReportPropertyChanging("NonConfDefect")
            ' No equality check here, unlike NonConfId: assigning the same number still raises
            ' PropertyChanging and PropertyChanged.
            _NonConfDefect = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfDefect")
        End Set
    End Property
    Private _NonConfDefect As Int64

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfDevice() As Nullable(Of Int64)
        Get
            Return _NonConfDevice
        End Get
        Set
            ReportPropertyChanging("NonConfDevice")
            _NonConfDevice = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfDevice")
        End Set
    End Property
    Private _NonConfDevice As Nullable(Of Int64)

    ''' <summary>
    ''' Nullable string column. The True flag lets SetValidValue accept Nothing, unlike the False
    ''' flag used for NonConfRv.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfDetails() As String
        Get
            Return _NonConfDetails
        End Get
        Set
            ReportPropertyChanging("NonConfDetails")
            ' With True passed, an empty string and Nothing are both stored as given and stay
            ' different values.
            _NonConfDetails = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("NonConfDetails")
        End Set
    End Property
    Private _NonConfDetails As String

    ''' <summary>
    ''' Int16 quantity, so a wider number assigned here must fit between -32768 and 32767 or its
    ''' conversion overflows. Nothing is also a valid value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfQty() As Nullable(Of Int16)
        Get
            Return _NonConfQty
        End Get
        Set
            ReportPropertyChanging("NonConfQty")
            _NonConfQty = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfQty")
        End Set
    End Property
    Private _NonConfQty As Nullable(Of Int16)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfAffected() As Nullable(Of Int64)
        Get
            Return _NonConfAffected
        End Get
        Set
            ReportPropertyChanging("NonConfAffected")
            _NonConfAffected = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfAffected")
        End Set
    End Property
    Private _NonConfAffected As Nullable(Of Int64)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfDispDetails() As String
        Get
            Return _NonConfDispDetails
        End Get
        Set
            ReportPropertyChanging("NonConfDispDetails")
            _NonConfDispDetails = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("NonConfDispDetails")
        End Set
    End Property
    Private _NonConfDispDetails As String

    ''' <summary>
    ''' Nullable date. Nothing is kept as is, and no default date is filled in by this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfDispDate() As Nullable(Of Date)
        Get
            Return _NonConfDispDate
        End Get
        Set
            ReportPropertyChanging("NonConfDispDate")
            _NonConfDispDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfDispDate")
        End Set
    End Property
    Private _NonConfDispDate As Nullable(Of Date)

    ''' <summary>
    ''' Nothing in this class fills NonConfUpdatedLogin or NonConfUpdatedDt. Both change only when a
    ''' caller assigns them, in any order.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfUpdatedLogin() As String
        Get
            Return _NonConfUpdatedLogin
        End Get
        Set
            ReportPropertyChanging("NonConfUpdatedLogin")
            _NonConfUpdatedLogin = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("NonConfUpdatedLogin")
        End Set
    End Property
    Private _NonConfUpdatedLogin As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfUpdatedDt() As Nullable(Of Date)
        Get
            Return _NonConfUpdatedDt
        End Get
        Set
            ReportPropertyChanging("NonConfUpdatedDt")
            _NonConfUpdatedDt = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfUpdatedDt")
        End Set
    End Property
    Private _NonConfUpdatedDt As Nullable(Of Date)

    ''' <summary>
    ''' Nullable Int32 stored without any range check beyond the type itself.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NonConfDispReworkTm() As Nullable(Of Int32)
        Get
            Return _NonConfDispReworkTm
        End Get
        Set
            ReportPropertyChanging("NonConfDispReworkTm")
            _NonConfDispReworkTm = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonConfDispReworkTm")
        End Set
    End Property
    Private _NonConfDispReworkTm As Nullable(Of Int32)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Single related CorrectiveAction, reached through the
    ''' FK_ProductNonConformance_CorrectiveAction association and its CorrectiveAction role. A
    ''' mismatch with the model surfaces only at run time. XmlIgnore and SoapIgnore keep the XML and
    ''' SOAP serializers from following the link, while DataMember keeps it in data contract
    ''' serialization.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_CorrectiveAction", "CorrectiveAction")>
    Public Property CorrectiveAction() As CorrectiveAction
        Get
            ' Each access looks the reference up again by association and role name, and this
            ' class caches no related object. Value is Nothing when no related entity is attached
            ' to the reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_ProductNonConformance_CorrectiveAction", "CorrectiveAction").Value
        End Get
        Set
            ' Setting Value to Nothing removes the relationship rather than deleting the related
            ' CorrectiveAction.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_ProductNonConformance_CorrectiveAction", "CorrectiveAction").Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, for callers that need more than the related object, such
    ''' as loading it explicitly. Browsable(False) hides it from designers and property grids.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property CorrectiveActionReference() As EntityReference(Of CorrectiveAction)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_ProductNonConformance_CorrectiveAction", "CorrectiveAction")
        End Get
        Set
            ' A Nothing value is ignored rather than clearing the reference, so it never detaches
            ' an existing link.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CorrectiveAction)("SE0085VMSModel.FK_ProductNonConformance_CorrectiveAction", "CorrectiveAction", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Many-side collection, reached through the FK_DispApproverAssocs_ProductNonConformance
    ''' association. Add and Remove on the returned EntityCollection change the relationships held
    ''' by the manager.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DispApproverAssocs_ProductNonConformance", "DispApproverAssoc")>
    Public Property DispApproverAssocs() As EntityCollection(Of DispApproverAssoc)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DispApproverAssoc)("SE0085VMSModel.FK_DispApproverAssocs_ProductNonConformance", "DispApproverAssoc")
        End Get
        Set
            ' The setter passes a supplied collection to InitializeRelatedCollection and ignores
            ' Nothing, so assigning Nothing never empties the existing collection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DispApproverAssoc)("SE0085VMSModel.FK_DispApproverAssocs_ProductNonConformance", "DispApproverAssoc", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as DispApproverAssocs. The association name uses the singular DispCorrAssoc
    ''' while the property is plural, so copy the string as it stands rather than deriving it from
    ''' the property name.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_DispCorrAssoc_ProductNonConformance", "DispCorrAssoc")>
    Public Property DispCorrAssocs() As EntityCollection(Of DispCorrAssoc)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DispCorrAssoc)("SE0085VMSModel.FK_DispCorrAssoc_ProductNonConformance", "DispCorrAssoc")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DispCorrAssoc)("SE0085VMSModel.FK_DispCorrAssoc_ProductNonConformance", "DispCorrAssoc", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of PartsAssigned entities, reached through the
    ''' FK_PartsAssigned_ProductNonConformance association.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_PartsAssigned_ProductNonConformance", "PartsAssigned")>
    Public Property PartsAssigneds() As EntityCollection(Of PartsAssigned)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PartsAssigned)("SE0085VMSModel.FK_PartsAssigned_ProductNonConformance", "PartsAssigned")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PartsAssigned)("SE0085VMSModel.FK_PartsAssigned_ProductNonConformance", "PartsAssigned", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same association as ProductVerification.ProductNonConformances, seen from the other end. The
    ''' RelationshipManager keeps the two sides in step, so setting this reference also shows up in
    ''' that verification's collection.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_ProductVerification", "ProductVerification")>
    Public Property ProductVerification() As ProductVerification
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_ProductNonConformance_ProductVerification", "ProductVerification").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_ProductNonConformance_ProductVerification", "ProductVerification").Value = Value
        End Set
    End Property

    ''' <summary>
    ''' EntityReference form of ProductVerification. Like the other Reference properties, its setter
    ''' ignores Nothing.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property ProductVerificationReference() As EntityReference(Of ProductVerification)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_ProductNonConformance_ProductVerification", "ProductVerification")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_ProductNonConformance_ProductVerification", "ProductVerification", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single related RootCause, following the same reference pattern as CorrectiveAction.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_RootCause", "RootCause")>
    Public Property RootCause() As RootCause
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_ProductNonConformance_RootCause", "RootCause").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_ProductNonConformance_RootCause", "RootCause").Value = Value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property RootCauseReference() As EntityReference(Of RootCause)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RootCause)("SE0085VMSModel.FK_ProductNonConformance_RootCause", "RootCause")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RootCause)("SE0085VMSModel.FK_ProductNonConformance_RootCause", "RootCause", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of TaskAssociate entities, using the FK_TaskAssociates_ProductNonConformance
    ''' association.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_TaskAssociates_ProductNonConformance", "TaskAssociate")>
    Public Property TaskAssociates() As EntityCollection(Of TaskAssociate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TaskAssociate)("SE0085VMSModel.FK_TaskAssociates_ProductNonConformance", "TaskAssociate")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TaskAssociate)("SE0085VMSModel.FK_TaskAssociates_ProductNonConformance", "TaskAssociate", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association is FK_ProductNonConformance_Severity with role SeverityRate, so neither
    ''' string follows the property name. Keep them exactly as the model defines them.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_Severity", "SeverityRate")>
    Public Property SeverityRate() As SeverityRate
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SeverityRate)("SE0085VMSModel.FK_ProductNonConformance_Severity", "SeverityRate").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SeverityRate)("SE0085VMSModel.FK_ProductNonConformance_Severity", "SeverityRate").Value = Value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property SeverityRateReference() As EntityReference(Of SeverityRate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SeverityRate)("SE0085VMSModel.FK_ProductNonConformance_Severity", "SeverityRate")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SeverityRate)("SE0085VMSModel.FK_ProductNonConformance_Severity", "SeverityRate", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association name uses the plural Dispositions while the role is the singular
    ''' Disposition, and both strings must match the model as written.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_Dispositions", "Disposition")>
    Public Property Disposition() As Disposition
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Disposition)("SE0085VMSModel.FK_ProductNonConformance_Dispositions", "Disposition").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Disposition)("SE0085VMSModel.FK_ProductNonConformance_Dispositions", "Disposition").Value = Value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property DispositionReference() As EntityReference(Of Disposition)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Disposition)("SE0085VMSModel.FK_ProductNonConformance_Dispositions", "Disposition")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Disposition)("SE0085VMSModel.FK_ProductNonConformance_Dispositions", "Disposition", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single related EscalationLevel, following the same reference pattern as the properties
    ''' above.
    ''' </summary>
    <XmlIgnore(), SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_ProductNonConformance_EscalationLevel", "EscalationLevel")>
    Public Property EscalationLevel() As EscalationLevel
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of EscalationLevel)("SE0085VMSModel.FK_ProductNonConformance_EscalationLevel", "EscalationLevel").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of EscalationLevel)("SE0085VMSModel.FK_ProductNonConformance_EscalationLevel", "EscalationLevel").Value = Value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMember()>
    Public Property EscalationLevelReference() As EntityReference(Of EscalationLevel)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of EscalationLevel)("SE0085VMSModel.FK_ProductNonConformance_EscalationLevel", "EscalationLevel")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of EscalationLevel)("SE0085VMSModel.FK_ProductNonConformance_EscalationLevel", "EscalationLevel", value)
            End If
        End Set
    End Property

#End Region

End Class
