''' <summary>
''' Holds one SchPeltCode with its four integer LT values and the AssemLineId of its AssemblyLine.
''' </summary>
Public Class SchPeltLT
    Public Property SchPeltLTId() As Integer
    Public Property AssemLineId() As Integer
    Public Property SchPeltCode() As String
    Public Property SchPeltFabLT() As Integer
    Public Property SchPeltMatLT() As Integer
    Public Property SchPeltMfgLT() As Integer
    Public Property SchPeltPrepLT() As Integer

    ''' <summary>
    ''' Overridable, so a derived type can supply this value.
    ''' </summary>
    Public Overridable Property AssemblyLine As AssemblyLine
End Class
