Imports LightSwitchApplication
Imports Xunit

''' <summary>The save handlers of the server give new rows their numbers from the counter rows.</summary>
Public Class ServerNumberingTests
    ''' <summary>
    ''' A server-side workspace; these tests start no client.
    ''' </summary>
    Private ReadOnly _ws As DataWorkspace

    Public Sub New()
        Host.StartServer()
        _ws = New DataWorkspace()
    End Sub

    ''' <summary>
    ''' Creates a counter row and saves it at once, so it exists before the entity saves that read
    ''' it.
    ''' </summary>
    Private Function Counter(name As String, number As Double?) As Numbers
        Dim row As New Numbers(_ws.ApplicationData.NumbersSet) With {.Name = name, .Number = number}
        _ws.ApplicationData.SaveChanges()
        Return row
    End Function

    <Fact>
    Public Sub NewPatientsTakeTheNextNumbersOfThePatientCounter()
        Dim patCounter = Counter("PAT_ID", 41)
        Dim first As New Patient(_ws.ApplicationData.PatientSet) With {.Nachname = "Muster"}
        _ws.ApplicationData.SaveChanges()
        Dim second As New Patient(_ws.ApplicationData.PatientSet) With {.Nachname = "Meier"}
        _ws.ApplicationData.SaveChanges()

        ' Counter 41 numbers the first patient 42 and the second 43: each save moves the counter
        ' on by one.
        Assert.Equal(42, first.Pat_id)
        Assert.Equal(43, second.Pat_id)
        ' The numbered patient is linked to the very counter row it drew its number from.
        Assert.Same(patCounter, first.Numbers)
        Dim stored = New DataWorkspace().ApplicationData.QryNumbersSuchen("PAT_ID").Single()
        ' Read through a new workspace, the stored counter holds the last number handed out, 43.
        Assert.Equal(43.0, stored.Number)
    End Sub

    <Fact>
    Public Sub WithoutCounterRowThePatientNumberStaysUnset()
        Dim patient As New Patient(_ws.ApplicationData.PatientSet) With {.Nachname = "Muster"}
        _ws.ApplicationData.SaveChanges()

        ' With no PAT_ID row the save still succeeds; Pat_id keeps its default 0 and no counter is
        ' linked.
        Assert.Equal(0, patient.Pat_id)
        Assert.Null(patient.Numbers)
    End Sub

    <Fact>
    Public Sub ACounterWithoutNumberFailsThePatientSaveAndStoresNothing()
        Counter("PAT_ID", Nothing)
        Dim patient As New Patient(_ws.ApplicationData.PatientSet) With {.Nachname = "Muster"}

        ' A PAT_ID row without a number makes the save throw, and a new workspace finds no
        ' patient, so nothing from that save was stored.
        Assert.Throws(Of InvalidOperationException)(Sub() _ws.ApplicationData.SaveChanges())
        Assert.Empty(New DataWorkspace().ApplicationData.PatientSet)
    End Sub

    <Fact>
    Public Sub GuarantorsAndStaffTakeTheirOwnCounters()
        Counter("GAR_ID", 100)
        Counter("MIT_ID", 7)
        Dim staff As New Mitarbeiter(_ws.ApplicationData.MitarbeiterSet) With {.Nachname = "Meier"}
        _ws.ApplicationData.SaveChanges()
        Dim guarantor As New Garant(_ws.ApplicationData.GarantSet) With {.Nachname = "Versicherung AG"}
        _ws.ApplicationData.SaveChanges()

        ' Each kind reads its own counter: MIT_ID 7 gives staff number 8, and GAR_ID 100 gives
        ' guarantor number 101.
        Assert.Equal(8, staff.Mitarbeiter_Nr)
        Assert.Equal(101, guarantor.Garant_Nr)
    End Sub

    <Fact>
    Public Sub AGuarantorCounterWithoutNumberLeavesTheNumbersEmpty()
        Counter("GAR_ID", Nothing)
        Counter("MIT_ID", Nothing)
        Dim guarantor As New Garant(_ws.ApplicationData.GarantSet) With {.Nachname = "Versicherung AG"}
        Dim staff As New Mitarbeiter(_ws.ApplicationData.MitarbeiterSet) With {.Nachname = "Meier"}
        _ws.ApplicationData.SaveChanges()

        ' Unlike the patient case, counters without a number let the save succeed and leave the
        ' guarantor and staff numbers Nothing.
        Assert.Null(guarantor.Garant_Nr)
        Assert.Null(staff.Mitarbeiter_Nr)
    End Sub

    <Fact>
    Public Sub NewMedicinesTakeTheMedicineCounter()
        Counter("MED_ID", 5)
        Dim medicine As New Medikamente(_ws.ApplicationData.MedikamenteSet) With {.Erfassungscode = "IBU4", .Bezeichnung = "Ibuprofen 400", .Vp_Inkl = 9.5D}
        _ws.ApplicationData.SaveChanges()

        ' MED_ID 5 gives medicine number 6.
        Assert.Equal(6, medicine.Medi_Nr)
    End Sub

    <Fact>
    Public Sub InvoicesAndQuotesAreNumberedAndTypedByRechOff()
        Counter("RG_ID", 2013000)
        Counter("KV_ID", 500)
        Dim invoice As New ReOffKopf(_ws.ApplicationData.ReOffKopfSet) With {.RechOff = 1}
        Dim quote As New ReOffKopf(_ws.ApplicationData.ReOffKopfSet) With {.RechOff = 2}
        Dim other As New ReOffKopf(_ws.ApplicationData.ReOffKopfSet) With {.RechOff = 3}
        _ws.ApplicationData.SaveChanges()

        ' RechOff 1 makes an invoice, typed RG and numbered from RG_ID (2013000 to 2013001); 2
        ' makes a quote, typed KV and numbered from KV_ID (500 to 501); 3 gets neither type nor
        ' number.
        Assert.Equal({"RG", "KV", Nothing}, {invoice.Typ, quote.Typ, other.Typ})
        Assert.Equal(New Integer?() {2013001, 501, Nothing}, {invoice.RG_ID, quote.RG_ID, other.RG_ID})
    End Sub

    <Fact>
    Public Sub AnInvoiceWithoutCounterRowIsTypedButNotNumbered()
        Dim invoice As New ReOffKopf(_ws.ApplicationData.ReOffKopfSet) With {.RechOff = 1}
        _ws.ApplicationData.SaveChanges()

        ' Without an RG_ID row the type is still set, but RG_ID stays Nothing.
        Assert.Equal("RG", invoice.Typ)
        Assert.Null(invoice.RG_ID)
    End Sub
End Class
