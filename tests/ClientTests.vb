Imports System.Globalization
Imports System.Threading
Imports LightSwitchApplication
Imports Xunit

''' <summary>
''' The client, started with the server by the host: its saves reach the server's handlers, and its computed fields read
''' the entities the server returns.
''' </summary>
Public Class ClientTests
    ''' <summary>
    ''' One workspace per test instance, created after the client has started; the tests enter data
    ''' through it and read back through new workspaces.
    ''' </summary>
    Private ReadOnly _ws As DataWorkspace

    ''' <summary>
    ''' The server starts before the client, whose saves must reach the server's handlers; xUnit
    ''' builds a new instance for each test, so this runs before every test.
    ''' </summary>
    Public Sub New()
        Host.StartServer()
        Host.StartClient()
        ' The invariant culture keeps decimal text such as "0.92" for a point value the same on
        ' every machine.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        _ws = New DataWorkspace()
    End Sub

    Private Function Header(r As TestData) As ReOffKopf
        ' Reads the header that TestData created through a new workspace, so the computed fields
        ' below work on entities the server returns rather than on those still held in _ws; Single
        ' fails unless exactly one header is found.
        Return New DataWorkspace().ApplicationData.QryRgOffSearch(r.K.Id).Single()
    End Function

    <Fact>
    Public Sub ClientSavesAreNumberedByTheServer()
        Dim data = _ws.ApplicationData
        Dim counters = {New Numbers(data.NumbersSet) With {.Name = "PAT_ID", .Number = 41},
                        New Numbers(data.NumbersSet) With {.Name = "GAR_ID", .Number = 100},
                        New Numbers(data.NumbersSet) With {.Name = "RG_ID", .Number = 2013000}}
        ' The counter rows are saved first so that they already exist when the next save numbers
        ' the new entities.
        data.SaveChanges()
        Dim patient As New Patient(data.PatientSet) With {.Nachname = "Muster"}
        Dim guarantor As New Garant(data.GarantSet) With {.Nachname = "Versicherung AG"}
        Dim invoice As New ReOffKopf(data.ReOffKopfSet) With {.RechOff = 1, .Patient = patient}
        ' Patient, guarantor and invoice go to the server in one save.
        data.SaveChanges()

        ' Each number is its counter plus one: 41 gives 42, 100 gives 101 and 2013000 gives
        ' 2013001; RechOff 1 also sets the type to RG.
        Assert.Equal(42, patient.Pat_id)
        Assert.Equal(101, guarantor.Garant_Nr)
        Assert.Equal(2013001, invoice.RG_ID)
        Assert.Equal("RG", invoice.Typ)
        Assert.NotEqual(0, invoice.Id)
        ' The save keeps the client's objects: the invoice still points at the same patient
        ' instance.
        Assert.Same(patient, invoice.Patient)
        ' The client's own counter object shows the value the server wrote back, 42, without being
        ' read again.
        Assert.Equal(42.0, counters(0).Number)
        ' Reading through a new workspace shows that the invoice was stored with its link to the
        ' numbered patient.
        Assert.Equal(42, New DataWorkspace().ApplicationData.QryRgOffSearch(invoice.Id).Single().Patient.Pat_id)
    End Sub

    <Fact>
    Public Sub RecipientBlockFollowsRechnungAn()
        Dim r As New TestData(_ws)
        ' The five recipient fields in order: salutation, name, two address lines, then postcode
        ' with town.
        Dim block = Function(k As ReOffKopf) {k.ReAnrede, k.ReOffName, k.ReAdresse, k.ReAdresse1, k.RePlzOrt}

        Dim k1 = Header(r)
        ' Rechnung_An 1 takes the recipient block from the patient.
        Assert.Equal({"Herr", "Muster Hans", "Bahnhofstrasse 1", Nothing, "8001 Zürich"}, block(k1))
        ' Value 2 switches the block to the guarantor, with salutation Firma; the fields are
        ' computed, so they follow the change at once without a save.
        k1.Rechnung_An = 2
        Assert.Equal({"Firma", "Versicherung AG", "Postfach 5", Nothing, "4000 Basel"}, block(k1))
        ' Value 3 takes a third address, different from the patient's.
        k1.Rechnung_An = 3
        Assert.Equal({"Frau", "Muster Erika", "Seeweg 2", Nothing, "3000 Bern"}, block(k1))
        ' Any other value, here 4, leaves every field Nothing.
        k1.Rechnung_An = 4
        Assert.Equal(New String() {Nothing, Nothing, Nothing, Nothing, Nothing}, block(k1))
        k1.Rechnung_An = 2
        ' Value 2 with no guarantor also gives an all-Nothing block rather than failing.
        k1.Garant = Nothing
        Assert.Equal(New String() {Nothing, Nothing, Nothing, Nothing, Nothing}, block(k1))
    End Sub

    <Fact>
    Public Sub PatientNameAddressAndRecallOnTheHeader()
        Dim r As New TestData(_ws)
        Dim k = Header(r)

        ' In this data the second patient address line is Nothing.
        Assert.Equal({"Muster Hans", "Bahnhofstrasse 1", Nothing, "8001 Zürich"}, {k.PatName, k.PatAdresse, k.PatAdresse1, k.PatPlzOrt})
        Assert.Equal(#6/15/2013#, k.PatRecall)
        ' An empty town shows how the two fields differ: PatPlzOrt keeps the joining space, "8001
        ' ", while RePlzOrt ends with the postcode alone.
        k.Patient.PlzOrt.Ort = ""
        Assert.Equal("8001 ", k.PatPlzOrt)
        Assert.Equal("8001", k.RePlzOrt)
        ' An unset recall date reads as Date.MinValue, not as Nothing.
        k.Patient.Recall_Datum = Nothing
        Assert.Equal(Date.MinValue, k.PatRecall)
        ' Without a patient PatPlzOrt is Nothing, while PatRecall throws.
        k.Patient = Nothing
        Assert.Null(k.PatPlzOrt)
        Assert.ThrowsAny(Of Exception)(Function() k.PatRecall)
    End Sub

    <Fact>
    Public Sub TreatmentDurationAndExpiry()
        Dim r As New TestData(_ws)
        Dim k = Header(r)

        ' Laufzeit is the number of days from Behandlung_von to Behandlung_bis, 30 in the test
        ' data, which also counts as expired.
        Assert.Equal(30, k.Laufzeit)
        Assert.Equal("Laufzeit der Rechnung abgelaufen", k.Abgelaufen)
        ' An end of treatment of today clears the expiry text.
        k.Behandlung_bis = Date.Today
        Assert.Equal("", k.Abgelaufen)
        ' A start 30 days after the end gives -30: the span is signed, not an absolute value.
        k.Behandlung_von = #1/31/2013#
        k.Behandlung_bis = #1/1/2013#
        Assert.Equal(-30, k.Laufzeit)
    End Sub

    <Fact>
    Public Sub PointValueOfAPositionByItsCaptureDate()
        Dim r As New TestData(_ws)
        Dim positions = Header(r).ReOffPosCollection.ToList()
        ' C3 tells the two positions of the test data apart: T is the consultation and F the
        ' material.
        Dim a = positions.Single(Function(p) p.C3 = "T")

        Assert.Equal("0.92", a.Tp_Wert)
        ' Tp_Wert is text; the F position has no point value and reads "0".
        Assert.Equal("0", positions.Single(Function(p) p.C3 = "F").Tp_Wert)
        ' An earlier capture date picks the older point value, 0.89 instead of 0.92.
        a.erfasst = #6/30/2012#
        Assert.Equal("0.89", a.Tp_Wert)
        ' C1 L switches to the laboratory point value, 1; the two trims turn text such as "1.00"
        ' into "1" whatever its number of decimals.
        a.C1 = "L"
        Assert.Equal("1", a.Tp_Wert.TrimEnd("0"c).TrimEnd("."c))
        ' With C1 Z and a capture date before any valid point value, the property throws instead
        ' of giving a default.
        a.C1 = "Z"
        a.erfasst = #12/31/2009#
        Assert.Throws(Of InvalidOperationException)(Function() a.Tp_Wert)
    End Sub

    <Fact>
    Public Sub AmountsVatAndTotalOfThePositions()
        Dim r As New TestData(_ws)
        Dim k = Header(r)
        Dim a = k.ReOffPosCollection.Single(Function(p) p.C3 = "T")
        Dim b = k.ReOffPosCollection.Single(Function(p) p.C3 = "F")

        ' T's Betrag is count times points times point value, 3 × 10 × 0.92 = 27.6; F gives 91,
        ' which is 2 × 45.5 with no point value applied.
        Assert.Equal({27.6D, 91D}, {a.Betrag, b.Betrag})
        ' MwstBerechnet is Betrag times the rate: 27.6 × 0.08 = 2.208, and for F 91 × 0.08 = 7.28.
        Assert.Equal({0.08D, 2.208D}, {a.MwstProzent, a.MwstBerechnet})
        Assert.Equal({0.08D, 7.28D}, {b.MwstProzent, b.MwstBerechnet})
        ' GesamtTotal sums the amounts without VAT: 27.6 + 91 = 118.6.
        Assert.Equal(118.6D, k.GesamtTotal)
        a.erfasst = #5/5/2010#
        ' An older capture date changes both the point value and the rate: 3 × 10 × 0.89 = 26.7,
        ' and 26.7 × 0.076 = 2.0292.
        Assert.Equal({26.7D, 0.076D, 2.0292D}, {a.Betrag, a.MwstProzent, a.MwstBerechnet})
        ' Before any rate is valid, the rate and the VAT both fall to 0 instead of failing.
        b.erfasst = #1/1/2000#
        Assert.Equal({0D, 0D}, {b.MwstProzent, b.MwstBerechnet})
        ' A missing count makes Betrag throw, while a new position whose C3 is neither T nor F,
        ' here X, yields 0.
        b.Anzahl = Nothing
        Assert.Throws(Of InvalidOperationException)(Function() b.Betrag)
        Assert.Equal(0D, New ReOffPos(_ws.ApplicationData.ReOffPosSet) With {.C3 = "X"}.Betrag)
    End Sub

    <Fact>
    Public Sub SubtotalLabelsAndPointSumsByGroup()
        Dim r As New TestData(_ws)
        Dim k = Header(r)

        ' Labels fill the first slots with the groups the positions use; unused slots stay
        ' Nothing.
        Assert.Equal({"Konsultation", "Material", Nothing, Nothing, Nothing, Nothing}, {k.SubtotBez1, k.SubtotBez2, k.SubtotBez3, k.SubtotBez4, k.SubtotBez5, k.SubtotBez6})
        ' The sums are points not multiplied by the count: T gives 10, not 3 × 10; unused slots
        ' are 0.
        Assert.Equal({10D, 45.5D, 0D, 0D, 0D, 0D}, {k.SubtotTP1, k.SubtotTP2, k.SubtotTP3, k.SubtotTP4, k.SubtotTP5, k.SubtotTP6})
    End Sub

    <Fact>
    Public Sub DisplayLabelsOfGuarantorStaffPostcodeAndCountry()
        Dim r As New TestData(_ws)
        Dim data = _ws.ApplicationData
        Dim keller As New Garant(data.GarantSet) With {.Nachname = "Keller", .Vorname = "Eva"}
        Dim meier As New Mitarbeiter(data.MitarbeiterSet) With {.Nachname = "Meier", .Vorname = "Anna"}
        Dim huber As New Mitarbeiter(data.MitarbeiterSet) With {.Nachname = "Huber"}
        Dim switzerland As New Country(data.CountrySet) With {.Code = "CH", .Bezeichnung = "Schweiz"}
        Dim unnamed As New Country(data.CountrySet) With {.Code = "CH"}
        ' The new rows are saved so that the labels below are read from entities the server
        ' returns.
        data.SaveChanges()
        Dim stored = New DataWorkspace().ApplicationData

        ' A guarantor's FullName joins name, address and postcode with town; one with no address
        ' shows only the two names.
        Assert.Equal("Versicherung AG Postfach 5 4000 Basel", stored.GarantSet_Single(r.G.Id).FullName)
        Assert.Equal("Keller Eva", stored.GarantSet_Single(keller.Id).FullName)
        Assert.Equal("Meier Anna", stored.MitarbeiterSet_Single(meier.Id).FullName)
        ' Parts are joined with a space even when the second part is missing, so a staff member
        ' with no first name ends in a space, as does a country with no label ("CH ").
        Assert.Equal("Huber ", stored.MitarbeiterSet_Single(huber.Id).FullName)
        Assert.Equal("8001 Zürich", stored.ZipCodeSet_Single(r.Z1.Id).Plz_Ort)
        Assert.Equal("CH Schweiz", stored.CountrySet_Single(switzerland.Id).Code_Land)
        Assert.Equal("CH ", stored.CountrySet_Single(unnamed.Id).Code_Land)
    End Sub
End Class
