' Describes one routing step for an assembly line, which is linked both by AssemLineId and by the
' AssemblyLine navigation property. Each step names its series, work center and operation along
' with the next work center and operation, so rows can be chained into a route. All timing and
' limit fields are nullable integers, so any of them may be absent.
Partial Public Class RoutingSeq
    Public Property RoutingSeqId As Integer
    Public Property AssemLineId As Integer
    Public Property RtSeqSeries As String
    Public Property RtSeqWorkCenter As String
    Public Property RtSeqOperation As String
    Public Property RtSeqNextWorkCtr As String
    Public Property RtSeqNextOperation As String
    Public Property RtSeqQueueTm As Nullable(Of Integer)
    Public Property RtSeqQueueTmLowLimit As Nullable(Of Integer)
    Public Property RtSeqLeadTm As Nullable(Of Integer)
    Public Property RtSeqBaseTm As Nullable(Of Integer)
    Public Property RtSeqFeatureTm1 As Nullable(Of Integer)
    Public Property RtSeqFeatureTm2 As Nullable(Of Integer)
    Public Property RtSeqFeatureTm3 As Nullable(Of Integer)
    Public Property RtSeqFeatureTm4 As Nullable(Of Integer)
    Public Property RtSeqFeatureTm5 As Nullable(Of Integer)
    Public Property RtSeqFeatureKey As String
    Public Property RtSeqComment As String
    Public Property RtSeqSync2WC As Nullable(Of Boolean)

    Public Overridable Property AssemblyLine As AssemblyLine
End Class
