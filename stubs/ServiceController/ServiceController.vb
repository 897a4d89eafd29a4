' Stand-in for System.ServiceProcess.ServiceController, whose Mono constructor throws
' NotImplementedException, so the main window (frmprincipal.Designer.vb) could not be built. Only
' the members the designer sets; it names a Windows service and does nothing with it.
Namespace Global.System.ServiceProcess

    Public Class ServiceController
        Inherits System.ComponentModel.Component

        Public Property MachineName As String = "."

        Public Property ServiceName As String = ""
    End Class

End Namespace
