Imports LightSwitchApplication
Imports Xunit

Public Class Smoke
    <Fact>
    Public Sub NewPatientGetsNumber()
        Host.StartServer()
        Dim ws As New DataWorkspace()
        Dim counter As New Numbers(ws.ApplicationData.NumbersSet)
        counter.Name = "PAT_ID"
        counter.Number = 41
        ws.ApplicationData.SaveChanges()
        Dim p As New Patient(ws.ApplicationData.PatientSet)
        p.Nachname = "Muster"
        ws.ApplicationData.SaveChanges()
        Assert.Equal(42, p.Pat_id)
        Dim ws2 As New DataWorkspace()
        Dim stored = ws2.ApplicationData.QryPatientSuchen("Muster", Nothing, Nothing, Nothing).Single()
        Assert.Equal(42, stored.Pat_id)
        Assert.Equal(42.0, stored.Numbers.Number)
    End Sub
End Class
