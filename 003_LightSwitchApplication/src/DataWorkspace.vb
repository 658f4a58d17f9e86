''' <summary>
''' The data workspace of the application: one ApplicationData data service, created through the current application's
''' data service factory on first use.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class DataWorkspace
    Inherits Global.Microsoft.LightSwitch.Framework.Base.DataWorkspaceBase

    Public ReadOnly Property ApplicationData As ApplicationData
        Get
            Return Me.GetDataService(Of ApplicationData)()
        End Get
    End Property
End Class
