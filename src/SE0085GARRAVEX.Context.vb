Imports System.Data.EntityClient
Imports System.Data.Objects

''' <summary>
''' This class is the unit of work over the quality database. An instance tracks every entity it
''' loads or is handed, and writes pending inserts, updates and deletes only when SaveChanges is
''' called. An instance is not meant to be shared between threads: neither the lazy set properties
''' below nor the base class take any lock. Use one instance per unit of work and dispose it
''' afterwards.
''' </summary>
Public Class SE0085VMSEntities
    Inherits ObjectContext

    #Region " Extension Code "
    ''' <summary>
    ''' With this constructor and the string overload the context creates its own connection and
    ''' releases it when the context is disposed.
    ''' </summary>
    Public Sub New()
        ' The first argument is looked up as a named connection string in the application
        ' configuration file. If no entry called SE0085VMSEntities exists, construction fails
        ' before any query runs. The second argument is the default container name. It lets the
        ' set names passed to CreateObjectSet and AddObject omit a container prefix, and it has to
        ' match the container name in the model metadata.
        MyBase.New("name=SE0085VMSEntities", "SE0085VMSEntities")
    End Sub
    Public Sub New(ByVal connectionString As String)
        ' This overload accepts either a full EntityClient connection string or the name=... form
        ' used by the parameterless constructor. A full string has to carry the metadata, provider
        ' and provider connection string parts. The container name stays fixed, so the metadata it
        ' points to must define a container called SE0085VMSEntities.
        MyBase.New(connectionString, "SE0085VMSEntities")
    End Sub
    Public Sub New(ByVal connection As EntityConnection)
        ' The context uses the given connection but does not own it. Disposing the context leaves
        ' the connection open or closed as it was, and the caller still has to dispose it. If the
        ' caller opens the connection before using the context, it stays open across queries and
        ' SaveChanges. Otherwise the context opens and closes it around each call.
        MyBase.New(connection, "SE0085VMSEntities")
    End Sub
    #End Region

    #Region " ObjectSet Properties "
    Private _CAEffectAssignedAssocs As ObjectSet(Of CAEffectAssignedAssoc)
    ''' <summary>
    ''' The set is queryable. A LINQ query over it runs against the database each time it is
    ''' enumerated, not when it is built. Under the default merge option, rows this context already
    ''' tracks keep their in-memory values rather than being overwritten by the fresh read.
    ''' </summary>
    Public ReadOnly Property CAEffectAssignedAssocs() As ObjectSet(Of CAEffectAssignedAssoc)
        Get
            ' The set is created on first read and then kept for the life of the context, so every
            ' read returns the same ObjectSet. The check takes no lock and relies on the context
            ' being used from one thread at a time. Every property in this region follows the same
            ' pattern.
            If _CAEffectAssignedAssocs Is Nothing Then
                ' The string names the entity set in the model, not a table or a class. The
                ' compiler does not check it; a mismatch only fails when this property is first
                ' read.
                _CAEffectAssignedAssocs = MyBase.CreateObjectSet(Of CAEffectAssignedAssoc)("CAEffectAssignedAssocs")
            End If
            Return _CAEffectAssignedAssocs
        End Get
    End Property
    Private _CAEffectives As ObjectSet(Of CAEffective)
    Public ReadOnly Property CAEffectives() As ObjectSet(Of CAEffective)
        Get
            If _CAEffectives Is Nothing Then
                _CAEffectives = MyBase.CreateObjectSet(Of CAEffective)("CAEffectives")
            End If
            Return _CAEffectives
        End Get
    End Property
    Private _CAEffectVerByAssocs As ObjectSet(Of CAEffectVerByAssoc)
    Public ReadOnly Property CAEffectVerByAssocs() As ObjectSet(Of CAEffectVerByAssoc)
        Get
            If _CAEffectVerByAssocs Is Nothing Then
                _CAEffectVerByAssocs = MyBase.CreateObjectSet(Of CAEffectVerByAssoc)("CAEffectVerByAssocs")
            End If
            Return _CAEffectVerByAssocs
        End Get
    End Property
    Private _CorrActionCompByAssocs As ObjectSet(Of CorrActionCompByAssoc)
    Public ReadOnly Property CorrActionCompByAssocs() As ObjectSet(Of CorrActionCompByAssoc)
        Get
            If _CorrActionCompByAssocs Is Nothing Then
                _CorrActionCompByAssocs = MyBase.CreateObjectSet(Of CorrActionCompByAssoc)("CorrActionCompByAssocs")
            End If
            Return _CorrActionCompByAssocs
        End Get
    End Property
    Private _CorrActItemsAffecteds As ObjectSet(Of CorrActItemsAffected)
    Public ReadOnly Property CorrActItemsAffecteds() As ObjectSet(Of CorrActItemsAffected)
        Get
            If _CorrActItemsAffecteds Is Nothing Then
                _CorrActItemsAffecteds = MyBase.CreateObjectSet(Of CorrActItemsAffected)("CorrActItemsAffecteds")
            End If
            Return _CorrActItemsAffecteds
        End Get
    End Property
    Private _CorrectiveActions As ObjectSet(Of CorrectiveAction)
    Public ReadOnly Property CorrectiveActions() As ObjectSet(Of CorrectiveAction)
        Get
            If _CorrectiveActions Is Nothing Then
                _CorrectiveActions = MyBase.CreateObjectSet(Of CorrectiveAction)("CorrectiveActions")
            End If
            Return _CorrectiveActions
        End Get
    End Property
    Private _CorrectiveActionAssignedAssocs As ObjectSet(Of CorrectiveActionAssignedAssoc)
    Public ReadOnly Property CorrectiveActionAssignedAssocs() As ObjectSet(Of CorrectiveActionAssignedAssoc)
        Get
            If _CorrectiveActionAssignedAssocs Is Nothing Then
                _CorrectiveActionAssignedAssocs = MyBase.CreateObjectSet(Of CorrectiveActionAssignedAssoc)("CorrectiveActionAssignedAssocs")
            End If
            Return _CorrectiveActionAssignedAssocs
        End Get
    End Property
    ''' <summary>
    ''' Each of the seven levels is its own entity type and set. Nothing in this class relates one
    ''' level to the next, so any parent and child link between levels comes from the model or from
    ''' calling code.
    ''' </summary>
    Private _DefectLevel1 As ObjectSet(Of DefectLevel1)
    ''' <summary>
    ''' The property has the same name as its entity type and its entity set. Where a type is
    ''' expected, as in ObjectSet(Of DefectLevel1), the name means the type. In an expression inside
    ''' this class it means this property. Renaming the property does not rename the set, because
    ''' the set is found at run time by the string passed to CreateObjectSet and AddObject.
    ''' </summary>
    Public ReadOnly Property DefectLevel1() As ObjectSet(Of DefectLevel1)
        Get
            If _DefectLevel1 Is Nothing Then
                ' This set name is not pluralized, unlike most in this class. The string must stay
                ' exactly DefectLevel1. The same applies to the other numbered Level sets for
                ' devices, QC programs and root causes.
                _DefectLevel1 = MyBase.CreateObjectSet(Of DefectLevel1)("DefectLevel1")
            End If
            Return _DefectLevel1
        End Get
    End Property
    Private _DefectLevel2 As ObjectSet(Of DefectLevel2)
    Public ReadOnly Property DefectLevel2() As ObjectSet(Of DefectLevel2)
        Get
            If _DefectLevel2 Is Nothing Then
                _DefectLevel2 = MyBase.CreateObjectSet(Of DefectLevel2)("DefectLevel2")
            End If
            Return _DefectLevel2
        End Get
    End Property
    Private _DefectLevel3 As ObjectSet(Of DefectLevel3)
    Public ReadOnly Property DefectLevel3() As ObjectSet(Of DefectLevel3)
        Get
            If _DefectLevel3 Is Nothing Then
                _DefectLevel3 = MyBase.CreateObjectSet(Of DefectLevel3)("DefectLevel3")
            End If
            Return _DefectLevel3
        End Get
    End Property
    Private _DefectLevel4 As ObjectSet(Of DefectLevel4)
    Public ReadOnly Property DefectLevel4() As ObjectSet(Of DefectLevel4)
        Get
            If _DefectLevel4 Is Nothing Then
                _DefectLevel4 = MyBase.CreateObjectSet(Of DefectLevel4)("DefectLevel4")
            End If
            Return _DefectLevel4
        End Get
    End Property
    Private _DefectLevel5 As ObjectSet(Of DefectLevel5)
    Public ReadOnly Property DefectLevel5() As ObjectSet(Of DefectLevel5)
        Get
            If _DefectLevel5 Is Nothing Then
                _DefectLevel5 = MyBase.CreateObjectSet(Of DefectLevel5)("DefectLevel5")
            End If
            Return _DefectLevel5
        End Get
    End Property
    Private _DefectLevel6 As ObjectSet(Of DefectLevel6)
    Public ReadOnly Property DefectLevel6() As ObjectSet(Of DefectLevel6)
        Get
            If _DefectLevel6 Is Nothing Then
                _DefectLevel6 = MyBase.CreateObjectSet(Of DefectLevel6)("DefectLevel6")
            End If
            Return _DefectLevel6
        End Get
    End Property
    Private _DefectLevel7 As ObjectSet(Of DefectLevel7)
    Public ReadOnly Property DefectLevel7() As ObjectSet(Of DefectLevel7)
        Get
            If _DefectLevel7 Is Nothing Then
                _DefectLevel7 = MyBase.CreateObjectSet(Of DefectLevel7)("DefectLevel7")
            End If
            Return _DefectLevel7
        End Get
    End Property
    Private _DeviceLevel1 As ObjectSet(Of DeviceLevel1)
    Public ReadOnly Property DeviceLevel1() As ObjectSet(Of DeviceLevel1)
        Get
            If _DeviceLevel1 Is Nothing Then
                _DeviceLevel1 = MyBase.CreateObjectSet(Of DeviceLevel1)("DeviceLevel1")
            End If
            Return _DeviceLevel1
        End Get
    End Property
    Private _DeviceLevel2 As ObjectSet(Of DeviceLevel2)
    Public ReadOnly Property DeviceLevel2() As ObjectSet(Of DeviceLevel2)
        Get
            If _DeviceLevel2 Is Nothing Then
                _DeviceLevel2 = MyBase.CreateObjectSet(Of DeviceLevel2)("DeviceLevel2")
            End If
            Return _DeviceLevel2
        End Get
    End Property
    Private _DeviceLevel3 As ObjectSet(Of DeviceLevel3)
    Public ReadOnly Property DeviceLevel3() As ObjectSet(Of DeviceLevel3)
        Get
            If _DeviceLevel3 Is Nothing Then
                _DeviceLevel3 = MyBase.CreateObjectSet(Of DeviceLevel3)("DeviceLevel3")
            End If
            Return _DeviceLevel3
        End Get
    End Property
    Private _DeviceLevel4 As ObjectSet(Of DeviceLevel4)
    Public ReadOnly Property DeviceLevel4() As ObjectSet(Of DeviceLevel4)
        Get
            If _DeviceLevel4 Is Nothing Then
                _DeviceLevel4 = MyBase.CreateObjectSet(Of DeviceLevel4)("DeviceLevel4")
            End If
            Return _DeviceLevel4
        End Get
    End Property
    Private _DeviceLevel5 As ObjectSet(Of DeviceLevel5)
    Public ReadOnly Property DeviceLevel5() As ObjectSet(Of DeviceLevel5)
        Get
            If _DeviceLevel5 Is Nothing Then
                _DeviceLevel5 = MyBase.CreateObjectSet(Of DeviceLevel5)("DeviceLevel5")
            End If
            Return _DeviceLevel5
        End Get
    End Property
    Private _DeviceLevel6 As ObjectSet(Of DeviceLevel6)
    Public ReadOnly Property DeviceLevel6() As ObjectSet(Of DeviceLevel6)
        Get
            If _DeviceLevel6 Is Nothing Then
                _DeviceLevel6 = MyBase.CreateObjectSet(Of DeviceLevel6)("DeviceLevel6")
            End If
            Return _DeviceLevel6
        End Get
    End Property
    Private _DeviceLevel7 As ObjectSet(Of DeviceLevel7)
    Public ReadOnly Property DeviceLevel7() As ObjectSet(Of DeviceLevel7)
        Get
            If _DeviceLevel7 Is Nothing Then
                _DeviceLevel7 = MyBase.CreateObjectSet(Of DeviceLevel7)("DeviceLevel7")
            End If
            Return _DeviceLevel7
        End Get
    End Property
    Private _DispApproverAssocs As ObjectSet(Of DispApproverAssoc)
    Public ReadOnly Property DispApproverAssocs() As ObjectSet(Of DispApproverAssoc)
        Get
            If _DispApproverAssocs Is Nothing Then
                _DispApproverAssocs = MyBase.CreateObjectSet(Of DispApproverAssoc)("DispApproverAssocs")
            End If
            Return _DispApproverAssocs
        End Get
    End Property
    Private _DispCorrAssocs As ObjectSet(Of DispCorrAssoc)
    Public ReadOnly Property DispCorrAssocs() As ObjectSet(Of DispCorrAssoc)
        Get
            If _DispCorrAssocs Is Nothing Then
                _DispCorrAssocs = MyBase.CreateObjectSet(Of DispCorrAssoc)("DispCorrAssocs")
            End If
            Return _DispCorrAssocs
        End Get
    End Property
    Private _DocumentControls As ObjectSet(Of DocumentControl)
    Public ReadOnly Property DocumentControls() As ObjectSet(Of DocumentControl)
        Get
            If _DocumentControls Is Nothing Then
                _DocumentControls = MyBase.CreateObjectSet(Of DocumentControl)("DocumentControls")
            End If
            Return _DocumentControls
        End Get
    End Property
    Private _PartsAssigneds As ObjectSet(Of PartsAssigned)
    Public ReadOnly Property PartsAssigneds() As ObjectSet(Of PartsAssigned)
        Get
            If _PartsAssigneds Is Nothing Then
                _PartsAssigneds = MyBase.CreateObjectSet(Of PartsAssigned)("PartsAssigneds")
            End If
            Return _PartsAssigneds
        End Get
    End Property
    Private _ProductNonConformances As ObjectSet(Of ProductNonConformance)
    Public ReadOnly Property ProductNonConformances() As ObjectSet(Of ProductNonConformance)
        Get
            If _ProductNonConformances Is Nothing Then
                _ProductNonConformances = MyBase.CreateObjectSet(Of ProductNonConformance)("ProductNonConformances")
            End If
            Return _ProductNonConformances
        End Get
    End Property
    Private _ProductVerifications As ObjectSet(Of ProductVerification)
    Public ReadOnly Property ProductVerifications() As ObjectSet(Of ProductVerification)
        Get
            If _ProductVerifications Is Nothing Then
                _ProductVerifications = MyBase.CreateObjectSet(Of ProductVerification)("ProductVerifications")
            End If
            Return _ProductVerifications
        End Get
    End Property
    Private _QCAssocPVs As ObjectSet(Of QCAssocPV)
    Public ReadOnly Property QCAssocPVs() As ObjectSet(Of QCAssocPV)
        Get
            If _QCAssocPVs Is Nothing Then
                _QCAssocPVs = MyBase.CreateObjectSet(Of QCAssocPV)("QCAssocPVs")
            End If
            Return _QCAssocPVs
        End Get
    End Property
    Private _QCProgramLevel1 As ObjectSet(Of QCProgramLevel1)
    Public ReadOnly Property QCProgramLevel1() As ObjectSet(Of QCProgramLevel1)
        Get
            If _QCProgramLevel1 Is Nothing Then
                _QCProgramLevel1 = MyBase.CreateObjectSet(Of QCProgramLevel1)("QCProgramLevel1")
            End If
            Return _QCProgramLevel1
        End Get
    End Property
    Private _QCProgramLevel2 As ObjectSet(Of QCProgramLevel2)
    Public ReadOnly Property QCProgramLevel2() As ObjectSet(Of QCProgramLevel2)
        Get
            If _QCProgramLevel2 Is Nothing Then
                _QCProgramLevel2 = MyBase.CreateObjectSet(Of QCProgramLevel2)("QCProgramLevel2")
            End If
            Return _QCProgramLevel2
        End Get
    End Property
    Private _QCProgramLevel3 As ObjectSet(Of QCProgramLevel3)
    Public ReadOnly Property QCProgramLevel3() As ObjectSet(Of QCProgramLevel3)
        Get
            If _QCProgramLevel3 Is Nothing Then
                _QCProgramLevel3 = MyBase.CreateObjectSet(Of QCProgramLevel3)("QCProgramLevel3")
            End If
            Return _QCProgramLevel3
        End Get
    End Property
    Private _QCProgramLevel4 As ObjectSet(Of QCProgramLevel4)
    Public ReadOnly Property QCProgramLevel4() As ObjectSet(Of QCProgramLevel4)
        Get
            If _QCProgramLevel4 Is Nothing Then
                _QCProgramLevel4 = MyBase.CreateObjectSet(Of QCProgramLevel4)("QCProgramLevel4")
            End If
            Return _QCProgramLevel4
        End Get
    End Property
    Private _QCProgramLevel5 As ObjectSet(Of QCProgramLevel5)
    Public ReadOnly Property QCProgramLevel5() As ObjectSet(Of QCProgramLevel5)
        Get
            If _QCProgramLevel5 Is Nothing Then
                _QCProgramLevel5 = MyBase.CreateObjectSet(Of QCProgramLevel5)("QCProgramLevel5")
            End If
            Return _QCProgramLevel5
        End Get
    End Property
    Private _QCProgramLevel6 As ObjectSet(Of QCProgramLevel6)
    Public ReadOnly Property QCProgramLevel6() As ObjectSet(Of QCProgramLevel6)
        Get
            If _QCProgramLevel6 Is Nothing Then
                _QCProgramLevel6 = MyBase.CreateObjectSet(Of QCProgramLevel6)("QCProgramLevel6")
            End If
            Return _QCProgramLevel6
        End Get
    End Property
    Private _QCProgramLevel7 As ObjectSet(Of QCProgramLevel7)
    Public ReadOnly Property QCProgramLevel7() As ObjectSet(Of QCProgramLevel7)
        Get
            If _QCProgramLevel7 Is Nothing Then
                _QCProgramLevel7 = MyBase.CreateObjectSet(Of QCProgramLevel7)("QCProgramLevel7")
            End If
            Return _QCProgramLevel7
        End Get
    End Property
    Private _QCVerificationPoints As ObjectSet(Of QCVerificationPoint)
    Public ReadOnly Property QCVerificationPoints() As ObjectSet(Of QCVerificationPoint)
        Get
            If _QCVerificationPoints Is Nothing Then
                _QCVerificationPoints = MyBase.CreateObjectSet(Of QCVerificationPoint)("QCVerificationPoints")
            End If
            Return _QCVerificationPoints
        End Get
    End Property
    Private _RootCauses As ObjectSet(Of RootCause)
    Public ReadOnly Property RootCauses() As ObjectSet(Of RootCause)
        Get
            If _RootCauses Is Nothing Then
                _RootCauses = MyBase.CreateObjectSet(Of RootCause)("RootCauses")
            End If
            Return _RootCauses
        End Get
    End Property
    Private _RootCauseAssignedAssocs As ObjectSet(Of RootCauseAssignedAssoc)
    Public ReadOnly Property RootCauseAssignedAssocs() As ObjectSet(Of RootCauseAssignedAssoc)
        Get
            If _RootCauseAssignedAssocs Is Nothing Then
                _RootCauseAssignedAssocs = MyBase.CreateObjectSet(Of RootCauseAssignedAssoc)("RootCauseAssignedAssocs")
            End If
            Return _RootCauseAssignedAssocs
        End Get
    End Property
    Private _RootCauseCompByAssocs As ObjectSet(Of RootCauseCompByAssoc)
    Public ReadOnly Property RootCauseCompByAssocs() As ObjectSet(Of RootCauseCompByAssoc)
        Get
            If _RootCauseCompByAssocs Is Nothing Then
                _RootCauseCompByAssocs = MyBase.CreateObjectSet(Of RootCauseCompByAssoc)("RootCauseCompByAssocs")
            End If
            Return _RootCauseCompByAssocs
        End Get
    End Property
    Private _TaskAssociates As ObjectSet(Of TaskAssociate)
    Public ReadOnly Property TaskAssociates() As ObjectSet(Of TaskAssociate)
        Get
            If _TaskAssociates Is Nothing Then
                _TaskAssociates = MyBase.CreateObjectSet(Of TaskAssociate)("TaskAssociates")
            End If
            Return _TaskAssociates
        End Get
    End Property
    ''' <summary>
    ''' From here on, sets whose names end in Vw are declared and created exactly like the ones
    ''' above. Nothing in this class treats them differently; their keys and columns come from the
    ''' model.
    ''' </summary>
    Private _AssyPartAssignVws As ObjectSet(Of AssyPartAssignVw)
    Public ReadOnly Property AssyPartAssignVws() As ObjectSet(Of AssyPartAssignVw)
        Get
            If _AssyPartAssignVws Is Nothing Then
                _AssyPartAssignVws = MyBase.CreateObjectSet(Of AssyPartAssignVw)("AssyPartAssignVws")
            End If
            Return _AssyPartAssignVws
        End Get
    End Property
    Private _CAAssocAssignedVws As ObjectSet(Of CAAssocAssignedVw)
    Public ReadOnly Property CAAssocAssignedVws() As ObjectSet(Of CAAssocAssignedVw)
        Get
            If _CAAssocAssignedVws Is Nothing Then
                _CAAssocAssignedVws = MyBase.CreateObjectSet(Of CAAssocAssignedVw)("CAAssocAssignedVws")
            End If
            Return _CAAssocAssignedVws
        End Get
    End Property
    Private _CACompByAssocVws As ObjectSet(Of CACompByAssocVw)
    Public ReadOnly Property CACompByAssocVws() As ObjectSet(Of CACompByAssocVw)
        Get
            If _CACompByAssocVws Is Nothing Then
                _CACompByAssocVws = MyBase.CreateObjectSet(Of CACompByAssocVw)("CACompByAssocVws")
            End If
            Return _CACompByAssocVws
        End Get
    End Property
    Private _CAEffAssocAssignedVws As ObjectSet(Of CAEffAssocAssignedVw)
    Public ReadOnly Property CAEffAssocAssignedVws() As ObjectSet(Of CAEffAssocAssignedVw)
        Get
            If _CAEffAssocAssignedVws Is Nothing Then
                _CAEffAssocAssignedVws = MyBase.CreateObjectSet(Of CAEffAssocAssignedVw)("CAEffAssocAssignedVws")
            End If
            Return _CAEffAssocAssignedVws
        End Get
    End Property
    Private _CAEffVerByAssocVws As ObjectSet(Of CAEffVerByAssocVw)
    Public ReadOnly Property CAEffVerByAssocVws() As ObjectSet(Of CAEffVerByAssocVw)
        Get
            If _CAEffVerByAssocVws Is Nothing Then
                _CAEffVerByAssocVws = MyBase.CreateObjectSet(Of CAEffVerByAssocVw)("CAEffVerByAssocVws")
            End If
            Return _CAEffVerByAssocVws
        End Get
    End Property
    Private _DispApprAssocVws As ObjectSet(Of DispApprAssocVw)
    Public ReadOnly Property DispApprAssocVws() As ObjectSet(Of DispApprAssocVw)
        Get
            If _DispApprAssocVws Is Nothing Then
                _DispApprAssocVws = MyBase.CreateObjectSet(Of DispApprAssocVw)("DispApprAssocVws")
            End If
            Return _DispApprAssocVws
        End Get
    End Property
    Private _DispCorrByAssocVws As ObjectSet(Of DispCorrByAssocVw)
    Public ReadOnly Property DispCorrByAssocVws() As ObjectSet(Of DispCorrByAssocVw)
        Get
            If _DispCorrByAssocVws Is Nothing Then
                _DispCorrByAssocVws = MyBase.CreateObjectSet(Of DispCorrByAssocVw)("DispCorrByAssocVws")
            End If
            Return _DispCorrByAssocVws
        End Get
    End Property
    Private _PVAllVws As ObjectSet(Of PVAllVw)
    Public ReadOnly Property PVAllVws() As ObjectSet(Of PVAllVw)
        Get
            If _PVAllVws Is Nothing Then
                _PVAllVws = MyBase.CreateObjectSet(Of PVAllVw)("PVAllVws")
            End If
            Return _PVAllVws
        End Get
    End Property
    Private _PVConfVws As ObjectSet(Of PVConfVw)
    Public ReadOnly Property PVConfVws() As ObjectSet(Of PVConfVw)
        Get
            If _PVConfVws Is Nothing Then
                _PVConfVws = MyBase.CreateObjectSet(Of PVConfVw)("PVConfVws")
            End If
            Return _PVConfVws
        End Get
    End Property
    Private _QCAssocPVAssignedVws As ObjectSet(Of QCAssocPVAssignedVw)
    Public ReadOnly Property QCAssocPVAssignedVws() As ObjectSet(Of QCAssocPVAssignedVw)
        Get
            If _QCAssocPVAssignedVws Is Nothing Then
                _QCAssocPVAssignedVws = MyBase.CreateObjectSet(Of QCAssocPVAssignedVw)("QCAssocPVAssignedVws")
            End If
            Return _QCAssocPVAssignedVws
        End Get
    End Property
    Private _RCAssocAssignVws As ObjectSet(Of RCAssocAssignVw)
    Public ReadOnly Property RCAssocAssignVws() As ObjectSet(Of RCAssocAssignVw)
        Get
            If _RCAssocAssignVws Is Nothing Then
                _RCAssocAssignVws = MyBase.CreateObjectSet(Of RCAssocAssignVw)("RCAssocAssignVws")
            End If
            Return _RCAssocAssignVws
        End Get
    End Property
    Private _RCCompByAssocVws As ObjectSet(Of RCCompByAssocVw)
    Public ReadOnly Property RCCompByAssocVws() As ObjectSet(Of RCCompByAssocVw)
        Get
            If _RCCompByAssocVws Is Nothing Then
                _RCCompByAssocVws = MyBase.CreateObjectSet(Of RCCompByAssocVw)("RCCompByAssocVws")
            End If
            Return _RCCompByAssocVws
        End Get
    End Property
    Private _TaskAssocAssignedVws As ObjectSet(Of TaskAssocAssignedVw)
    Public ReadOnly Property TaskAssocAssignedVws() As ObjectSet(Of TaskAssocAssignedVw)
        Get
            If _TaskAssocAssignedVws Is Nothing Then
                _TaskAssocAssignedVws = MyBase.CreateObjectSet(Of TaskAssocAssignedVw)("TaskAssocAssignedVws")
            End If
            Return _TaskAssocAssignedVws
        End Get
    End Property
    Private _SeverityRates As ObjectSet(Of SeverityRate)
    Public ReadOnly Property SeverityRates() As ObjectSet(Of SeverityRate)
        Get
            If _SeverityRates Is Nothing Then
                _SeverityRates = MyBase.CreateObjectSet(Of SeverityRate)("SeverityRates")
            End If
            Return _SeverityRates
        End Get
    End Property
    Private _CCChartDefs As ObjectSet(Of CCChartDef)
    Public ReadOnly Property CCChartDefs() As ObjectSet(Of CCChartDef)
        Get
            If _CCChartDefs Is Nothing Then
                _CCChartDefs = MyBase.CreateObjectSet(Of CCChartDef)("CCChartDefs")
            End If
            Return _CCChartDefs
        End Get
    End Property
    Private _CCDatas As ObjectSet(Of CCData)
    Public ReadOnly Property CCDatas() As ObjectSet(Of CCData)
        Get
            If _CCDatas Is Nothing Then
                _CCDatas = MyBase.CreateObjectSet(Of CCData)("CCDatas")
            End If
            Return _CCDatas
        End Get
    End Property
    Private _CCHeaders As ObjectSet(Of CCHeader)
    Public ReadOnly Property CCHeaders() As ObjectSet(Of CCHeader)
        Get
            If _CCHeaders Is Nothing Then
                _CCHeaders = MyBase.CreateObjectSet(Of CCHeader)("CCHeaders")
            End If
            Return _CCHeaders
        End Get
    End Property
    Private _RootCauseLevel1 As ObjectSet(Of RootCauseLevel1)
    Public ReadOnly Property RootCauseLevel1() As ObjectSet(Of RootCauseLevel1)
        Get
            If _RootCauseLevel1 Is Nothing Then
                _RootCauseLevel1 = MyBase.CreateObjectSet(Of RootCauseLevel1)("RootCauseLevel1")
            End If
            Return _RootCauseLevel1
        End Get
    End Property
    Private _RootCauseLevel2 As ObjectSet(Of RootCauseLevel2)
    Public ReadOnly Property RootCauseLevel2() As ObjectSet(Of RootCauseLevel2)
        Get
            If _RootCauseLevel2 Is Nothing Then
                _RootCauseLevel2 = MyBase.CreateObjectSet(Of RootCauseLevel2)("RootCauseLevel2")
            End If
            Return _RootCauseLevel2
        End Get
    End Property
    Private _RootCauseLevel3 As ObjectSet(Of RootCauseLevel3)
    Public ReadOnly Property RootCauseLevel3() As ObjectSet(Of RootCauseLevel3)
        Get
            If _RootCauseLevel3 Is Nothing Then
                _RootCauseLevel3 = MyBase.CreateObjectSet(Of RootCauseLevel3)("RootCauseLevel3")
            End If
            Return _RootCauseLevel3
        End Get
    End Property
    Private _RootCauseLevel4 As ObjectSet(Of RootCauseLevel4)
    Public ReadOnly Property RootCauseLevel4() As ObjectSet(Of RootCauseLevel4)
        Get
            If _RootCauseLevel4 Is Nothing Then
                _RootCauseLevel4 = MyBase.CreateObjectSet(Of RootCauseLevel4)("RootCauseLevel4")
            End If
            Return _RootCauseLevel4
        End Get
    End Property
    Private _RootCauseLevel5 As ObjectSet(Of RootCauseLevel5)
    Public ReadOnly Property RootCauseLevel5() As ObjectSet(Of RootCauseLevel5)
        Get
            If _RootCauseLevel5 Is Nothing Then
                _RootCauseLevel5 = MyBase.CreateObjectSet(Of RootCauseLevel5)("RootCauseLevel5")
            End If
            Return _RootCauseLevel5
        End Get
    End Property
    Private _RootCauseLevel6 As ObjectSet(Of RootCauseLevel6)
    Public ReadOnly Property RootCauseLevel6() As ObjectSet(Of RootCauseLevel6)
        Get
            If _RootCauseLevel6 Is Nothing Then
                _RootCauseLevel6 = MyBase.CreateObjectSet(Of RootCauseLevel6)("RootCauseLevel6")
            End If
            Return _RootCauseLevel6
        End Get
    End Property
    Private _RootCauseLevel7 As ObjectSet(Of RootCauseLevel7)
    Public ReadOnly Property RootCauseLevel7() As ObjectSet(Of RootCauseLevel7)
        Get
            If _RootCauseLevel7 Is Nothing Then
                _RootCauseLevel7 = MyBase.CreateObjectSet(Of RootCauseLevel7)("RootCauseLevel7")
            End If
            Return _RootCauseLevel7
        End Get
    End Property
    Private _ControlChartDefVws As ObjectSet(Of ControlChartDefVw)
    Public ReadOnly Property ControlChartDefVws() As ObjectSet(Of ControlChartDefVw)
        Get
            If _ControlChartDefVws Is Nothing Then
                _ControlChartDefVws = MyBase.CreateObjectSet(Of ControlChartDefVw)("ControlChartDefVws")
            End If
            Return _ControlChartDefVws
        End Get
    End Property
    Private _ControlChartsVws As ObjectSet(Of ControlChartsVw)
    Public ReadOnly Property ControlChartsVws() As ObjectSet(Of ControlChartsVw)
        Get
            If _ControlChartsVws Is Nothing Then
                _ControlChartsVws = MyBase.CreateObjectSet(Of ControlChartsVw)("ControlChartsVws")
            End If
            Return _ControlChartsVws
        End Get
    End Property
    Private _VMSRPTLogs As ObjectSet(Of VMSRPTLog)
    Public ReadOnly Property VMSRPTLogs() As ObjectSet(Of VMSRPTLog)
        Get
            If _VMSRPTLogs Is Nothing Then
                _VMSRPTLogs = MyBase.CreateObjectSet(Of VMSRPTLog)("VMSRPTLogs")
            End If
            Return _VMSRPTLogs
        End Get
    End Property
    Private _CorrectiveActionTypes As ObjectSet(Of CorrectiveActionType)
    Public ReadOnly Property CorrectiveActionTypes() As ObjectSet(Of CorrectiveActionType)
        Get
            If _CorrectiveActionTypes Is Nothing Then
                _CorrectiveActionTypes = MyBase.CreateObjectSet(Of CorrectiveActionType)("CorrectiveActionTypes")
            End If
            Return _CorrectiveActionTypes
        End Get
    End Property
    Private _PVNonRtVws As ObjectSet(Of PVNonRtVw)
    Public ReadOnly Property PVNonRtVws() As ObjectSet(Of PVNonRtVw)
        Get
            If _PVNonRtVws Is Nothing Then
                _PVNonRtVws = MyBase.CreateObjectSet(Of PVNonRtVw)("PVNonRtVws")
            End If
            Return _PVNonRtVws
        End Get
    End Property
    Private _Dispositions As ObjectSet(Of Disposition)
    Public ReadOnly Property Dispositions() As ObjectSet(Of Disposition)
        Get
            If _Dispositions Is Nothing Then
                _Dispositions = MyBase.CreateObjectSet(Of Disposition)("Dispositions")
            End If
            Return _Dispositions
        End Get
    End Property
    ''' <summary>
    ''' This class applies no filter of its own to privilege rows. Any access rule built on them has
    ''' to be enforced by the code that reads them.
    ''' </summary>
    Private _UserPrivs As ObjectSet(Of UserPriv)
    Public ReadOnly Property UserPrivs() As ObjectSet(Of UserPriv)
        Get
            If _UserPrivs Is Nothing Then
                _UserPrivs = MyBase.CreateObjectSet(Of UserPriv)("UserPrivs")
            End If
            Return _UserPrivs
        End Get
    End Property
    Private _PVUserPrivVws As ObjectSet(Of PVUserPrivVw)
    Public ReadOnly Property PVUserPrivVws() As ObjectSet(Of PVUserPrivVw)
        Get
            If _PVUserPrivVws Is Nothing Then
                _PVUserPrivVws = MyBase.CreateObjectSet(Of PVUserPrivVw)("PVUserPrivVws")
            End If
            Return _PVUserPrivVws
        End Get
    End Property
    Private _RCCompleteVws As ObjectSet(Of RCCompleteVw)
    Public ReadOnly Property RCCompleteVws() As ObjectSet(Of RCCompleteVw)
        Get
            If _RCCompleteVws Is Nothing Then
                _RCCompleteVws = MyBase.CreateObjectSet(Of RCCompleteVw)("RCCompleteVws")
            End If
            Return _RCCompleteVws
        End Get
    End Property
    Private _RCOpenVws As ObjectSet(Of RCOpenVw)
    Public ReadOnly Property RCOpenVws() As ObjectSet(Of RCOpenVw)
        Get
            If _RCOpenVws Is Nothing Then
                _RCOpenVws = MyBase.CreateObjectSet(Of RCOpenVw)("RCOpenVws")
            End If
            Return _RCOpenVws
        End Get
    End Property
    Private _EscalationLevels As ObjectSet(Of EscalationLevel)
    Public ReadOnly Property EscalationLevels() As ObjectSet(Of EscalationLevel)
        Get
            If _EscalationLevels Is Nothing Then
                _EscalationLevels = MyBase.CreateObjectSet(Of EscalationLevel)("EscalationLevels")
            End If
            Return _EscalationLevels
        End Get
    End Property
    Private _PVNonConfVws As ObjectSet(Of PVNonConfVw)
    Public ReadOnly Property PVNonConfVws() As ObjectSet(Of PVNonConfVw)
        Get
            If _PVNonConfVws Is Nothing Then
                _PVNonConfVws = MyBase.CreateObjectSet(Of PVNonConfVw)("PVNonConfVws")
            End If
            Return _PVNonConfVws
        End Get
    End Property
    #End Region
    #Region " AddTo Methods "
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CAEffectAssignedAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCAEffectAssignedAssocs(ByVal cAEffectAssignedAssoc As CAEffectAssignedAssoc)
        ' AddObject marks the entity as Added in this context; no row is written until
        ' SaveChanges. Related entities reachable from it that the context does not yet track are
        ' added along with it. The set name string has to name a set whose type matches the
        ' entity, or the call fails at run time. This does the same as calling AddObject on the
        ' CAEffectAssignedAssocs property.
        MyBase.AddObject("CAEffectAssignedAssocs", cAEffectAssignedAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CAEffectives EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCAEffectives(ByVal cAEffective As CAEffective)
        ' An added entity carries a temporary key while it waits to be saved. Any key value the
        ' database assigns appears on the object only after SaveChanges returns.
        MyBase.AddObject("CAEffectives", cAEffective)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CAEffectVerByAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCAEffectVerByAssocs(ByVal cAEffectVerByAssoc As CAEffectVerByAssoc)
        MyBase.AddObject("CAEffectVerByAssocs", cAEffectVerByAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CorrActionCompByAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCorrActionCompByAssocs(ByVal corrActionCompByAssoc As CorrActionCompByAssoc)
        MyBase.AddObject("CorrActionCompByAssocs", corrActionCompByAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CorrActItemsAffecteds EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCorrActItemsAffecteds(ByVal corrActItemsAffected As CorrActItemsAffected)
        MyBase.AddObject("CorrActItemsAffecteds", corrActItemsAffected)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CorrectiveActions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCorrectiveActions(ByVal correctiveAction As CorrectiveAction)
        MyBase.AddObject("CorrectiveActions", correctiveAction)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CorrectiveActionAssignedAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCorrectiveActionAssignedAssocs(ByVal correctiveActionAssignedAssoc As CorrectiveActionAssignedAssoc)
        MyBase.AddObject("CorrectiveActionAssignedAssocs", correctiveActionAssignedAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel1(ByVal defectLevel1 As DefectLevel1)
        ' VB ignores case, so inside this method the parameter defectLevel1 hides the DefectLevel1
        ' property. Any use of the name DefectLevel1 in an expression here means the entity passed
        ' in, not the set. The same holds in every AddTo method for the DefectLevel, DeviceLevel,
        ' QCProgramLevel and RootCauseLevel sets, where each parameter differs from its property
        ' only by case.
        MyBase.AddObject("DefectLevel1", defectLevel1)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel2 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel2(ByVal defectLevel2 As DefectLevel2)
        MyBase.AddObject("DefectLevel2", defectLevel2)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel3 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel3(ByVal defectLevel3 As DefectLevel3)
        MyBase.AddObject("DefectLevel3", defectLevel3)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel4 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel4(ByVal defectLevel4 As DefectLevel4)
        MyBase.AddObject("DefectLevel4", defectLevel4)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel5 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel5(ByVal defectLevel5 As DefectLevel5)
        MyBase.AddObject("DefectLevel5", defectLevel5)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel6 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel6(ByVal defectLevel6 As DefectLevel6)
        MyBase.AddObject("DefectLevel6", defectLevel6)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DefectLevel7 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDefectLevel7(ByVal defectLevel7 As DefectLevel7)
        MyBase.AddObject("DefectLevel7", defectLevel7)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel1(ByVal deviceLevel1 As DeviceLevel1)
        MyBase.AddObject("DeviceLevel1", deviceLevel1)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel2 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel2(ByVal deviceLevel2 As DeviceLevel2)
        MyBase.AddObject("DeviceLevel2", deviceLevel2)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel3 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel3(ByVal deviceLevel3 As DeviceLevel3)
        MyBase.AddObject("DeviceLevel3", deviceLevel3)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel4 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel4(ByVal deviceLevel4 As DeviceLevel4)
        MyBase.AddObject("DeviceLevel4", deviceLevel4)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel5 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel5(ByVal deviceLevel5 As DeviceLevel5)
        MyBase.AddObject("DeviceLevel5", deviceLevel5)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel6 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel6(ByVal deviceLevel6 As DeviceLevel6)
        MyBase.AddObject("DeviceLevel6", deviceLevel6)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DeviceLevel7 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDeviceLevel7(ByVal deviceLevel7 As DeviceLevel7)
        MyBase.AddObject("DeviceLevel7", deviceLevel7)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DispApproverAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDispApproverAssocs(ByVal dispApproverAssoc As DispApproverAssoc)
        MyBase.AddObject("DispApproverAssocs", dispApproverAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DispCorrAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDispCorrAssocs(ByVal dispCorrAssoc As DispCorrAssoc)
        MyBase.AddObject("DispCorrAssocs", dispCorrAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DocumentControls EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDocumentControls(ByVal documentControl As DocumentControl)
        MyBase.AddObject("DocumentControls", documentControl)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PartsAssigneds EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPartsAssigneds(ByVal partsAssigned As PartsAssigned)
        MyBase.AddObject("PartsAssigneds", partsAssigned)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ProductNonConformances EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProductNonConformances(ByVal productNonConformance As ProductNonConformance)
        MyBase.AddObject("ProductNonConformances", productNonConformance)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ProductVerifications EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProductVerifications(ByVal productVerification As ProductVerification)
        MyBase.AddObject("ProductVerifications", productVerification)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCAssocPVs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCAssocPVs(ByVal qCAssocPV As QCAssocPV)
        MyBase.AddObject("QCAssocPVs", qCAssocPV)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel1(ByVal qCProgramLevel1 As QCProgramLevel1)
        MyBase.AddObject("QCProgramLevel1", qCProgramLevel1)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel2 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel2(ByVal qCProgramLevel2 As QCProgramLevel2)
        MyBase.AddObject("QCProgramLevel2", qCProgramLevel2)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel3 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel3(ByVal qCProgramLevel3 As QCProgramLevel3)
        MyBase.AddObject("QCProgramLevel3", qCProgramLevel3)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel4 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel4(ByVal qCProgramLevel4 As QCProgramLevel4)
        MyBase.AddObject("QCProgramLevel4", qCProgramLevel4)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel5 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel5(ByVal qCProgramLevel5 As QCProgramLevel5)
        MyBase.AddObject("QCProgramLevel5", qCProgramLevel5)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel6 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel6(ByVal qCProgramLevel6 As QCProgramLevel6)
        MyBase.AddObject("QCProgramLevel6", qCProgramLevel6)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCProgramLevel7 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCProgramLevel7(ByVal qCProgramLevel7 As QCProgramLevel7)
        MyBase.AddObject("QCProgramLevel7", qCProgramLevel7)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCVerificationPoints EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCVerificationPoints(ByVal qCVerificationPoint As QCVerificationPoint)
        MyBase.AddObject("QCVerificationPoints", qCVerificationPoint)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauses EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauses(ByVal rootCause As RootCause)
        MyBase.AddObject("RootCauses", rootCause)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseAssignedAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseAssignedAssocs(ByVal rootCauseAssignedAssoc As RootCauseAssignedAssoc)
        MyBase.AddObject("RootCauseAssignedAssocs", rootCauseAssignedAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseCompByAssocs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseCompByAssocs(ByVal rootCauseCompByAssoc As RootCauseCompByAssoc)
        MyBase.AddObject("RootCauseCompByAssocs", rootCauseCompByAssoc)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the TaskAssociates EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToTaskAssociates(ByVal taskAssociate As TaskAssociate)
        MyBase.AddObject("TaskAssociates", taskAssociate)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the AssyPartAssignVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToAssyPartAssignVws(ByVal assyPartAssignVw As AssyPartAssignVw)
        MyBase.AddObject("AssyPartAssignVws", assyPartAssignVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CAAssocAssignedVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCAAssocAssignedVws(ByVal cAAssocAssignedVw As CAAssocAssignedVw)
        MyBase.AddObject("CAAssocAssignedVws", cAAssocAssignedVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CACompByAssocVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCACompByAssocVws(ByVal cACompByAssocVw As CACompByAssocVw)
        MyBase.AddObject("CACompByAssocVws", cACompByAssocVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CAEffAssocAssignedVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCAEffAssocAssignedVws(ByVal cAEffAssocAssignedVw As CAEffAssocAssignedVw)
        MyBase.AddObject("CAEffAssocAssignedVws", cAEffAssocAssignedVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CAEffVerByAssocVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCAEffVerByAssocVws(ByVal cAEffVerByAssocVw As CAEffVerByAssocVw)
        MyBase.AddObject("CAEffVerByAssocVws", cAEffVerByAssocVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DispApprAssocVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDispApprAssocVws(ByVal dispApprAssocVw As DispApprAssocVw)
        MyBase.AddObject("DispApprAssocVws", dispApprAssocVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the DispCorrByAssocVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDispCorrByAssocVws(ByVal dispCorrByAssocVw As DispCorrByAssocVw)
        MyBase.AddObject("DispCorrByAssocVws", dispCorrByAssocVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PVAllVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPVAllVws(ByVal pVAllVw As PVAllVw)
        MyBase.AddObject("PVAllVws", pVAllVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PVConfVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPVConfVws(ByVal pVConfVw As PVConfVw)
        MyBase.AddObject("PVConfVws", pVConfVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the QCAssocPVAssignedVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToQCAssocPVAssignedVws(ByVal qCAssocPVAssignedVw As QCAssocPVAssignedVw)
        MyBase.AddObject("QCAssocPVAssignedVws", qCAssocPVAssignedVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RCAssocAssignVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRCAssocAssignVws(ByVal rCAssocAssignVw As RCAssocAssignVw)
        MyBase.AddObject("RCAssocAssignVws", rCAssocAssignVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RCCompByAssocVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRCCompByAssocVws(ByVal rCCompByAssocVw As RCCompByAssocVw)
        MyBase.AddObject("RCCompByAssocVws", rCCompByAssocVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the TaskAssocAssignedVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToTaskAssocAssignedVws(ByVal taskAssocAssignedVw As TaskAssocAssignedVw)
        MyBase.AddObject("TaskAssocAssignedVws", taskAssocAssignedVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the SeverityRates EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToSeverityRates(ByVal severityRate As SeverityRate)
        MyBase.AddObject("SeverityRates", severityRate)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CCChartDefs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCCChartDefs(ByVal cCChartDef As CCChartDef)
        MyBase.AddObject("CCChartDefs", cCChartDef)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CCDatas EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCCDatas(ByVal cCData As CCData)
        MyBase.AddObject("CCDatas", cCData)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CCHeaders EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCCHeaders(ByVal cCHeader As CCHeader)
        MyBase.AddObject("CCHeaders", cCHeader)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel1 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel1(ByVal rootCauseLevel1 As RootCauseLevel1)
        MyBase.AddObject("RootCauseLevel1", rootCauseLevel1)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel2 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel2(ByVal rootCauseLevel2 As RootCauseLevel2)
        MyBase.AddObject("RootCauseLevel2", rootCauseLevel2)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel3 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel3(ByVal rootCauseLevel3 As RootCauseLevel3)
        MyBase.AddObject("RootCauseLevel3", rootCauseLevel3)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel4 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel4(ByVal rootCauseLevel4 As RootCauseLevel4)
        MyBase.AddObject("RootCauseLevel4", rootCauseLevel4)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel5 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel5(ByVal rootCauseLevel5 As RootCauseLevel5)
        MyBase.AddObject("RootCauseLevel5", rootCauseLevel5)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel6 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel6(ByVal rootCauseLevel6 As RootCauseLevel6)
        MyBase.AddObject("RootCauseLevel6", rootCauseLevel6)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RootCauseLevel7 EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRootCauseLevel7(ByVal rootCauseLevel7 As RootCauseLevel7)
        MyBase.AddObject("RootCauseLevel7", rootCauseLevel7)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ControlChartDefVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToControlChartDefVws(ByVal controlChartDefVw As ControlChartDefVw)
        MyBase.AddObject("ControlChartDefVws", controlChartDefVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ControlChartsVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToControlChartsVws(ByVal controlChartsVw As ControlChartsVw)
        MyBase.AddObject("ControlChartsVws", controlChartsVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the VMSRPTLogs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToVMSRPTLogs(ByVal vMSRPTLog As VMSRPTLog)
        ' A log entry added here is written in the same SaveChanges call as every other pending
        ' change. The framework wraps that call in one transaction, so if the save fails the log
        ' entry is not written either.
        MyBase.AddObject("VMSRPTLogs", vMSRPTLog)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the CorrectiveActionTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCorrectiveActionTypes(ByVal correctiveActionType As CorrectiveActionType)
        MyBase.AddObject("CorrectiveActionTypes", correctiveActionType)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PVNonRtVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPVNonRtVws(ByVal pVNonRtVw As PVNonRtVw)
        MyBase.AddObject("PVNonRtVws", pVNonRtVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the Dispositions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDispositions(ByVal disposition As Disposition)
        MyBase.AddObject("Dispositions", disposition)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the UserPrivs EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToUserPrivs(ByVal userPriv As UserPriv)
        MyBase.AddObject("UserPrivs", userPriv)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PVUserPrivVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPVUserPrivVws(ByVal pVUserPrivVw As PVUserPrivVw)
        MyBase.AddObject("PVUserPrivVws", pVUserPrivVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RCCompleteVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRCCompleteVws(ByVal rCCompleteVw As RCCompleteVw)
        MyBase.AddObject("RCCompleteVws", rCCompleteVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the RCOpenVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToRCOpenVws(ByVal rCOpenVw As RCOpenVw)
        MyBase.AddObject("RCOpenVws", rCOpenVw)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the EscalationLevels EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToEscalationLevels(ByVal escalationLevel As EscalationLevel)
        MyBase.AddObject("EscalationLevels", escalationLevel)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PVNonConfVws EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPVNonConfVws(ByVal pVNonConfVw As PVNonConfVw)
        MyBase.AddObject("PVNonConfVws", pVNonConfVw)
    End Sub
    #End Region
End Class
