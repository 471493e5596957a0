' Empty code half of a form that shows one FixedDataGridView results grid.
Imports Extensions
Imports BriefFiniteElementNet
Imports BriefFiniteElementNet.Common
Imports ZedGraph

Public Class ConnectionResultsForm

End Class
