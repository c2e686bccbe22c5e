Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="ControlChartDefVw")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ControlChartDefVw
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new ControlChartDefVw object.
    '''</summary>
    '''<param name="cChdrId">Initial value of the CChdrId property.</param>
    '''<param name="cCDefId">Initial value of the CCDefId property.</param>
    Public Shared Function CreateControlChartDefVw(cChdrId As Int32, cCDefId As Int32) As ControlChartDefVw
        Dim newControlChartDefVw As New ControlChartDefVw()
        newControlChartDefVw.CChdrId = cChdrId
        newControlChartDefVw.CCDefId = cCDefId
        Return newControlChartDefVw
    End Function

#End Region

#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CChdrId() As Int32
        Get
            Return _CChdrId
        End Get
        Set(value As Int32)
            If _CChdrId <> value Then
                ReportPropertyChanging("CChdrId")
                _CChdrId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CChdrId")
            End If
        End Set
    End Property
    Private _CChdrId As Int32

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrName() As String
        Get
            Return _CCHdrName
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrName")
            _CCHdrName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrName")
        End Set
    End Property
    Private _CCHdrName As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrType() As Nullable(Of Int32)
        Get
            Return _CCHdrType
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCHdrType")
            _CCHdrType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrType")
        End Set
    End Property
    Private _CCHdrType As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrFormName() As String
        Get
            Return _CCHdrFormName
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrFormName")
            _CCHdrFormName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrFormName")
        End Set
    End Property
    Private _CCHdrFormName As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrHeading() As String
        Get
            Return _CCHdrHeading
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrHeading")
            _CCHdrHeading = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrHeading")
        End Set
    End Property
    Private _CCHdrHeading As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrTitle1() As String
        Get
            Return _CCHdrTitle1
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrTitle1")
            _CCHdrTitle1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrTitle1")
        End Set
    End Property
    Private _CCHdrTitle1 As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrTitle2() As String
        Get
            Return _CCHdrTitle2
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrTitle2")
            _CCHdrTitle2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrTitle2")
        End Set
    End Property
    Private _CCHdrTitle2 As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrLogoGrpFile() As String
        Get
            Return _CCHdrLogoGrpFile
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrLogoGrpFile")
            _CCHdrLogoGrpFile = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrLogoGrpFile")
        End Set
    End Property
    Private _CCHdrLogoGrpFile As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrChartActive() As Nullable(Of Boolean)
        Get
            Return _CCHdrChartActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("CCHdrChartActive")
            _CCHdrChartActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrChartActive")
        End Set
    End Property
    Private _CCHdrChartActive As Nullable(Of Boolean)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrListOrder() As Nullable(Of Int32)
        Get
            Return _CCHdrListOrder
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCHdrListOrder")
            _CCHdrListOrder = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrListOrder")
        End Set
    End Property
    Private _CCHdrListOrder As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrUCLMax() As Nullable(Of Double)
        Get
            Return _CCHdrUCLMax
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrUCLMax")
            _CCHdrUCLMax = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrUCLMax")
        End Set
    End Property
    Private _CCHdrUCLMax As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrLCLMin() As Nullable(Of Double)
        Get
            Return _CCHdrLCLMin
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrLCLMin")
            _CCHdrLCLMin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrLCLMin")
        End Set
    End Property
    Private _CCHdrLCLMin As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrHistoricalMean() As Nullable(Of Double)
        Get
            Return _CCHdrHistoricalMean
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrHistoricalMean")
            _CCHdrHistoricalMean = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrHistoricalMean")
        End Set
    End Property
    Private _CCHdrHistoricalMean As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrTargetMean() As Nullable(Of Double)
        Get
            Return _CCHdrTargetMean
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrTargetMean")
            _CCHdrTargetMean = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrTargetMean")
        End Set
    End Property
    Private _CCHdrTargetMean As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrKeyInMargin() As Nullable(Of Boolean)
        Get
            Return _CCHdrKeyInMargin
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("CCHdrKeyInMargin")
            _CCHdrKeyInMargin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrKeyInMargin")
        End Set
    End Property
    Private _CCHdrKeyInMargin As Nullable(Of Boolean)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrGraphImage() As Byte()
        Get
            Return StructuralObject.GetValidValue(_CCHdrGraphImage)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("CCHdrGraphImage")
            _CCHdrGraphImage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrGraphImage")
        End Set
    End Property
    Private _CCHdrGraphImage As Byte()

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDefId() As Int32
        Get
            Return _CCDefId
        End Get
        Set(value As Int32)
            If _CCDefId <> value Then
                ReportPropertyChanging("CCDefId")
                _CCDefId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CCDefId")
            End If
        End Set
    End Property
    Private _CCDefId As Int32

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefResponsibleComposite() As Nullable(Of Int64)
        Get
            Return _CCDefResponsibleComposite
        End Get
        Set(value As Nullable(Of Int64))
            ReportPropertyChanging("CCDefResponsibleComposite")
            _CCDefResponsibleComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefResponsibleComposite")
        End Set
    End Property
    Private _CCDefResponsibleComposite As Nullable(Of Int64)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefAffectedComposite() As Nullable(Of Int64)
        Get
            Return _CCDefAffectedComposite
        End Get
        Set(value As Nullable(Of Int64))
            ReportPropertyChanging("CCDefAffectedComposite")
            _CCDefAffectedComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefAffectedComposite")
        End Set
    End Property
    Private _CCDefAffectedComposite As Nullable(Of Int64)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefDefectComposite() As Nullable(Of Int64)
        Get
            Return _CCDefDefectComposite
        End Get
        Set(value As Nullable(Of Int64))
            ReportPropertyChanging("CCDefDefectComposite")
            _CCDefDefectComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefDefectComposite")
        End Set
    End Property
    Private _CCDefDefectComposite As Nullable(Of Int64)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefDeviceComposite() As Nullable(Of Int64)
        Get
            Return _CCDefDeviceComposite
        End Get
        Set(value As Nullable(Of Int64))
            ReportPropertyChanging("CCDefDeviceComposite")
            _CCDefDeviceComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefDeviceComposite")
        End Set
    End Property
    Private _CCDefDeviceComposite As Nullable(Of Int64)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefQCProgramComposite() As Nullable(Of Int64)
        Get
            Return _CCDefQCProgramComposite
        End Get
        Set(value As Nullable(Of Int64))
            ReportPropertyChanging("CCDefQCProgramComposite")
            _CCDefQCProgramComposite = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefQCProgramComposite")
        End Set
    End Property
    Private _CCDefQCProgramComposite As Nullable(Of Int64)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefChartType() As Nullable(Of Int32)
        Get
            Return _CCDefChartType
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCDefChartType")
            _CCDefChartType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefChartType")
        End Set
    End Property
    Private _CCDefChartType As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefUpdateSched() As Nullable(Of Int32)
        Get
            Return _CCDefUpdateSched
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCDefUpdateSched")
            _CCDefUpdateSched = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefUpdateSched")
        End Set
    End Property
    Private _CCDefUpdateSched As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefMinSampleSize() As Nullable(Of Int32)
        Get
            Return _CCDefMinSampleSize
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCDefMinSampleSize")
            _CCDefMinSampleSize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCDefMinSampleSize")
        End Set
    End Property
    Private _CCDefMinSampleSize As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefWorkCenter() As String
        Get
            Return _CCDefWorkCenter
        End Get
        Set(value As String)
            ReportPropertyChanging("CCDefWorkCenter")
            _CCDefWorkCenter = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCDefWorkCenter")
        End Set
    End Property
    Private _CCDefWorkCenter As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCDefWorkCtrFilter() As String
        Get
            Return _CCDefWorkCtrFilter
        End Get
        Set(value As String)
            ReportPropertyChanging("CCDefWorkCtrFilter")
            _CCDefWorkCtrFilter = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCDefWorkCtrFilter")
        End Set
    End Property
    Private _CCDefWorkCtrFilter As String

#End Region

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SE0085VMSModel", Name:="ControlChartsVw")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ControlChartsVw
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new ControlChartsVw object.
    '''</summary>
    '''<param name="cChdrId">Initial value of the CChdrId property.</param>
    '''<param name="cCDataId">Initial value of the CCDataId property.</param>
    '''<param name="cCDataPointLabel">Initial value of the CCDataPointLabel property.</param>
    '''<param name="cCDataSubGroupCount">Initial value of the CCDataSubGroupCount property.</param>
    '''<param name="cCDataSubGroupSize">Initial value of the CCDataSubGroupSize property.</param>
    '''<param name="cCDataGroup">Initial value of the CCDataGroup property.</param>
    '''<param name="cCDataSampleDate">Initial value of the CCDataSampleDate property.</param>
    Public Shared Function CreateControlChartsVw(cChdrId As Int32, cCDataId As Int32, cCDataPointLabel As String, cCDataSubGroupCount As Double, cCDataSubGroupSize As Double, cCDataGroup As Int32, cCDataSampleDate As Date) As ControlChartsVw
        Dim newControlChartsVw As New ControlChartsVw()
        newControlChartsVw.CChdrId = cChdrId
        newControlChartsVw.CCDataId = cCDataId
        newControlChartsVw.CCDataPointLabel = cCDataPointLabel
        newControlChartsVw.CCDataSubGroupCount = cCDataSubGroupCount
        newControlChartsVw.CCDataSubGroupSize = cCDataSubGroupSize
        newControlChartsVw.CCDataGroup = cCDataGroup
        newControlChartsVw.CCDataSampleDate = cCDataSampleDate
        Return newControlChartsVw
    End Function

#End Region

#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CChdrId() As Int32
        Get
            Return _CChdrId
        End Get
        Set(value As Int32)
            If _CChdrId <> value Then
                ReportPropertyChanging("CChdrId")
                _CChdrId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CChdrId")
            End If
        End Set
    End Property
    Private _CChdrId As Int32

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrName() As String
        Get
            Return _CCHdrName
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrName")
            _CCHdrName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrName")
        End Set
    End Property
    Private _CCHdrName As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrType() As Nullable(Of Int32)
        Get
            Return _CCHdrType
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCHdrType")
            _CCHdrType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrType")
        End Set
    End Property
    Private _CCHdrType As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrFormName() As String
        Get
            Return _CCHdrFormName
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrFormName")
            _CCHdrFormName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrFormName")
        End Set
    End Property
    Private _CCHdrFormName As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrHeading() As String
        Get
            Return _CCHdrHeading
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrHeading")
            _CCHdrHeading = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrHeading")
        End Set
    End Property
    Private _CCHdrHeading As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrTitle1() As String
        Get
            Return _CCHdrTitle1
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrTitle1")
            _CCHdrTitle1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrTitle1")
        End Set
    End Property
    Private _CCHdrTitle1 As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrTitle2() As String
        Get
            Return _CCHdrTitle2
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrTitle2")
            _CCHdrTitle2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrTitle2")
        End Set
    End Property
    Private _CCHdrTitle2 As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrLogoGrpFile() As String
        Get
            Return _CCHdrLogoGrpFile
        End Get
        Set(value As String)
            ReportPropertyChanging("CCHdrLogoGrpFile")
            _CCHdrLogoGrpFile = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrLogoGrpFile")
        End Set
    End Property
    Private _CCHdrLogoGrpFile As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrChartActive() As Nullable(Of Boolean)
        Get
            Return _CCHdrChartActive
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("CCHdrChartActive")
            _CCHdrChartActive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrChartActive")
        End Set
    End Property
    Private _CCHdrChartActive As Nullable(Of Boolean)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrListOrder() As Nullable(Of Int32)
        Get
            Return _CCHdrListOrder
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CCHdrListOrder")
            _CCHdrListOrder = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrListOrder")
        End Set
    End Property
    Private _CCHdrListOrder As Nullable(Of Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrUCLMax() As Nullable(Of Double)
        Get
            Return _CCHdrUCLMax
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrUCLMax")
            _CCHdrUCLMax = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrUCLMax")
        End Set
    End Property
    Private _CCHdrUCLMax As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrLCLMin() As Nullable(Of Double)
        Get
            Return _CCHdrLCLMin
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrLCLMin")
            _CCHdrLCLMin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrLCLMin")
        End Set
    End Property
    Private _CCHdrLCLMin As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrHistoricalMean() As Nullable(Of Double)
        Get
            Return _CCHdrHistoricalMean
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrHistoricalMean")
            _CCHdrHistoricalMean = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrHistoricalMean")
        End Set
    End Property
    Private _CCHdrHistoricalMean As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrTargetMean() As Nullable(Of Double)
        Get
            Return _CCHdrTargetMean
        End Get
        Set(value As Nullable(Of Double))
            ReportPropertyChanging("CCHdrTargetMean")
            _CCHdrTargetMean = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrTargetMean")
        End Set
    End Property
    Private _CCHdrTargetMean As Nullable(Of Double)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrKeyInMargin() As Nullable(Of Boolean)
        Get
            Return _CCHdrKeyInMargin
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("CCHdrKeyInMargin")
            _CCHdrKeyInMargin = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CCHdrKeyInMargin")
        End Set
    End Property
    Private _CCHdrKeyInMargin As Nullable(Of Boolean)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CCHdrGraphImage() As Byte()
        Get
            Return StructuralObject.GetValidValue(_CCHdrGraphImage)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("CCHdrGraphImage")
            _CCHdrGraphImage = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CCHdrGraphImage")
        End Set
    End Property
    Private _CCHdrGraphImage As Byte()

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDataId() As Int32
        Get
            Return _CCDataId
        End Get
        Set(value As Int32)
            If _CCDataId <> value Then
                ReportPropertyChanging("CCDataId")
                _CCDataId = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CCDataId")
            End If
        End Set
    End Property
    Private _CCDataId As Int32

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDataPointLabel() As String
        Get
            Return _CCDataPointLabel
        End Get
        Set(value As String)
            If _CCDataPointLabel <> value Then
                ReportPropertyChanging("CCDataPointLabel")
                _CCDataPointLabel = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("CCDataPointLabel")
            End If
        End Set
    End Property
    Private _CCDataPointLabel As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDataSubGroupCount() As Double
        Get
            Return _CCDataSubGroupCount
        End Get
        Set(value As Double)
            If _CCDataSubGroupCount <> value Then
                ReportPropertyChanging("CCDataSubGroupCount")
                _CCDataSubGroupCount = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CCDataSubGroupCount")
            End If
        End Set
    End Property
    Private _CCDataSubGroupCount As Double

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDataSubGroupSize() As Double
        Get
            Return _CCDataSubGroupSize
        End Get
        Set(value As Double)
            If _CCDataSubGroupSize <> value Then
                ReportPropertyChanging("CCDataSubGroupSize")
                _CCDataSubGroupSize = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CCDataSubGroupSize")
            End If
        End Set
    End Property
    Private _CCDataSubGroupSize As Double

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDataGroup() As Int32
        Get
            Return _CCDataGroup
        End Get
        Set(value As Int32)
            If _CCDataGroup <> value Then
                ReportPropertyChanging("CCDataGroup")
                _CCDataGroup = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CCDataGroup")
            End If
        End Set
    End Property
    Private _CCDataGroup As Int32

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CCDataSampleDate() As Date
        Get
            Return _CCDataSampleDate
        End Get
        Set(value As Date)
            If _CCDataSampleDate <> value Then
                ReportPropertyChanging("CCDataSampleDate")
                _CCDataSampleDate = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("CCDataSampleDate")
            End If
        End Set
    End Property
    Private _CCDataSampleDate As Date

#End Region

End Class
