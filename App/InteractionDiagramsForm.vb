' Empty code half of a form whose three tabs each host a ZedGraph plot.
Imports ZedGraph
Imports BriefFiniteElementNet
Imports BriefFiniteElementNet.Common
Imports Extensions

Public Class InteractionDiagramsForm

End Class
