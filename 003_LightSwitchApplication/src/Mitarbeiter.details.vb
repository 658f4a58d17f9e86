Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Client
Imports Microsoft.LightSwitch.Presentation
Imports Microsoft.LightSwitch.Presentation.Extensions

Partial Public Class Mitarbeiter

    ''' <summary>
    ''' Surname comes first. A name that is Nothing becomes empty, but the separating space
    ''' stays.
    ''' </summary>
    Private Sub FullName_Compute(ByRef result As String)
        ' Set result to the desired field value
        result = Nachname & " " & Vorname
    End Sub

End Class
