' Supplies the computed properties of the ReOffKopf entity. LightSwitch calls each Name_Compute
' method when it needs the value of the computed property Name, and the method fills the result
' argument passed by reference. Rechnung_An picks whose name, salutation and address appear as
' recipient: 1 is the Patient, 2 is the Garant, and 3 is the Patient's e_ fields. ParseWords joins
' two parts with a space and puts its second argument first. The total and the per-group subtotals
' are summed over the ReOffPosCollection positions, and SubtotBezN and SubtotTPN are matched by
' the same C2.Id value N, from 1 to 6.
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Client
Imports Microsoft.LightSwitch.Presentation
Imports Microsoft.LightSwitch.Presentation.Extensions
Imports Microsoft.LightSwitch.Framework

Partial Public Class ReOffKopf
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)

#Region "ReOffName_Compute"

    ''' <summary>
    ''' Builds the recipient name as "Nachname Vorname", so Vorname Anna and Nachname Muster give
    ''' "Muster Anna". Any other Rechnung_An value leaves result unset. An exception, such as
    ''' reading from a missing Garant, is swallowed by the empty Catch and also leaves result as it
    ''' was.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Advanced)>
    Private Sub ReOffName_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            If Rechnung_An = 1 Then
                result = ParseWords(Patient.Vorname, Patient.Nachname)
            ElseIf Rechnung_An = 2 Then
                result = ParseWords(Garant.Vorname, Garant.Nachname)
            ElseIf Rechnung_An = 3 Then
                result = ParseWords(Patient.e_Vorname, Patient.e_Name)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns Geparst alone when Text is empty, otherwise Geparst, a space and Text. VB string
    ''' comparison treats Nothing and "" as equal, so both take the first branch. With Geparst
    ''' Muster and Text Anna it returns "Muster Anna".
    ''' </summary>
    Private Function ParseWords(Text As String, Geparst As String)
        If Text = Nothing Then
            Return Geparst
        Else
            Return Geparst + " " + Text
        End If
    End Function
#End Region

#Region "PatName_Compute"

    ''' <summary>
    ''' Always uses the patient's own name in the same Nachname Vorname order, whatever Rechnung_An
    ''' holds.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub PatName_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            result = ParseWords(Patient.Vorname, Patient.Nachname)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "ReAdresse_Compute"

    ''' <summary>
    ''' Passing "" as Text makes ParseWords return the address line unchanged. The only work done
    ''' here is choosing the source by Rechnung_An, with the same 1/2/3 mapping as ReOffName.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub ReAdresse_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            If Rechnung_An = 1 Then
                result = ParseWords("", Patient.Adresse)
            ElseIf Rechnung_An = 2 Then
                result = ParseWords("", Garant.Adresse)
            ElseIf Rechnung_An = 3 Then
                result = ParseWords("", Patient.e_Adresse)
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "ReAdresse1_Compute"

    ''' <summary>
    ''' Second address line, chosen the same way as ReAdresse.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub ReAdresse1_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            If Rechnung_An = 1 Then
                result = ParseWords("", Patient.Adresse1)
            ElseIf Rechnung_An = 2 Then
                result = ParseWords("", Garant.Adresse1)
            ElseIf Rechnung_An = 3 Then
                result = ParseWords("", Patient.e_Adresse1)
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "RePlzOrt_Compute"

    ''' <summary>
    ''' Builds "Plz Ort" from the linked postal record, so Plz 1234 and Ort Musterstadt give "1234
    ''' Musterstadt". The Garant's record is reached through ZipCode rather than PlzOrt. A missing
    ''' record raises inside the Try and leaves result unchanged.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub RePlzOrt_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            If Rechnung_An = 1 Then
                result = ParseWords(Patient.PlzOrt.Ort, Patient.PlzOrt.Plz)
            ElseIf Rechnung_An = 2 Then
                result = ParseWords(Garant.ZipCode.Ort, Garant.ZipCode.Plz)
            ElseIf Rechnung_An = 3 Then
                result = ParseWords(Patient.e_plzOrt.Ort, Patient.e_plzOrt.Plz)
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "PatAdresse_Compute"

    ''' <summary>
    ''' Uses the patient's address whatever Rechnung_An holds. An exception leaves result unchanged.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub PatAdresse_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            result = (Patient.Adresse)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "PatAdresse1_Compute"

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub PatAdresse1_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            result = (Patient.Adresse1)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "PatPlzOrt_Compute"

    ''' <summary>
    ''' Reads the combined Plz_Ort value from the record instead of joining Plz and Ort as RePlzOrt
    ''' does.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub PatPlzOrt_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            result = (Patient.PlzOrt.Plz_Ort)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Laufzeit_Compute"

    ''' <summary>
    ''' Counts the whole days between Behandlung_von and Behandlung_bis, and Days drops any
    ''' fraction. From day 3 to day 12 gives 9, and a reversed range gives a negative count. There
    ''' is no Try here, so an exception reaches the caller.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub Laufzeit_Compute(ByRef result As Integer)
        ' Set result to the desired field value

        Dim d = Behandlung_bis - Behandlung_von

        result = d.Days

    End Sub

#End Region

#Region "GesamtTotal_Compute"
    ''' <summary>
    ''' Sums Betrag over all positions, and an empty collection gives 0.
    ''' </summary>
    Protected Function GetGesamtTotal() As Decimal

        Dim gesamttotal As Decimal = 0
        For Each element In ReOffPosCollection
            gesamttotal = gesamttotal + element.Betrag
        Next
        Return gesamttotal


    End Function

    ''' <summary>
    ''' Delegates to GetGesamtTotal, so the sum is computed in one place.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub GesamtTotal_Compute(ByRef result As Decimal)
        result = GetGesamtTotal()
    End Sub

