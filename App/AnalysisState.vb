' Module-wide analysis state: public status flags and a step counter, plus a private
' BriefFiniteElementNet model with node and bar-element lists.
Imports BriefFiniteElementNet
Imports BriefFiniteElementNet.Elements
Imports ZedGraph

Module AnalysisState

    Public _stepCount As Integer
    Public _isAnalysisRunning As Boolean, _isModelLoaded As Boolean, _isResultsReady As Boolean, _isDirty As Boolean
    Dim _model As Model
    Dim _nodes As List(Of Node)
    Dim _elements As List(Of BarElement)

End Module
