Namespace Implementation
    ''' <summary>
    ''' The client's implementation of the ApplicationData data service: it reaches the server's data service at the
    ''' address it is built with.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Class ApplicationDataObjectContext
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.DataServiceContext

        Public Sub New(ByVal serviceRoot As Global.System.Uri)
            MyBase.New(serviceRoot)
        End Sub
    End Class
End Namespace
