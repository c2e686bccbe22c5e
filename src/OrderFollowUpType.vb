' Maps the SECTModel OrderFollowUpType entity onto an Entity Framework EntityObject so an object
' context can materialize, track and save it. CreateOrderFollowUpType fills the four non-nullable
' scalars through their public setters. Each setter runs a fixed sequence: partial Changing hook,
' ReportPropertyChanging, validate and store through StructuralObject.SetValidValue,
' ReportPropertyChanged, partial Changed hook. That sequence is how the change tracker and
' PropertyChanged listeners learn of every write. Scalar state lives in private backing fields,
' while the navigation properties keep no fields and resolve through the RelationshipManager to at
' most one Associate and to the OrderLineComment and OrderLineStat collections.
Imports System.Data.Objects.DataClasses

<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="SECTModel", Name:="OrderFollowUpType"), Global.System.Serializable(), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class OrderFollowUpType
    Inherits Global.System.Data.Objects.DataClasses.EntityObject

    #Region " Factory Method "

    ''' <summary>
    ''' Builds a detached instance with every property the model marks non-nullable already set;
    ''' OrderFwUpActive stays Nothing and no relationship is set. Each assignment goes through the
    ''' public setter, so passing Nothing for either string throws from SetValidValue before any
    ''' object is returned.
    ''' </summary>
    Public Shared Function CreateOrderFollowUpType(orderFwUpId As Integer, orderFwUpType As Integer, orderFwUpAbbrv As String, orderFwUpName As String) As OrderFollowUpType
        Dim newFollowUpType As OrderFollowUpType = New OrderFollowUpType
        ' The key setter acts only when the value differs from the field, which starts at 0, so
        ' CreateOrderFollowUpType(0, ...) leaves the key at 0 without raising any change
        ' notification.
        newFollowUpType.OrderFwUpId = orderFwUpId
        newFollowUpType.OrderFwUpType = orderFwUpType
        newFollowUpType.OrderFwUpAbbrv = orderFwUpAbbrv
        newFollowUpType.OrderFwUpName = orderFwUpName
        Return newFollowUpType
    End Function

    #End Region

    #Region " Primitive Properties "

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderFwUpId() As Integer
        Get
            Return _OrderFwUpId
        End Get
        Set
            ' The equality guard skips notification for a same-value write; the setters below have
            ' no guard and report a change even when the value written equals the one stored.
            If (_OrderFwUpId <> value) Then
                OnOrderFwUpIdChanging(value)
                ' Reported before the field is overwritten so the change tracker sees the value
                ' about to be replaced.
                ReportPropertyChanging("OrderFwUpId")
                _OrderFwUpId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OrderFwUpId")
                OnOrderFwUpIdChanged()
            End If
        End Set
    End Property
    Private _OrderFwUpId As Integer
    Partial Private Sub OnOrderFwUpIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnOrderFwUpIdChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderFwUpType() As Integer
        Get
            Return _OrderFwUpType
        End Get
        Set
            OnOrderFwUpTypeChanging(value)
            ReportPropertyChanging("OrderFwUpType")
            _OrderFwUpType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderFwUpType")
            OnOrderFwUpTypeChanged()
        End Set
    End Property
    Private _OrderFwUpType As Integer
    Partial Private Sub OnOrderFwUpTypeChanging(value As Integer)
    End Sub
    Partial Private Sub OnOrderFwUpTypeChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderFwUpAbbrv() As String
        Get
            Return _OrderFwUpAbbrv
        End Get
        Set
            OnOrderFwUpAbbrvChanging(value)
            ReportPropertyChanging("OrderFwUpAbbrv")
            ' Passing false as isNullable makes SetValidValue throw on Nothing, matching
            ' IsNullable:=false on the attribute; an empty string is accepted.
            _OrderFwUpAbbrv = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("OrderFwUpAbbrv")
            OnOrderFwUpAbbrvChanged()
        End Set
    End Property
    Private _OrderFwUpAbbrv As String
    Partial Private Sub OnOrderFwUpAbbrvChanging(value As String)
    End Sub
    Partial Private Sub OnOrderFwUpAbbrvChanged()
    End Sub

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderFwUpName() As String
        Get
            Return _OrderFwUpName
        End Get
        Set
            OnOrderFwUpNameChanging(value)
            ReportPropertyChanging("OrderFwUpName")
            _OrderFwUpName = StructuralObject.SetValidValue(value, false)
            ReportPropertyChanged("OrderFwUpName")
            OnOrderFwUpNameChanged()
        End Set
    End Property
    Private _OrderFwUpName As String
    Partial Private Sub OnOrderFwUpNameChanging(value As String)
    End Sub
    Partial Private Sub OnOrderFwUpNameChanged()
    End Sub

    ''' <summary>
    ''' The only nullable scalar in this entity; Nothing is stored as given, and the factory never
    ''' sets it.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderFwUpActive() As Global.System.Nullable(Of Boolean)
        Get
            Return _OrderFwUpActive
        End Get
        Set
            OnOrderFwUpActiveChanging(value)
            ReportPropertyChanging("OrderFwUpActive")
            _OrderFwUpActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OrderFwUpActive")
            OnOrderFwUpActiveChanged()
        End Set
    End Property
    Private _OrderFwUpActive As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnOrderFwUpActiveChanging(value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnOrderFwUpActiveChanged()
    End Sub

    #End Region


    #Region " Navigation Properties "

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop the XML and SOAP serializers from walking into related
    ''' entities, while DataMember still exposes the link to the data contract serializer, whose
    ''' IsReference setting on the class preserves shared and cyclic references.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderFollowUpType_OrderFwUpAssocId", "Associate"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Associate() As Associate
        Get
            ' No field backs this property: the related Associate is looked up by association and
            ' role name, which must match the SECTModel mapping exactly, and it is Nothing when no
            ' Associate is attached to this end.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderFollowUpType_OrderFwUpAssocId", "Associate").Value
        End Get
        Set(value As Associate)
            ' Assigning replaces the related Associate; assigning Nothing removes the link.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderFollowUpType_OrderFwUpAssocId", "Associate").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can call Load or read its EntityKey without
    ''' going through Value; Browsable(false) hides it from property grids.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AssociateReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Associate)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Associate)("SECTModel.FK_OrderFollowUpType_OrderFwUpAssocId", "Associate")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityReference(Of Associate))
            ' A Nothing assignment is ignored and the existing reference stays; a non-null
            ' reference is wired into this entity's relationship manager by
            ' InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Associate)("SECTModel.FK_OrderFollowUpType_OrderFwUpAssocId", "Associate", value)
            End If
        End Set
    End Property

    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineComment_OrderFollowUpTypeId", "OrderLineComment"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineComments() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineComment)
        Get
            ' Returns the collection the relationship manager holds for this end of
            ' FK_OrderLineComment_OrderFollowUpTypeId; Add and Remove on it create or break that
            ' relationship for this follow-up type.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderFollowUpTypeId", "OrderLineComment")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineComment))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineComment)("SECTModel.FK_OrderLineComment_OrderFollowUpTypeId", "OrderLineComment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same collection pattern for the OrderLineStat end of FK_OrderLineStat_OrderFollowUpType; a
    ''' Nothing value given to the setter is ignored rather than clearing the stats.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("SECTModel", "FK_OrderLineStat_OrderFollowUpType", "OrderLineStat"), Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OrderLineStats() As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineStat)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderFollowUpType", "OrderLineStat")
        End Get
        Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of OrderLineStat))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderLineStat)("SECTModel.FK_OrderLineStat_OrderFollowUpType", "OrderLineStat", value)
            End If
        End Set
    End Property

    #End Region


End Class
