Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch.Server

Namespace LightSwitchApplication.Implementation
    ''' <summary>
    ''' Binds the LightSwitch server DataService base class to the ApplicationData object context
    ''' type. Its only custom behavior is the CreateDataService override.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public Class ApplicationDataDataService
        Inherits Microsoft.LightSwitch.ServerGenerated.Implementation.DataService(Of Global.ApplicationData.Implementation.ApplicationDataObjectContext)

        ''' <summary>
        ''' The parameterless constructor does no setup of its own.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Overrides the base-class hook that supplies the IDataService this service works through.
        ''' </summary>
        Protected Overrides Function CreateDataService() As Microsoft.LightSwitch.IDataService
            ' Each call builds a new DataWorkspace and returns only its ApplicationData source.
            Return (New DataWorkspace()).ApplicationData
        End Function
    End Class
End Namespace