#End Region

#Region "Abgelaufen_Compute"

    ''' <summary>
    ''' The comparison with Today is strict, and Today carries no time of day. So if Behandlung_bis
    ''' is at midnight, no message appears on that day itself. In every other case where it is not
    ''' passed, result is the empty string.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub Abgelaufen_Compute(ByRef result As String)
        ' Set result to the desired field value
        If Today > Behandlung_bis Then
            result = "Laufzeit der Rechnung abgelaufen"
        Else
            result = ""
        End If

    End Sub

#End Region
#Region "PatRecall_Compute"

    ''' <summary>
    ''' Copies Recall_Datum only when it is set. When it is Nothing, result keeps whatever value the
    ''' caller passed in. Without a Try, an exception from reading Patient reaches the caller.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub PatRecall_Compute(ByRef result As Global.System.DateTime)
        ' Set result to the desired field value
        If Not IsNothing(Patient.Recall_Datum) Then
            result = Patient.Recall_Datum

        End If
    End Sub

#End Region

#Region "ReAnrede_Compute"

    ''' <summary>
    ''' Picks the salutation with the same Rechnung_An mapping as the name and address. Any other
    ''' value leaves result unset.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)> _
    Private Sub ReAnrede_Compute(ByRef result As String)
        ' Set result to the desired field value
        Try
            If Rechnung_An = 1 Then
                result = Patient.Anrede
            ElseIf Rechnung_An = 2 Then
                result = Garant.Anrede
            ElseIf Rechnung_An = 3 Then
                result = Patient.e_Anrede
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "SubtotBez"
    ''' <summary>
    ''' Returns Bezeichnung_D of the first position whose C2.Id is 1 and stops at that match. With
    ''' no such position the result is Nothing. SubtotBez2 to SubtotBez6 repeat this for Id 2 to 6.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotBez1_Compute(ByRef result As String)
        ' Set result to the desired field value
        Dim bezeichnung As String = Nothing
        For Each element In ReOffPosCollection
            If element.C2.Id = 1 Then
                bezeichnung = element.C2.Bezeichnung_D
                Exit For
            End If
        Next
        result = bezeichnung
    End Sub

    ''' <summary>
    ''' Same first-match search as SubtotBez1, for Id 2.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotBez2_Compute(ByRef result As String)
        ' Set result to the desired field value
        Dim bezeichnung As String = Nothing
        For Each element In ReOffPosCollection
            If element.C2.Id = 2 Then
                bezeichnung = element.C2.Bezeichnung_D
                Exit For
            End If
        Next
        result = bezeichnung
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotBez3_Compute(ByRef result As String)
        ' Set result to the desired field value
        Dim bezeichnung As String = Nothing
        For Each element In ReOffPosCollection
            If element.C2.Id = 3 Then
                bezeichnung = element.C2.Bezeichnung_D
                Exit For
            End If
        Next
        result = bezeichnung
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotBez4_Compute(ByRef result As String)
        ' Set result to the desired field value
        Dim bezeichnung As String = Nothing
        For Each element In ReOffPosCollection
            If element.C2.Id = 4 Then
                bezeichnung = element.C2.Bezeichnung_D
                Exit For
            End If
        Next
        result = bezeichnung
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotBez5_Compute(ByRef result As String)
        ' Set result to the desired field value
        Dim bezeichnung As String = Nothing
        For Each element In ReOffPosCollection
            If element.C2.Id = 5 Then
                bezeichnung = element.C2.Bezeichnung_D
                Exit For
            End If
        Next
        result = bezeichnung
    End Sub

    ''' <summary>
    ''' Last of the six label searches. A position whose C2.Id is outside 1 to 6 supplies no label
    ''' here.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotBez6_Compute(ByRef result As String)
        ' Set result to the desired field value
        Dim bezeichnung As String = Nothing
        For Each element In ReOffPosCollection
            If element.C2.Id = 6 Then
                bezeichnung = element.C2.Bezeichnung_D
                Exit For
            End If
        Next
        result = bezeichnung
    End Sub
