''' <summary>Prints the invoice or quote with the Id RgOffID: its header and its positions.</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Partial Public Class FrmReOffPrint
    Inherits Global.Microsoft.LightSwitch.Framework.Client.ScreenObject

    Private _DataWorkspace As Global.LightSwitchApplication.DataWorkspace
    Private _RgOffID As Integer
    Private _ReOffKopf As ReOffKopf
    Private _ReOffPosCollection As Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffPos)

    ''' <summary>
    ''' The Id goes straight into the field, bypassing any setter, so nothing loads here. RgOffID
    ''' then stays fixed for the life of the screen.
    ''' </summary>
    Public Shared Function CreateInstance(ByVal RgOffID As Integer) As FrmReOffPrint
        Dim screen As New FrmReOffPrint()
        screen._RgOffID = RgOffID
        Return screen
    End Function

    Public ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            If _DataWorkspace Is Nothing Then _DataWorkspace = New Global.LightSwitchApplication.DataWorkspace()
            Return _DataWorkspace
        End Get
    End Property

    ''' <summary>
    ''' Read-only, unlike the designer's RgOffID: the value given to CreateInstance is the only one
    ''' this screen ever queries with.
    ''' </summary>
    Public ReadOnly Property RgOffID As Integer
        Get
            Return _RgOffID
        End Get
    End Property

    Public ReadOnly Property ReOffKopf As ReOffKopf
        Get
            Return _ReOffKopf
        End Get
    End Property

    Public ReadOnly Property ReOffPosCollection As Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffPos)
        Get
            If _ReOffPosCollection Is Nothing Then
                ' Built on first read and reused. The query reads RgOffID when it runs.
                _ReOffPosCollection = New Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffPos)(Function() Me.DataWorkspace.ApplicationData.QrySearchReOffPos(Me.RgOffID))
            End If
            Return _ReOffPosCollection
        End Get
    End Property

    Protected Overrides Sub OnCreated()
        Me.FrmReOffPrint_Created()
    End Sub

    Protected Overrides Sub OnLoadData()
        ' The header lookup works as in FrmReOffDesigner: Nothing when no row matches, the first
        ' row when several do. Positions load after it through the same Id.
        _ReOffKopf = Me.DataWorkspace.ApplicationData.QryRgOffSearch(Me.RgOffID).FirstOrDefault()
        Me.ReOffPosCollection.Load()
    End Sub

    Protected Overrides Sub OnActivated()
        ' Forwards activation to FrmReOffPrint_Activated. No data is reloaded here.
        Me.FrmReOffPrint_Activated()
    End Sub
End Class
