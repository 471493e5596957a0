' Types of the OOFEM model interface that the options and the main window hold. The namespace is
' global, so qualafen's code and the application's reach it as OoModel.
Namespace Global.OoModel

    ''' <summary>
    ''' OOFEM settings saved inside opts, so it is serializable like opts itself.
    ''' </summary>
    <Serializable()> _
    Public Class OOFEMopts
    End Class

    ''' <summary>
    ''' Output of a model run, kept by the main window.
    ''' </summary>
    Public Class modelOut
    End Class

End Namespace
