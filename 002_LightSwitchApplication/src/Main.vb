' Passes the selected ReOffKopfCollection item's Id to ShowFrmReOffPrint; without a selection,
' nothing happens.
Partial Public Class Main

    Private Sub Print_Execute()
        If ReOffKopfCollection.SelectedItem IsNot Nothing Then
            Me.Application.ShowFrmReOffPrint(ReOffKopfCollection.SelectedItem.Id)
        End If
    End Sub

End Class
