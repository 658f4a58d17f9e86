Imports LightSwitchApplication

''' <summary>
''' The shared reference data of the worked examples, entered through a workspace of either tier: postcodes, a patient
''' and a guarantor, a VAT code with two dated rates, a tariff mode with a lab mode and their dated point values, two
''' subtotal groups, and the header K (Id 3) with a point position A and a franc position B.
''' </summary>
Public Class TestData
    Public Z1, Z2, Z3 As ZipCode
    Public P As Patient
    Public G As Garant
    Public M As MWST
    Public L As ModusLabor
    Public T As ModusTarif
    Public S1, S2 As Subtotal
    Public K As ReOffKopf
    Public A, B As ReOffPos

    ''' <summary>
    ''' The order of steps matters: NewHeader reads P, G, T and M, and NewPosition reads K, so those
    ''' fields must be set before the helpers run.
    ''' </summary>
    Public Sub New(ws As DataWorkspace)
        Dim data = ws.ApplicationData
        Z1 = NewZipCode(data, "8001", "Zürich")
        Z2 = NewZipCode(data, "3000", "Bern")
        Z3 = NewZipCode(data, "4000", "Basel")
        P = New Patient(data.PatientSet) With {.Pat_id = 42, .Anrede = "Herr", .Nachname = "Muster", .Vorname = "Hans",
            .Adresse = "Bahnhofstrasse 1", .PlzOrt = Z1, .Recall_Datum = #6/15/2013#,
            .e_Anrede = "Frau", .e_Name = "Muster", .e_Vorname = "Erika", .e_Adresse = "Seeweg 2", .e_plzOrt = Z2}
        G = New Garant(data.GarantSet) With {.Garant_Nr = 101, .Anrede = "Firma", .Nachname = "Versicherung AG",
            .Adresse = "Postfach 5", .ZipCode = Z3}
        M = New MWST(data.MWSTSet) With {.Bezeichnung = "Normal"}
        ' Two dated rates on the same VAT code, 0.076 from 2001 and 0.08 from 2011, so that a
        ' lookup by date has two rows to choose between.
        Dim rate2001 As New MWSTDetail(data.MWSTDetailSet) With {.Prozent = 0.076D, .Gültig_Ab = #1/1/2001#, .MWSTDetailCollection = M}
        Dim rate2011 As New MWSTDetail(data.MWSTDetailSet) With {.Prozent = 0.08D, .Gültig_Ab = #1/1/2011#, .MWSTDetailCollection = M}
        L = New ModusLabor(data.ModusLaborSet) With {.Bezeichnung = "Labor"}
        Dim labValue As New ModusLaborChild(data.ModusLaborChildSet) With {.Tp_Wert = 1D, .Tp_Datum = #1/1/2012#, .ModusLabor = L}
        T = New ModusTarif(data.ModusTarifSet) With {.Bezeichnung = "Privat", .ModusLabor = L}
        ' Point values of 0.89 from 2010 and 0.92 from 2013; the January 2013 treatment period of
        ' the headers begins on the later date.
        Dim value2010 As New ModusTarifChild(data.ModusTarifChildSet) With {.Tp_Wert = 0.89D, .Gueltig_ab = #1/1/2010#, .ModusTarif = T}
        Dim value2013 As New ModusTarifChild(data.ModusTarifChildSet) With {.Tp_Wert = 0.92D, .Gueltig_ab = #1/1/2013#, .ModusTarif = T}
        S1 = New Subtotal(data.SubtotalSet) With {.Bezeichnung_D = "Konsultation"}
        S2 = New Subtotal(data.SubtotalSet) With {.Bezeichnung_D = "Material"}
        ' Two headers billed with Rechnung_An 2 are created before K, so K is the third header
        ' entered.
        For Each other In {1, 2}
            NewHeader(data, 2)
        Next
        K = NewHeader(data, 1)
        ' A is three points at 10 each, coded "T.Konsultation"; B below is two francs at 45.5 each
        ' (91 in total), coded "F.Material".
        A = NewPosition(data, "T", 3D, 10D, S1)
        B = NewPosition(data, "F", 2D, 45.5D, S2)
        ' Everything created above is held in the workspace until this single save.
        data.SaveChanges()
    End Sub

    Public Shared Function NewZipCode(data As LightSwitchApplication.ApplicationData, plz As String, ort As String) As ZipCode
        Return New ZipCode(data.ZipCodeSet) With {.Plz = plz, .Ort = ort}
    End Function

    ''' <summary>
    ''' An instance method because it links each header to this object's patient, guarantor, tariff
    ''' mode and VAT code.
    ''' </summary>
    Public Function NewHeader(data As LightSwitchApplication.ApplicationData, rechnungAn As Integer) As ReOffKopf
        Return New ReOffKopf(data.ReOffKopfSet) With {.Patient = P, .Garant = G, .ModusTarif = T, .MWST = M,
            .Rechnung_An = rechnungAn, .Behandlung_von = #1/1/2013#, .Behandlung_bis = #1/31/2013#}
    End Function

    ''' <summary>
    ''' Each position is attached to K, which is still Nothing until the constructor sets it. group
    ''' must not be Nothing, because its Bezeichnung_D is read for the code and the text.
    ''' </summary>
    Public Function NewPosition(data As LightSwitchApplication.ApplicationData, c3 As String, anzahl As Decimal?, tpFr As Decimal?, group As Subtotal) As ReOffPos
        Return New ReOffPos(data.ReOffPosSet) With {.ReOffKopf = K, .C1 = "Z", .C3 = c3, .Anzahl = anzahl, .Tp_Fr = tpFr,
            .C2 = group, .MWST = M, .erfasst = #3/1/2013#, .Erfassungscode = c3 & "." & group.Bezeichnung_D, .Leistung_D = group.Bezeichnung_D}
    End Function
End Class
