' Assigns sequential numbers to new records as they are inserted. Each Inserting handler fetches a
' counter row from the Numbers set through QryNumbersSuchen with a fixed key, links that row to
' the new entity, raises its Number by one and copies the result into the entity's number field.
' Patients, guarantors, staff, medications and invoice or quote headers each use their own key, so
' each sequence advances on its own. When no counter row matches, the entity keeps whatever number
' it already had and no counter moves.
Imports System.Linq
Imports System.Linq.Expressions
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Security
Imports LightSwitchApplication.Application

Namespace LightSwitchApplication

    Partial Public Class ApplicationDataService

        Private Sub PatientSet_Inserting(entity As Patient)
            'Füllung der KundenID
            Dim vergabeId As Numbers = (From s In DataWorkspace.ApplicationData.QryNumbersSuchen("PAT_ID") Select s).FirstOrDefault
            ' Example: if the PAT_ID row holds 41, it becomes 42 and the patient gets Pat_id 42.
            ' FirstOrDefault yields Nothing when no row matches, which skips numbering.
            If IsNothing(vergabeId) = False Then
                entity.Numbers = vergabeId

                'neue ID berechnen
                entity.Numbers.Number = entity.Numbers.Number + 1

                'KundenID füllen
                entity.Pat_id = entity.Numbers.Number
            End If


        End Sub

        Private Sub GarantSet_Inserting(entity As Garant)
            'Füllung des Garant Nr.
            Dim vergabeId As Numbers = (From s In DataWorkspace.ApplicationData.QryNumbersSuchen("GAR_ID") Select s).FirstOrDefault
            If IsNothing(vergabeId) = False Then
                entity.Numbers = vergabeId

                'neue ID berechnen
                entity.Numbers.Number = entity.Numbers.Number + 1

                'Garant Nr. füllen
                entity.Garant_Nr = entity.Numbers.Number
            End If


        End Sub

        Private Sub MitarbeiterSet_Inserting(entity As Mitarbeiter)
            'Füllung des Mitarbeiter Nr.
            Dim vergabeId As Numbers = (From s In DataWorkspace.ApplicationData.QryNumbersSuchen("MIT_ID") Select s).FirstOrDefault
            If IsNothing(vergabeId) = False Then
                entity.Numbers = vergabeId

                'neue ID berechnen
                entity.Numbers.Number = entity.Numbers.Number + 1

                'Mitarbeiter Nr. füllen
                entity.Mitarbeiter_Nr = entity.Numbers.Number
            End If


        End Sub

        ''' <summary>
        ''' Follows the same counter pattern; only the key MED_ID and the target field Medi_Nr
        ''' differ.
        ''' </summary>
        Private Sub MedikamenteSet_Inserting(entity As Medikamente)
            'Füllung des Medikamente Nr.
            Dim vergabeId As Numbers = (From s In DataWorkspace.ApplicationData.QryNumbersSuchen("MED_ID") Select s).FirstOrDefault
            If IsNothing(vergabeId) = False Then
                entity.Numbers = vergabeId

                'neue ID berechnen
                entity.Numbers.Number = entity.Numbers.Number + 1

                'Medikamente Nr. füllen
                entity.Medi_Nr = entity.Numbers.Number
            End If


        End Sub

        Private Sub ReOffKopfSet_Inserting(entity As ReOffKopf)
            'Abfüllen korrekte Nummer aus Numbers-Table
            Dim vergabeId As Numbers
            ' RechOff selects the sequence: 1 draws from the RG_ID counter and marks the header as
            ' type RG, and 2 draws from KV_ID as type KV. Any other value leaves vergabeId
            ' Nothing, so Typ stays unset and no number is drawn.
            If entity.RechOff = 1 Then
                vergabeId = (From s In DataWorkspace.ApplicationData.QryNumbersSuchen("RG_ID") Select s).FirstOrDefault
                entity.Typ = "RG"
            ElseIf entity.RechOff = 2 Then
                vergabeId = (From s In DataWorkspace.ApplicationData.QryNumbersSuchen("KV_ID") Select s).FirstOrDefault
                entity.Typ = "KV"
            End If

            ' Invoices and quotes keep separate counters, yet both write their result into RG_ID.
            If IsNothing(vergabeId) = False Then
                entity.Numbers = vergabeId

                'neue ID berechnen
                entity.Numbers.Number = entity.Numbers.Number + 1

                'Beleg Nr. füllen in ReOffKopf Tabelle
                entity.RG_ID = entity.Numbers.Number
            End If


        End Sub


    End Class

End Namespace
