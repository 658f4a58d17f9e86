' Once the designer control is available, asks the user for an .mrt report file, loads it,
' registers this screen and its position collection as business objects, and shows the report in
' the designer.
Imports System
Imports System.Windows.Controls
Imports Microsoft.LightSwitch.Presentation.Extensions

Public NotInheritable Partial Class FrmReOffDesigner


    Private Sub FrmReOffDesigner_Created()


        AddHandler Me.FindControl("DesignerControl").ControlAvailable,
            AddressOf Designing
    End Sub

    Private Sub Designing(ByVal Sender As Object, ByVal e As Microsoft.LightSwitch.Presentation.ControlAvailableEventArgs)
        ' Sets RgOffID to 3 before the screen is registered with the report.
        Me.RgOffID = 3

        Dim dia As New OpenFileDialog()
        dia.Filter = "*.mrt|*.mrt"
        Dim fs As System.IO.FileStream
        Dim rep As Stimulsoft.Report.StiReport
        If dia.ShowDialog() = True Then
            fs = dia.File.OpenRead()
            Try
                rep = New Stimulsoft.Report.StiReport()
                rep.Load(fs)
                rep.RegBusinessObject("Apollo", "RgOff", Me)
                rep.RegBusinessObject("Apollo", "Rgpos", Me.ReOffPosCollection)
                ' Runs after both registrations so the dictionary can pick them up.
                rep.Dictionary.SynchronizeBusinessObjects(2)
                CType(e.Control, Stimulsoft.Report.SLDesign.StiSLDesignerControl).Report = rep
            Finally
                ' Closes the stream even if loading or registering fails.
                fs.Close()
                fs.Dispose()
                fs = Nothing
            End Try

        End If
    End Sub
End Class
