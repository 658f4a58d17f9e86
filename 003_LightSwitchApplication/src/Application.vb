''' <summary>
''' The application as the common code sees it: whichever of the server's and the client's applications runs on this
''' thread. Inside the server and the client part their own Application class takes the place of this one.
''' </summary>
Public NotInheritable Class Application
    Public Shared ReadOnly Property Current As Global.Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            Return CType(Global.Microsoft.LightSwitch.Framework.Base.ApplicationObject.Current, Global.Microsoft.LightSwitch.IApplication(Of DataWorkspace))
        End Get
    End Property
End Class
