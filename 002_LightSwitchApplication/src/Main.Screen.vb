''' <summary>The list of invoices and quotes; the Print command prints the selected one.</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Partial Public Class Main
    Inherits Global.Microsoft.LightSwitch.Framework.Client.ScreenObject

    Private _DataWorkspace As Global.LightSwitchApplication.DataWorkspace
    ''' <summary>
    ''' Created on the first read of ReOffKopfCollection and reused after that. OnLoadData fills it.
    ''' </summary>
    Private _ReOffKopfCollection As Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffKopf)

    Public Shared Function CreateInstance() As Main
        Return New Main()
    End Function

    Public ReadOnly Property Application As Global.LightSwitchApplication.Application
        Get
            ' Not stored per screen: each read goes to Application.Current.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    Public ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            If _DataWorkspace Is Nothing Then _DataWorkspace = New Global.LightSwitchApplication.DataWorkspace()
            Return _DataWorkspace
        End Get
    End Property

    Public ReadOnly Property ReOffKopfCollection As Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffKopf)
        Get
            If _ReOffKopfCollection Is Nothing Then
                ' The query is the whole ReOffKopfSet, with no filter of its own.
                _ReOffKopfCollection = New Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffKopf)(Function() Me.DataWorkspace.ApplicationData.ReOffKopfSet)
            End If
            Return _ReOffKopfCollection
        End Get
    End Property

    ''' <summary>The Print command.</summary>
    Public Sub Print()
        ' All the work, including which row is printed, lies in Print_Execute. This member only
        ' gives the command its public name.
        Me.Print_Execute()
    End Sub

    Protected Overrides Sub OnLoadData()
        ' Reading ReOffKopfCollection here also creates it on the first load.
        Me.ReOffKopfCollection.Load()
    End Sub
End Class
