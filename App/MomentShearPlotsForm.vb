' Empty code half of a form whose two tabs each host a ZedGraph plot.
Imports System.Linq.Expressions
Imports BriefFiniteElementNet
Imports BriefFiniteElementNet.Common
Imports Extensions

Public Class MomentShearPlotsForm

End Class
