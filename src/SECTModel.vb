' Defines two Entity Framework entity classes for the SECTModel conceptual model: Associate and
' AssocLookup, both derived from EntityObject. Every scalar setter wraps its field write between
' ReportPropertyChanging and ReportPropertyChanged, so the owning ObjectContext's change tracker
' sees each assignment. Navigation properties store nothing locally; they ask the entity's
' RelationshipManager for the collection or reference identified by a relationship name and a
' target role. Associate exposes the "many" ends as EntityCollection properties, and AssocLookup
' exposes its "one" ends both as a plain entity and as an EntityReference. Each class has a
' factory that fills the non-nullable members in one call.
Option Strict On

Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' DataContract with IsReference lets WCF serialize object graphs where an Associate and its
''' related entities point back at each other, without looping forever.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="SECTModel", Name:="Associate")> _
<DataContract(IsReference:=True)> _
Public Class Associate
    Inherits EntityObject
    ''' <summary>
    ''' Sets the four members declared IsNullable:=False, so a new entity can be saved without a
    ''' constraint error. Every nullable member stays Nothing. For example, CreateAssociate(5, 1024,
    ''' "A", "B") leaves AssocActive as Nothing, not False.
    ''' </summary>
    Public Shared Function CreateAssociate(assocId As Int32, assocEmpId As Int32, assocFirstName As String, assocLastName As String) As Associate
        Dim associate As New Associate
        associate.AssocId = assocId
        associate.AssocEmpId = assocEmpId
        associate.AssocFirstName = assocFirstName
        associate.AssocLastName = assocLastName
        Return associate
    End Function

    ''' <summary>
    ''' Entity key of Associate. The EntityKeyProperty flag is what the context uses to build the
    ''' EntityKey for identity resolution and attach.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property AssocId() As Int32
        Get
            Return Me._AssocId
        End Get
        Set(value As Int32)
            ' Unlike the other setters, the key setter skips the change notifications when the
            ' value is unchanged. Assigning 5 over 5 does nothing, while 5 to 6 raises both
            ' events. Any real key change still goes through ReportPropertyChanging, which the
            ' context can refuse for an entity it already tracks.
            If (Me._AssocId <> value) Then
                Me.ReportPropertyChanging("AssocId")
                ' The Int32 overload of SetValidValue just passes the value through. The call
                ' keeps this setter in the same shape as the nullable and string setters.
                Me._AssocId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It defaults to 0 until the factory or a materializing query
    ''' assigns it.
    ''' </summary>
    Private _AssocId As Int32

    ''' <summary>
    ''' This setter has no equality check. Assigning the current value still raises both
    ''' notifications and can mark the property modified.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property AssocEmpId() As Int32
        Get
            Return Me._AssocEmpId
        End Get
        Set(value As Int32)
            ' ReportPropertyChanging must come before the field write so the tracker can capture
            ' the original value. Reversing these calls would record the new value as the original
            ' one.
            Me.ReportPropertyChanging("AssocEmpId")
            Me._AssocEmpId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocEmpId")
        End Set
    End Property
    Private _AssocEmpId As Int32

    ''' <summary>
    ''' Optional column. A Nothing value is stored as-is and maps to database NULL.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocLaborName() As String
        Get
            Return Me._AssocLaborName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocLaborName")
            ' The True argument tells SetValidValue that Nothing is allowed for this string.
            Me._AssocLaborName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property AssocFirstName() As String
        Get
            Return Me._AssocFirstName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocFirstName")
            ' The False argument makes SetValidValue throw a ConstraintException when Nothing is
            ' assigned. This enforces the non-nullable first name at assignment time rather than
            ' only at save time.
            Me._AssocFirstName = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("AssocFirstName")
        End Set
    End Property
    Private _AssocFirstName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property AssocLastName() As String
        Get
            Return Me._AssocLastName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocLastName")
            ' Same non-null rule as AssocFirstName. Assigning Nothing throws before the field
            ' changes, but ReportPropertyChanging has already been raised by then.
            Me._AssocLastName = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("AssocLastName")
        End Set
    End Property
    Private _AssocLastName As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocLogin() As String
        Get
            Return Me._AssocLogin
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocLogin")
            Me._AssocLogin = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocSESA() As String
        Get
            Return Me._AssocSESA
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocSESA")
            Me._AssocSESA = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String

    ''' <summary>
    ''' Stored as a nullable 64-bit value, so "no value" (Nothing) is kept apart from 0.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocUserPriv() As Nullable(Of Long)
        Get
            Return Me._AssocUserPriv
        End Get
        Set(value As Nullable(Of Long))
            Me.ReportPropertyChanging("AssocUserPriv")
            ' The Nullable(Of Long) overload of SetValidValue accepts Nothing, matching
            ' IsNullable:=True in the attribute.
            Me._AssocUserPriv = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocUserPriv")
        End Set
    End Property
    Private _AssocUserPriv As Nullable(Of Long)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocEmail() As String
        Get
            Return Me._AssocEmail
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocEmail")
            Me._AssocEmail = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String

    ''' <summary>
    ''' A three-state flag: Nothing, False and True are distinct. Callers testing it must handle
    ''' Nothing explicitly, because a plain If on a Nothing value does not take the True branch.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocQCInsp() As Nullable(Of Boolean)
        Get
            Return Me._AssocQCInsp
        End Get
        Set(value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("AssocQCInsp")
            Me._AssocQCInsp = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Nullable(Of Boolean)

    ''' <summary>
    ''' Also tri-state. A row read with NULL here is neither active nor inactive as far as this
    ''' property is concerned.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocActive() As Nullable(Of Boolean)
        Get
            Return Me._AssocActive
        End Get
        Set(value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("AssocActive")
            Me._AssocActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocPhone() As String
        Get
            Return Me._AssocPhone
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocPhone")
            Me._AssocPhone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocExt() As String
        Get
            Return Me._AssocExt
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocExt")
            Me._AssocExt = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP serialization, which
    ''' cannot handle the cycles. DataMember still includes it in DataContract serialization, where
    ''' IsReference handles the back-pointers.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SECTModel", "FK_AssocAssigned_Associates", "AssocAssigned")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property AssocAssigneds() As EntityCollection(Of AssocAssigned)
        Get
            ' The string passed here must be the namespace-qualified relationship name plus the
            ' target role. A mismatch with the model's association makes RelationshipManager fail
            ' at run time rather than at compile time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AssocAssigned)("SECTModel.FK_AssocAssigned_Associates", "AssocAssigned")
        End Get
        Set(value As EntityCollection(Of AssocAssigned))
            ' Nothing is ignored, so a serializer that assigns an empty member cannot detach the
            ' existing related collection.
            If value IsNot Nothing Then
                ' Hands a non-null collection, typically one rebuilt by deserialization, to the
                ' relationship manager. After this, the getter returns that collection.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AssocAssigned)("SECTModel.FK_AssocAssigned_Associates", "AssocAssigned", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationProperty("SECTModel", "FK_AssocLookup_Associates", "AssocLookup")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property AssocLookups() As EntityCollection(Of AssocLookup)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AssocLookup)("SECTModel.FK_AssocLookup_Associates", "AssocLookup")
        End Get
        Set(value As EntityCollection(Of AssocLookup))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AssocLookup)("SECTModel.FK_AssocLookup_Associates", "AssocLookup", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationProperty("SECTModel", "FK_OrdLineAssocAssigned_Associates", "OrdLineAssocAssigned")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property OrdLineAssocAssigneds() As EntityCollection(Of OrdLineAssocAssigned)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdLineAssocAssigned)("SECTModel.FK_OrdLineAssocAssigned_Associates", "OrdLineAssocAssigned")
        End Get
        Set(value As EntityCollection(Of OrdLineAssocAssigned))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdLineAssocAssigned)("SECTModel.FK_OrdLineAssocAssigned_Associates", "OrdLineAssocAssigned", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationProperty("SECTModel", "FK_OrderFollowUpType_OrderFwUpAssocId", "OrderFollowUpType")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property OrderFollowUpTypes() As EntityCollection(Of OrderFollowUpType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderFollowUpType)("SECTModel.FK_OrderFollowUpType_OrderFwUpAssocId", "OrderFollowUpType")
        End Get
        Set(value As EntityCollection(Of OrderFollowUpType))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderFollowUpType)("SECTModel.FK_OrderFollowUpType_OrderFwUpAssocId", "OrderFollowUpType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Associate has two separate relationships to OrderLineComment: this one on the follow-up
    ''' associate column and OrderLineCommentsUpd on the update associate column. The relationship
    ''' name, not the type, decides which set of comments is returned.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SECTModel", "FK_OrderLineComment_OrderLineCmtFwUpAssocId", "OrderLineComment")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property OrderLineCommentsFwUp() As EntityCollection(Of OrderLineComment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderLineCmtFwUpAssocId", "OrderLineComment")
        End Get
        Set(value As EntityCollection(Of OrderLineComment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderLineCmtFwUpAssocId", "OrderLineComment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same comment type as OrderLineCommentsFwUp, reached through the update-associate foreign
    ''' key. A comment may appear in both collections if both columns point at the same associate.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SECTModel", "FK_OrderLineComment_OrderLineUpdAssocId", "OrderLineComment")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property OrderLineCommentsUpd() As EntityCollection(Of OrderLineComment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderLineUpdAssocId", "OrderLineComment")
        End Get
        Set(value As EntityCollection(Of OrderLineComment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderLineUpdAssocId", "OrderLineComment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follow-up side of the two OrderLineStat relationships, selected by the FwUp relationship
    ''' name.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SECTModel", "FK_OrderLineStat_OrderLineStatFwUpAssocId", "OrderLineStat")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property OrderLineStatsFwUp() As EntityCollection(Of OrderLineStat)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderLineStatFwUpAssocId", "OrderLineStat")
        End Get
        Set(value As EntityCollection(Of OrderLineStat))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderLineStatFwUpAssocId", "OrderLineStat", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Update side of the two OrderLineStat relationships. Swapping the relationship strings
    ''' between these two properties would silently return the other set of rows.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SECTModel", "FK_OrderLineStat_OrderLineUpdAssocId", "OrderLineStat")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property OrderLineStatsUpd() As EntityCollection(Of OrderLineStat)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderLineUpdAssocId", "OrderLineStat")
        End Get
        Set(value As EntityCollection(Of OrderLineStat))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderLineUpdAssocId", "OrderLineStat", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' Entity on the many side of FK_AssocLookup_Associates and FK_AssocLookup_AssocAssignType. Each
''' instance links at most one Associate and one AssocAssignType.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="SECTModel", Name:="AssocLookup")> _
<DataContract(IsReference:=True)> _
Public Class AssocLookup
    Inherits EntityObject

    ''' <summary>
    ''' Sets only the key and the required lookup field. AssocLookupActive and both references are
    ''' left unset until assigned or loaded.
    ''' </summary>
    Public Shared Function CreateAssocLookup(assocLookupId As Int32, assocLookupField As String) As AssocLookup
        Dim assocLookup As New AssocLookup
        assocLookup.AssocLookupId = assocLookupId
        assocLookup.AssocLookupField = assocLookupField
        Return assocLookup
    End Function

    ''' <summary>
    ''' Key of AssocLookup, guarded by the same equality check as Associate.AssocId.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property AssocLookupId() As Int32
        Get
            Return Me._AssocLookupId
        End Get
        Set(value As Int32)
            ' Skipping equal values keeps a re-assignment of the same key from raising change
            ' events on a tracked entity.
            If (Me._AssocLookupId <> value) Then
                Me.ReportPropertyChanging("AssocLookupId")
                Me._AssocLookupId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocLookupId")
            End If
        End Set
    End Property
    Private _AssocLookupId As Int32

    ''' <summary>
    ''' Required string. The False passed to SetValidValue below rejects Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property AssocLookupField() As String
        Get
            Return Me._AssocLookupField
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("AssocLookupField")
            ' Throws a ConstraintException on Nothing, after ReportPropertyChanging has already
            ' been called.
            Me._AssocLookupField = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("AssocLookupField")
        End Set
    End Property
    Private _AssocLookupField As String

    ''' <summary>
    ''' Nullable flag; Nothing, False and True are three separate states.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property AssocLookupActive() As Nullable(Of Boolean)
        Get
            Return Me._AssocLookupActive
        End Get
        Set(value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("AssocLookupActive")
            Me._AssocLookupActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocLookupActive")
        End Set
    End Property
    Private _AssocLookupActive As Nullable(Of Boolean)

    ''' <summary>
    ''' Convenience view of the single related AssocAssignType. It returns the Value of the
    ''' reference below, so it is Nothing when the related entity has not been loaded or attached.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <EdmRelationshipNavigationProperty("SECTModel", "FK_AssocLookup_AssocAssignType", "AssocAssignType")> _
    <DataMember()> _
    Public Property AssocAssignType() As AssocAssignType
        Get
            ' Reading Value does not query the database by itself. If the related row was not
            ' included or loaded, the result is Nothing even when a foreign key exists.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssocAssignType)("SECTModel.FK_AssocLookup_AssocAssignType", "AssocAssignType").Value
        End Get
        Set(value As AssocAssignType)
            ' Assigning an entity creates the relationship in the context, and assigning Nothing
            ' removes it. The change is tracked like a scalar edit.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssocAssignType)("SECTModel.FK_AssocLookup_AssocAssignType", "AssocAssignType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, for Load, IsLoaded or EntityKey access. Browsable(False)
    ''' hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMember()> _
    Public Property AssocAssignTypeReference() As EntityReference(Of AssocAssignType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AssocAssignType)("SECTModel.FK_AssocLookup_AssocAssignType", "AssocAssignType")
        End Get
        Set(value As EntityReference(Of AssocAssignType))
            ' As with the collections, Nothing is ignored. Only a non-null reference, such as one
            ' rebuilt by deserialization, replaces the managed reference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AssocAssignType)("SECTModel.FK_AssocLookup_AssocAssignType", "AssocAssignType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single-valued end of FK_AssocLookup_Associates. It is the inverse of Associate.AssocLookups,
    ''' so setting it also changes that collection once both ends are tracked by the same context.
    ''' </summary>
    <EdmRelationshipNavigationProperty("SECTModel", "FK_AssocLookup_Associates", "Associate")> _
    <DataMember()> _
    <XmlIgnore()> _
    <SoapIgnore()> _
    Public Property Associate() As Associate
        Get
            ' Returns Nothing until the Associate is loaded, for example through
            ' AssociateReference.Load or an Include in the query.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_AssocLookup_Associates", "Associate").Value
        End Get
        Set(value As Associate)
            ' Assigning an Associate here adds this lookup to that associate's AssocLookups
            ' collection through the shared relationship manager.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_AssocLookup_Associates", "Associate").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference object behind Associate; it can carry an EntityKey even while its Value is still
    ''' Nothing.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMember()> _
    Public Property AssociateReference() As EntityReference(Of Associate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_AssocLookup_Associates", "Associate")
        End Get
        Set(value As EntityReference(Of Associate))
            ' Nothing leaves the current reference in place rather than clearing the relationship.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_AssocLookup_Associates", "Associate", value)
            End If
        End Set
    End Property
End Class
