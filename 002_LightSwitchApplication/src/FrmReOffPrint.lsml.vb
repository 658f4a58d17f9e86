' Once the screen's viewer control becomes available, a Stimulsoft report template is loaded from
' a fixed folder under the user's Documents. The report is bound to this screen as its business
' object, rendered, and handed to the viewer.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Client
Imports Microsoft.LightSwitch.Presentation
Imports Microsoft.LightSwitch.Presentation.Extensions
Imports Microsoft.LightSwitch.RuntimeServer
Imports Microsoft.LightSwitch.Client
Imports System
Imports System.Windows.Controls
Imports System.IO
Imports Stimulsoft
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Web
Imports Stimulsoft.Report.Viewer
Public Class FrmReOffPrint

    Private Sub FrmReOffPrint_Activated()
        ' Removing before adding keeps a single subscription, so repeated activations don't load
        ' and render the report more than once.
        RemoveHandler Me.FindControl("ViewerControl").ControlAvailable, AddressOf Druck
        AddHandler Me.FindControl("ViewerControl").ControlAvailable, AddressOf Druck
    End Sub
    Private Sub Druck(ByVal Sender As Object, ByVal e As ControlAvailableEventArgs)

        Dim oReport As New StiReport
        Dim oStream As FileStream

        ' Hole den Vorlagen Path
        Dim sRptPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Visual Studio 2012\Projects\Apollo-Sample\Apollo-Denta\Report\"

        ' Lade den Report Style
        oStream = New FileStream(sRptPath & "RechnungPrivat.mrt", FileMode.Open, FileAccess.Read)
        Try
            oReport.Load(oStream)

            ' Clearing the dictionary drops the data definitions saved in the template, so only
            ' the screen object registered next supplies data.
            oReport.Dictionary.Clear()
            ' The template's fields must refer to category "Apollo" and name "RgOff" to reach this
            ' screen's data.
            oReport.RegBusinessObject("Apollo", "RgOff", Me)
            oReport.Dictionary.SynchronizeBusinessObjects()

            ' Gibt an, ob der im Bericht anzuzeigende Datensatz fertig gerendert ist, bevor der Benutzer anfangen kann; ansonsten muss der Benutzer warten, bis die anderen Seiten gerendert werden.
            oReport.Render()
        Finally
            ' The stream is closed even if loading or rendering throws, and then the viewer never
            ' receives a report.
            oStream.Close()
            oStream.Dispose()
            oStream = Nothing
        End Try

        ' If the control is not a Stimulsoft viewer, this cast throws.
        CType(e.Control, IStiViewerControl).Report = oReport

    End Sub
    Private Sub FrmReOffPrint_Created()

    End Sub
End Class
