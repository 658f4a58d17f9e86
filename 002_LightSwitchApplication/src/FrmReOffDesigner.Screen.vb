''' <summary>Designs the report template against the invoice or quote with the Id RgOffID: its header and its positions.</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Partial Public NotInheritable Class FrmReOffDesigner
    Inherits Global.Microsoft.LightSwitch.Framework.Client.ScreenObject

    Private _DataWorkspace As Global.LightSwitchApplication.DataWorkspace
    ''' <summary>
    ''' Stays 0 until RgOffID is assigned, because CreateInstance takes no Id. Both queries read it
    ''' through the RgOffID property.
    ''' </summary>
    Private _RgOffID As Integer
    Private _ReOffKopf As ReOffKopf
    ''' <summary>
    ''' Built on the first read of ReOffPosCollection and reused afterwards. Each Load runs its
    ''' query again.
    ''' </summary>
    Private _ReOffPosCollection As Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffPos)

    ''' <summary>
    ''' Unlike FrmReOffPrint, this takes no Id, so nothing loads until RgOffID is set.
    ''' </summary>
    Public Shared Function CreateInstance() As FrmReOffDesigner
        Return New FrmReOffDesigner()
    End Function

    Public ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            If _DataWorkspace Is Nothing Then _DataWorkspace = New Global.LightSwitchApplication.DataWorkspace()
            Return _DataWorkspace
        End Get
    End Property

    ''' <summary>Setting it loads that header and its positions.</summary>
    Public Property RgOffID As Integer
        Get
            Return _RgOffID
        End Get
        Set(value As Integer)
            _RgOffID = value
            ' Every assignment reloads both header and positions straight away, even when the
            ' value is unchanged.
            Me.OnLoadData()
        End Set
    End Property

    Public ReadOnly Property ReOffKopf As ReOffKopf
        Get
            Return _ReOffKopf
        End Get
    End Property

    Public ReadOnly Property ReOffPosCollection As Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffPos)
        Get
            If _ReOffPosCollection Is Nothing Then
                ' The lambda reads Me.RgOffID each time the query runs, not when the collection is
                ' built. A later RgOffID therefore takes effect on the next Load.
                _ReOffPosCollection = New Global.Microsoft.LightSwitch.Framework.Client.VisualCollection(Of ReOffPos)(Function() Me.DataWorkspace.ApplicationData.QrySearchReOffPos(Me.RgOffID))
            End If
            Return _ReOffPosCollection
        End Get
    End Property

    Protected Overrides Sub OnInitializeDataWorkspace(saveChangesTo As Global.System.Collections.Generic.List(Of Global.Microsoft.LightSwitch.IDataService))
        Me.FrmReOffDesigner_InitializeDataWorkspace(saveChangesTo)
    End Sub

    Protected Overrides Sub OnCreated()
        Me.FrmReOffDesigner_Created()
    End Sub

    Protected Overrides Sub OnLoadData()
        ' FirstOrDefault leaves the header Nothing when no row matches RgOffID, and keeps only the
        ' first row when several do.
        _ReOffKopf = Me.DataWorkspace.ApplicationData.QryRgOffSearch(Me.RgOffID).FirstOrDefault()
        Me.ReOffPosCollection.Load()
    End Sub
End Class