#End Region

#Region "SubtotTP"
    ''' <summary>
    ''' Sums Tp_Fr over every position with C2.Id 1, and no such position gives 0. For example, Id 1
    ''' positions with 10.50 and 4.25 plus an Id 2 position with 3.00 give 14.75 here and 3.00 in
    ''' SubtotTP2. It pairs with SubtotBez1 by the same Id.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotTP1_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim subTp As Decimal = 0
        For Each element In ReOffPosCollection
            If element.C2.Id = 1 Then
                subTp = subTp + element.Tp_Fr
            End If
        Next
        result = subTp
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotTP2_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim subTp As Decimal = 0
        For Each element In ReOffPosCollection
            If element.C2.Id = 2 Then
                subTp = subTp + element.Tp_Fr
            End If
        Next
        result = subTp
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotTP3_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim subTp As Decimal = 0
        For Each element In ReOffPosCollection
            If element.C2.Id = 3 Then
                subTp = subTp + element.Tp_Fr
            End If
        Next
        result = subTp
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotTP4_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim subTp As Decimal = 0
        For Each element In ReOffPosCollection
            If element.C2.Id = 4 Then
                subTp = subTp + element.Tp_Fr
            End If
        Next
        result = subTp
    End Sub

    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotTP5_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim subTp As Decimal = 0
        For Each element In ReOffPosCollection
            If element.C2.Id = 5 Then
                subTp = subTp + element.Tp_Fr
            End If
        Next
        result = subTp
    End Sub

    ''' <summary>
    ''' Last group. Tp_Fr of positions outside Ids 1 to 6 is counted in no subtotal, while
    ''' GesamtTotal sums Betrag, not Tp_Fr, over all positions.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Private Sub SubtotTP6_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim subTp As Decimal = 0
        For Each element In ReOffPosCollection
            If element.C2.Id = 6 Then
                subTp = subTp + element.Tp_Fr
            End If
        Next
        result = subTp
    End Sub


#End Region
End Class
