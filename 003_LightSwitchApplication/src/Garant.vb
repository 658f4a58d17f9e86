Partial Public Class Garant

    Private Sub FullName_Compute(ByRef result As String)
        ' This property was declared to return text. Set it to the text that
        ' should produce this computed property.
        If Not Nachname = Nothing Then
            result = parseWord(result, Nachname)
        End If
        If Not Vorname = Nothing Then
            result = parseWord(result, Vorname)
        End If
        If Not Adresse = Nothing Then
            result = parseWord(result, Adresse)
        End If
        If Not Adresse1 = Nothing Then
            result = parseWord(result, Adresse1)
        End If
        If Not IsNothing(Me.ZipCode) Then
            result = parseWord(result, Me.ZipCode.Plz & " " & Me.ZipCode.Ort)
        End If

    End Sub

    Private Function parseWord(Text As String, geparst As String)
        ' Empty text counts as Nothing here too, so the first part gets no leading space.
        If Text = Nothing Then
            parseWord = geparst
        Else
            parseWord = Text & " " & geparst
        End If
    End Function

End Class
