Option Strict Off
Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Xml.Serialization


''' <summary>
''' The entity key is composite: UserPrivId, UserPriv02, AssocId, AssocEmpId, AssocFirstName and
''' AssocLastName must all match for two rows to be the same entity, so rows differing only in a
''' name are distinct entities. IsReference true makes the data contract serializer write a
''' shared instance once and refer back to it, so a graph that reaches the same object twice
''' neither repeats it nor recurses endlessly.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="PVUserPrivVw"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class PVUserPrivVw
    Inherits EntityObject
    
    '''<summary>
    '''Create a new PVUserPrivVw object.
    '''</summary>
    '''<param name="userPrivId">Initial value of the UserPrivId property.</param>
    '''<param name="userPriv02">Initial value of the UserPriv02 property.</param>
    '''<param name="assocId">Initial value of the AssocId property.</param>
    '''<param name="assocEmpId">Initial value of the AssocEmpId property.</param>
    '''<param name="assocFirstName">Initial value of the AssocFirstName property.</param>
    '''<param name="assocLastName">Initial value of the AssocLastName property.</param>
    Public Shared Function CreatePVUserPrivVw(ByVal userPrivId As Integer, ByVal userPriv02 As Long, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As PVUserPrivVw
        ' The factory sets exactly the six key members; every nullable member stays Nothing
        ' until assigned. On a fresh object a key argument equal to the field's default trips
        ' the equality guard, so no change notices are raised for it.
        Dim pVUserPrivVw As New PVUserPrivVw
        pVUserPrivVw.UserPrivId = userPrivId
        pVUserPrivVw.UserPriv02 = userPriv02
        pVUserPrivVw.AssocId = assocId
        pVUserPrivVw.AssocEmpId = assocEmpId
        pVUserPrivVw.AssocFirstName = assocFirstName
        pVUserPrivVw.AssocLastName = assocLastName
        Return pVUserPrivVw
    End Function
    
    '''<summary>
    '''There are no comments for Property UserPrivId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserPrivId() As Integer
        Get
            Return Me._UserPrivId
        End Get
        Set
            ' The equality guard matters because this is a key member. Once the entity is
            ' attached, reporting a change to a key makes Entity Framework throw, so only a
            ' real change may reach ReportPropertyChanging. Assigning the current value again
            ' passes without effect.
            If (Me._UserPrivId <> value) Then
                ' ReportPropertyChanging must run before the field is written so the change
                ' tracker can capture the old value. Swapping the order would record the new
                ' value as the original.
                Me.ReportPropertyChanging("UserPrivId")
                ' For value types SetValidValue hands the value back unchanged; only the
                ' string overloads with a nullability flag can reject input.
                Me._UserPrivId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UserPrivId")
            End If
        End Set
    End Property
    Private _UserPrivId As Integer
    
    '''<summary>
    '''There are no comments for Property UserPriv01 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserPriv01() As Global.System.Nullable(Of Long)
        Get
            Return Me._UserPriv01
        End Get
        Set
            ' Non-key setters have no equality guard. Assigning the value the property already
            ' holds still raises both notices and marks the property modified for the next
            ' save.
            Me.ReportPropertyChanging("UserPriv01")
            Me._UserPriv01 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserPriv01")
        End Set
    End Property
    Private _UserPriv01 As Global.System.Nullable(Of Long)
    
    '''<summary>
    '''There are no comments for Property UserPriv02 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserPriv02() As Long
        Get
            Return Me._UserPriv02
        End Get
        Set
            ' UserPriv02 is a key member although its siblings UserPriv01 and UserPriv03 are
            ' nullable non-keys. Writing a different value to an attached instance makes
            ' Entity Framework throw.
            If (Me._UserPriv02 <> value) Then
                Me.ReportPropertyChanging("UserPriv02")
                Me._UserPriv02 = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UserPriv02")
            End If
        End Set
    End Property
    ''' <summary>
    ''' With Option Strict Off an Integer assigned here widens to Long without loss.
    ''' </summary>
    Private _UserPriv02 As Long
    
    '''<summary>
    '''There are no comments for Property UserPriv03 in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UserPriv03() As Global.System.Nullable(Of Long)
        Get
            Return Me._UserPriv03
        End Get
        Set
            Me.ReportPropertyChanging("UserPriv03")
            Me._UserPriv03 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserPriv03")
        End Set
    End Property
    Private _UserPriv03 As Global.System.Nullable(Of Long)
    
    '''<summary>
    '''There are no comments for Property AssocId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            If (Me._AssocId <> value) Then
                Me.ReportPropertyChanging("AssocId")
                ' This is the same guard as UserPrivId: AssocId is a key member, so only a
                ' real change may report.
                Me._AssocId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Integer
    
    '''<summary>
    '''There are no comments for Property AssocEmpId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocEmpId() As Integer
        Get
            Return Me._AssocEmpId
        End Get
        Set
            If (Me._AssocEmpId <> value) Then
                Me.ReportPropertyChanging("AssocEmpId")
                Me._AssocEmpId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer
    
    '''<summary>
    '''There are no comments for Property AssocLaborName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocLaborName() As String
        Get
            Return Me._AssocLaborName
        End Get
        Set
            Me.ReportPropertyChanging("AssocLaborName")
            ' Passing true lets Nothing through, matching IsNullable true on this column.
            Me._AssocLaborName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As String
    
    '''<summary>
    '''There are no comments for Property AssocFirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocFirstName() As String
        Get
            Return Me._AssocFirstName
        End Get
        Set
            If (Me._AssocFirstName <> value) Then
                Me.ReportPropertyChanging("AssocFirstName")
                ' Passing false makes SetValidValue throw on Nothing, matching IsNullable
                ' false. The guard above decides first whether this line runs at all.
                Me._AssocFirstName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As String
    
    '''<summary>
    '''There are no comments for Property AssocLogin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocLogin() As String
        Get
            Return Me._AssocLogin
        End Get
        Set
            Me.ReportPropertyChanging("AssocLogin")
            Me._AssocLogin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String
    
    '''<summary>
    '''There are no comments for Property AssocSESA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocSESA() As String
        Get
            Return Me._AssocSESA
        End Get
        Set
            Me.ReportPropertyChanging("AssocSESA")
            Me._AssocSESA = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String
    
    '''<summary>
    '''There are no comments for Property AssocLastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocLastName() As String
        Get
            Return Me._AssocLastName
        End Get
        Set
            If (Me._AssocLastName <> value) Then
                Me.ReportPropertyChanging("AssocLastName")
                Me._AssocLastName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As String
    
    '''<summary>
    '''There are no comments for Property AssocEmail in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocEmail() As String
        Get
            Return Me._AssocEmail
        End Get
        Set
            Me.ReportPropertyChanging("AssocEmail")
            Me._AssocEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String
    
    '''<summary>
    '''There are no comments for Property AssocQCInsp in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocQCInsp() As Global.System.Nullable(Of Boolean)
        Get
            ' There are three states: True, False and Nothing. A VB If on a Nothing value
            ' takes the False branch, so an unset flag and False are not told apart there.
            Return Me._AssocQCInsp
        End Get
        Set
            Me.ReportPropertyChanging("AssocQCInsp")
            Me._AssocQCInsp = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property AssocActive in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocActive() As Global.System.Nullable(Of Boolean)
        Get
            ' Like AssocQCInsp, Nothing behaves as False in a VB If, so callers needing to
            ' tell unset from inactive must test HasValue.
            Return Me._AssocActive
        End Get
        Set
            Me.ReportPropertyChanging("AssocActive")
            Me._AssocActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property AssocPhone in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocPhone() As String
        Get
            Return Me._AssocPhone
        End Get
        Set
            Me.ReportPropertyChanging("AssocPhone")
            Me._AssocPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As String
    
    '''<summary>
    '''There are no comments for Property AssocExt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocExt() As String
        Get
            Return Me._AssocExt
        End Get
        Set
            Me.ReportPropertyChanging("AssocExt")
            Me._AssocExt = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String
    
    '''<summary>
    '''There are no comments for Property AssocUserPriv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocUserPriv() As Global.System.Nullable(Of Long)
        Get
            ' This nullable Long is separate from the UserPriv key columns. Nothing means no
            ' value; it is not the same as 0.
            Return Me._AssocUserPriv
        End Get
        Set
            Me.ReportPropertyChanging("AssocUserPriv")
            Me._AssocUserPriv = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocUserPriv")
        End Set
    End Property
    Private _AssocUserPriv As Global.System.Nullable(Of Long)
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCAssocPV"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class QCAssocPV
    Inherits EntityObject
    
    '''<summary>
    '''Create a new QCAssocPV object.
    '''</summary>
    '''<param name="qCAssocPVId">Initial value of the QCAssocPVId property.</param>
    '''<param name="assocId">Initial value of the AssocId property.</param>
    Public Shared Function CreateQCAssocPV(ByVal qCAssocPVId As Integer, ByVal assocId As Integer) As QCAssocPV
        ' Only the key and the non-nullable AssocId are set. The ProductVerification link
        ' starts empty and must be assigned separately before a save that needs it.
        Dim qCAssocPV As New QCAssocPV
        qCAssocPV.QCAssocPVId = qCAssocPVId
        qCAssocPV.AssocId = assocId
        Return qCAssocPV
    End Function
    
    '''<summary>
    '''There are no comments for Property QCAssocPVId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCAssocPVId() As Integer
        Get
            Return Me._QCAssocPVId
        End Get
        Set
            If (Me._QCAssocPVId <> value) Then
                ' QCAssocPVId is this entity's whole key. Changing it on an attached instance
                ' throws, so a new key needs a new object.
                Me.ReportPropertyChanging("QCAssocPVId")
                Me._QCAssocPVId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("QCAssocPVId")
            End If
        End Set
    End Property
    Private _QCAssocPVId As Integer
    
    '''<summary>
    '''There are no comments for Property AssocId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            ' AssocId is not part of this entity's key, so it has no guard and may be
            ' reassigned on an attached instance. Each assignment marks it modified, even with
            ' an unchanged value.
            Me.ReportPropertyChanging("AssocId")
            Me._AssocId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocId")
        End Set
    End Property
    Private _AssocId As Integer
    
    '''<summary>
    '''There are no comments for ProductVerification in the schema.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCAssocPV_ProductVerification", "ProductVerification"),  _
     DataMemberAttribute(),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute()>  _
    Public Property ProductVerification() As ProductVerification
        Get
            ' Value is Nothing when no related ProductVerification is attached or loaded, so
            ' callers must check before dereferencing. XmlIgnore and SoapIgnore keep XML and
            ' SOAP serializers from following into the related entity, while DataMember still
            ' includes it for data contract serialization.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_QCAssocPV_ProductVerification", "ProductVerification").Value
        End Get
        Set
            ' Assigning Nothing here removes the link; assigning an entity replaces whichever
            ' one was linked before.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_QCAssocPV_ProductVerification", "ProductVerification").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ProductVerification in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProductVerificationReference() As EntityReference(Of ProductVerification)
        Get
            ' This always returns a reference object, even when it holds no entity. Callers
            ' can test IsLoaded or call Load on it without a null check.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_QCAssocPV_ProductVerification", "ProductVerification")
        End Get
        Set
            ' Nothing is ignored rather than clearing the link, so this setter can never
            ' detach a ProductVerification. Set ProductVerification to Nothing for that.
            If (Not (value) Is Nothing) Then
                ' The reference passed in becomes this entity's ProductVerificationReference.
                ' The link then follows whatever that reference holds.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProductVerification)("SE0085VMSModel.FK_QCAssocPV_ProductVerification", "ProductVerification", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCAssocPVAssignedVw"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class QCAssocPVAssignedVw
    Inherits EntityObject
    
    '''<summary>
    '''Create a new QCAssocPVAssignedVw object.
    '''</summary>
    '''<param name="qCAssocPVId">Initial value of the QCAssocPVId property.</param>
    '''<param name="prodVerId">Initial value of the ProdVerId property.</param>
    '''<param name="assocId">Initial value of the AssocId property.</param>
    '''<param name="assocEmpId">Initial value of the AssocEmpId property.</param>
    '''<param name="assocFirstName">Initial value of the AssocFirstName property.</param>
    '''<param name="assocLastName">Initial value of the AssocLastName property.</param>
    Public Shared Function CreateQCAssocPVAssignedVw(ByVal qCAssocPVId As Integer, ByVal prodVerId As Integer, ByVal assocId As Integer, ByVal assocEmpId As Integer, ByVal assocFirstName As String, ByVal assocLastName As String) As QCAssocPVAssignedVw
        ' The key is composite over QCAssocPVId, ProdVerId, AssocId, AssocEmpId,
        ' AssocFirstName and AssocLastName. All six are set here, and all six must match for
        ' two rows to be the same entity.
        Dim qCAssocPVAssignedVw As New QCAssocPVAssignedVw
        qCAssocPVAssignedVw.QCAssocPVId = qCAssocPVId
        qCAssocPVAssignedVw.ProdVerId = prodVerId
        qCAssocPVAssignedVw.AssocId = assocId
        qCAssocPVAssignedVw.AssocEmpId = assocEmpId
        qCAssocPVAssignedVw.AssocFirstName = assocFirstName
        qCAssocPVAssignedVw.AssocLastName = assocLastName
        Return qCAssocPVAssignedVw
    End Function
    
    '''<summary>
    '''There are no comments for Property QCAssocPVId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCAssocPVId() As Integer
        Get
            Return Me._QCAssocPVId
        End Get
        Set
            ' This is the same key guard as on the other key members: a differing value on an
            ' attached instance throws at ReportPropertyChanging.
            If (Me._QCAssocPVId <> value) Then
                Me.ReportPropertyChanging("QCAssocPVId")
                Me._QCAssocPVId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("QCAssocPVId")
            End If
        End Set
    End Property
    Private _QCAssocPVId As Integer
    
    '''<summary>
    '''There are no comments for Property ProdVerId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProdVerId() As Integer
        Get
            Return Me._ProdVerId
        End Get
        Set
            ' ProdVerId is a plain key value here with no navigation property behind it, so
            ' changing it does not move any relationship.
            If (Me._ProdVerId <> value) Then
                Me.ReportPropertyChanging("ProdVerId")
                Me._ProdVerId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProdVerId")
            End If
        End Set
    End Property
    Private _ProdVerId As Integer
    
    '''<summary>
    '''There are no comments for Property AssocId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocId() As Integer
        Get
            Return Me._AssocId
        End Get
        Set
            If (Me._AssocId <> value) Then
                Me.ReportPropertyChanging("AssocId")
                Me._AssocId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocId")
            End If
        End Set
    End Property
    Private _AssocId As Integer
    
    '''<summary>
    '''There are no comments for Property AssocEmpId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocEmpId() As Integer
        Get
            Return Me._AssocEmpId
        End Get
        Set
            If (Me._AssocEmpId <> value) Then
                Me.ReportPropertyChanging("AssocEmpId")
                Me._AssocEmpId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("AssocEmpId")
            End If
        End Set
    End Property
    Private _AssocEmpId As Integer
    
    '''<summary>
    '''There are no comments for Property AssocLaborName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocLaborName() As String
        Get
            Return Me._AssocLaborName
        End Get
        Set
            Me.ReportPropertyChanging("AssocLaborName")
            ' Nullable string columns pass true so Nothing is stored as is.
            Me._AssocLaborName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocLaborName")
        End Set
    End Property
    Private _AssocLaborName As String
    
    '''<summary>
    '''There are no comments for Property AssocFirstName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocFirstName() As String
        Get
            Return Me._AssocFirstName
        End Get
        Set
            If (Me._AssocFirstName <> value) Then
                Me.ReportPropertyChanging("AssocFirstName")
                ' Passing false rejects Nothing for this key name once the guard lets the
                ' assignment through.
                Me._AssocFirstName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssocFirstName")
            End If
        End Set
    End Property
    Private _AssocFirstName As String
    
    '''<summary>
    '''There are no comments for Property AssocLogin in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocLogin() As String
        Get
            Return Me._AssocLogin
        End Get
        Set
            Me.ReportPropertyChanging("AssocLogin")
            Me._AssocLogin = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocLogin")
        End Set
    End Property
    Private _AssocLogin As String
    
    '''<summary>
    '''There are no comments for Property AssocSESA in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocSESA() As String
        Get
            Return Me._AssocSESA
        End Get
        Set
            Me.ReportPropertyChanging("AssocSESA")
            Me._AssocSESA = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocSESA")
        End Set
    End Property
    Private _AssocSESA As String
    
    '''<summary>
    '''There are no comments for Property AssocLastName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssocLastName() As String
        Get
            Return Me._AssocLastName
        End Get
        Set
            If (Me._AssocLastName <> value) Then
                Me.ReportPropertyChanging("AssocLastName")
                Me._AssocLastName = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("AssocLastName")
            End If
        End Set
    End Property
    Private _AssocLastName As String
    
    '''<summary>
    '''There are no comments for Property AssocEmail in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocEmail() As String
        Get
            Return Me._AssocEmail
        End Get
        Set
            Me.ReportPropertyChanging("AssocEmail")
            Me._AssocEmail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocEmail")
        End Set
    End Property
    Private _AssocEmail As String
    
    '''<summary>
    '''There are no comments for Property AssocQCInsp in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocQCInsp() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._AssocQCInsp
        End Get
        Set
            Me.ReportPropertyChanging("AssocQCInsp")
            Me._AssocQCInsp = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocQCInsp")
        End Set
    End Property
    Private _AssocQCInsp As Global.System.Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property AssocActive in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocActive() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._AssocActive
        End Get
        Set
            Me.ReportPropertyChanging("AssocActive")
            Me._AssocActive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssocActive")
        End Set
    End Property
    Private _AssocActive As Global.System.Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for Property AssocPhone in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocPhone() As String
        Get
            Return Me._AssocPhone
        End Get
        Set
            Me.ReportPropertyChanging("AssocPhone")
            Me._AssocPhone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocPhone")
        End Set
    End Property
    Private _AssocPhone As String
    
    '''<summary>
    '''There are no comments for Property AssocExt in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AssocExt() As String
        Get
            Return Me._AssocExt
        End Get
        Set
            Me.ReportPropertyChanging("AssocExt")
            Me._AssocExt = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssocExt")
        End Set
    End Property
    Private _AssocExt As String
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="QCProgramLevel1"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class QCProgramLevel1
    Inherits EntityObject
    
    '''<summary>
    '''Create a new QCProgramLevel1 object.
    '''</summary>
    '''<param name="qCProgL1Id">Initial value of the QCProgL1Id property.</param>
    '''<param name="assemLineId">Initial value of the AssemLineId property.</param>
    '''<param name="qCProgL1Abbrv">Initial value of the QCProgL1Abbrv property.</param>
    '''<param name="qCProgL1Name">Initial value of the QCProgL1Name property.</param>
    '''<param name="qCProgL1Value">Initial value of the QCProgL1Value property.</param>
    Public Shared Function CreateQCProgramLevel1(ByVal qCProgL1Id As Integer, ByVal assemLineId As Integer, ByVal qCProgL1Abbrv As String, ByVal qCProgL1Name As String, ByVal qCProgL1Value As Byte) As QCProgramLevel1
        ' The Abbrv and Name setters have no equality guard and reject Nothing, so passing
        ' Nothing for either makes this factory throw. The Byte parameter limits the value to
        ' 0 through 255. QCProgL1Active stays Nothing and the QCProgramLevel2 collection
        ' starts empty.
        Dim qCProgramLevel1 As New QCProgramLevel1
        qCProgramLevel1.QCProgL1Id = qCProgL1Id
        qCProgramLevel1.AssemLineId = assemLineId
        qCProgramLevel1.QCProgL1Abbrv = qCProgL1Abbrv
        qCProgramLevel1.QCProgL1Name = qCProgL1Name
        ' Under Option Strict Off, a caller passing an Integer above 255 fails here with an
        ' OverflowException during conversion, before the setter is reached.
        qCProgramLevel1.QCProgL1Value = qCProgL1Value
        Return qCProgramLevel1
    End Function
    
    '''<summary>
    '''There are no comments for Property QCProgL1Id in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL1Id() As Integer
        Get
            Return Me._QCProgL1Id
        End Get
        Set
            ' QCProgL1Id is the only key member of this entity. Once the entity is attached,
            ' only an unchanged value can be assigned without an exception.
            If (Me._QCProgL1Id <> value) Then
                Me.ReportPropertyChanging("QCProgL1Id")
                Me._QCProgL1Id = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("QCProgL1Id")
            End If
        End Set
    End Property
    Private _QCProgL1Id As Integer
    
    '''<summary>
    '''There are no comments for Property AssemLineId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AssemLineId() As Integer
        Get
            Return Me._AssemLineId
        End Get
        Set
            ' AssemLineId is required but not a key, so it can be reassigned on an attached
            ' entity. Each assignment marks it modified even when the value is unchanged.
            Me.ReportPropertyChanging("AssemLineId")
            Me._AssemLineId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AssemLineId")
        End Set
    End Property
    Private _AssemLineId As Integer
    
    '''<summary>
    '''There are no comments for Property QCProgL1Abbrv in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL1Abbrv() As String
        Get
            Return Me._QCProgL1Abbrv
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL1Abbrv")
            ' SetValidValue with false throws on Nothing. A Nothing assignment therefore fails
            ' after ReportPropertyChanging has already run, the field keeps its old value and
            ' ReportPropertyChanged is never raised.
            Me._QCProgL1Abbrv = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("QCProgL1Abbrv")
        End Set
    End Property
    Private _QCProgL1Abbrv As String
    
    '''<summary>
    '''There are no comments for Property QCProgL1Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL1Name() As String
        Get
            Return Me._QCProgL1Name
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL1Name")
            ' As with QCProgL1Abbrv, Nothing throws here after the changing notice has been
            ' raised, and the old name is kept.
            Me._QCProgL1Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("QCProgL1Name")
        End Set
    End Property
    Private _QCProgL1Name As String
    
    '''<summary>
    '''There are no comments for Property QCProgL1Value in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property QCProgL1Value() As Byte
        Get
            Return Me._QCProgL1Value
        End Get
        Set
            ' A Byte holds 0 through 255. Under Option Strict Off an Integer argument compiles
            ' without a cast, so assigning 300 fails at run time with an OverflowException
            ' during the conversion, before this setter runs.
            Me.ReportPropertyChanging("QCProgL1Value")
            Me._QCProgL1Value = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QCProgL1Value")
        End Set
    End Property
    Private _QCProgL1Value As Byte
    
    '''<summary>
    '''There are no comments for Property QCProgL1Active in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property QCProgL1Active() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._QCProgL1Active
        End Get
        Set
            Me.ReportPropertyChanging("QCProgL1Active")
            ' Nothing, True and False are all allowed. A VB If treats Nothing as False, so an
            ' unset flag reads as inactive there.
            Me._QCProgL1Active = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QCProgL1Active")
        End Set
    End Property
    Private _QCProgL1Active As Global.System.Nullable(Of Boolean)
    
    '''<summary>
    '''There are no comments for QCProgramLevel2 in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SE0085VMSModel", "FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel2"),  _
     SoapIgnoreAttribute()>  _
    Public Property QCProgramLevel2() As EntityCollection(Of QCProgramLevel2)
        Get
            ' GetRelatedCollection returns a collection even when there are no children, so
            ' callers get an empty collection rather than Nothing. XmlIgnore and SoapIgnore
            ' keep XML and SOAP serializers out of the children, while DataMember keeps them
            ' in data contract output.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of QCProgramLevel2)("SE0085VMSModel.FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel2")
        End Get
        Set
            ' Nothing is ignored, so this setter cannot clear the children. To drop children,
            ' remove them from the collection itself.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedCollection attaches an existing collection object to this
                ' entity instead of copying its items one by one.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of QCProgramLevel2)("SE0085VMSModel.FK_QCProgramLevel2_QCProgramLevel1", "QCProgramLevel2", value)
            End If
        End Set
    End Property
    
End Class
