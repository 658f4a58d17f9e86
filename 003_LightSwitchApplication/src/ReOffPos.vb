' Computes derived amounts for a record: Betrag from Anzahl, Tp_Fr and, when C3 is "T", the
' Tp_Wert that is looked up by the erfasst date; MwstProzent and MwstBerechnet come from the VAT
' detail valid at erfasst.
Imports Microsoft.LightSwitch

Public Class ReOffPos

    Private Sub Betrag_Compute(ByRef result As Decimal)
        ' Set result to the desired field value

        If C3 = "F" Then
            ' For "F", Betrag is Anzahl times Tp_Fr, e.g. 3 × 2.5 = 7.5; other C3 values leave the
            ' result untouched.
            result = Anzahl * Tp_Fr

        ElseIf C3 = "T" Then
            Dim r, v As Double

            ' For example, Tp_Wert "1.2", Anzahl 4 and Tp_Fr 0.9 give 4.32.
            r = CDbl(Tp_Wert) * Anzahl
            v = r * Tp_Fr

            result = v
        End If

    End Sub

    Private Sub MwstBerechnet_Compute(ByRef result As Decimal)
        ' Set result to the desired field value
        Dim altProzent = (From x In Me.DataWorkspace.ApplicationData.QryMwstDetail(MWST.Id, erfasst) Select x).FirstOrDefault
        ' With no matching VAT detail, the result stays unchanged.
        If altProzent IsNot Nothing Then
            result = altProzent.Prozent * Betrag
        End If
    End Sub

    Private Sub MwstProzent_Compute(ByRef result As Decimal)

        Try
            ' First throws when no row matches; the empty Catch then leaves the result unchanged.
            Dim altProzent = (From x In Me.DataWorkspace.ApplicationData.QryMwstDetail(MWST.Id, erfasst) Select x).First
            result = altProzent.Prozent
        Catch ex As Exception

        End Try


        ' Set result to the desired field value
    End Sub

    Private Sub Tp_Wert_Compute(ByRef result As String)
        ' Set result to the desired field value
        If C3 = "T" And C1 <> "L" Then
            Dim altTarif = (From x In Me.DataWorkspace.ApplicationData.QryModusDetail(ReOffKopf.ModusTarif.Id, erfasst) Select x).First
            result = altTarif.Tp_Wert

        ElseIf C3 = "T" And C1 = "L" Then
            ' When C1 is "L", the tariff comes from the header's ModusLabor instead of ModusTarif.
            Dim altTarifL = (From x In Me.DataWorkspace.ApplicationData.QryModusLaborDetail(ReOffKopf.ModusTarif.ModusLabor.Id, erfasst) Select x).First
            result = altTarifL.Tp_Wert
        Else
            result = 0
        End If

    End Sub

End Class
