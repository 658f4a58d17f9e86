Imports LightSwitchApplication
Imports Xunit

''' <summary>The named queries of the server, run through the data service of a server workspace.</summary>
Public Class ServerQueryTests
    ''' <summary>
    ''' A server-side workspace through which each test enters its rows.
    ''' </summary>
    Private ReadOnly _ws As DataWorkspace

    Public Sub New()
        Host.StartServer()
        _ws = New DataWorkspace()
    End Sub

    ''' <summary>Saves what was entered, then reads through a new workspace.</summary>
    Private Function Saved() As LightSwitchApplication.ApplicationData
        _ws.ApplicationData.SaveChanges()
        ' A new workspace makes the queries run against the stored rows, not against entities
        ' still held in _ws.
        Return New DataWorkspace().ApplicationData
    End Function

    <Fact>
    Public Sub PatientSearchCombinesTheGivenFilters()
        Dim data = _ws.ApplicationData
        Dim a As New Patient(data.PatientSet) With {.Pat_id = 42, .Nachname = "Muster", .Vorname = "Hans", .Geb_Datum = #5/1/1970#}
        Dim b As New Patient(data.PatientSet) With {.Pat_id = 43, .Nachname = "Mustermann", .Vorname = "Erika"}
        Dim c As New Patient(data.PatientSet) With {.Pat_id = 44, .Nachname = "Meier", .Vorname = "Hans", .Geb_Datum = #1/1/1980#}
        Dim d As New Patient(data.PatientSet) With {.Pat_id = 45, .Nachname = "Ohne"}
        Dim stored = Saved()
        ' Sorts the returned Pat_id values so the assertions do not depend on the order the query
        ' returns.
        Dim ids = Function(q As IEnumerable(Of Patient)) q.Select(Function(p) p.Pat_id).OrderBy(Function(i) i).ToArray()

        ' The last-name filter Muster finds both Muster and Mustermann, so it is not an exact
        ' match.
        Assert.Equal({42, 43}, ids(stored.QryPatientSuchen("Muster", Nothing, Nothing, Nothing)))
        ' The given filters are combined: a last name and a first name together leave only 42.
        Assert.Equal({42}, ids(stored.QryPatientSuchen("Muster", "Hans", Nothing, Nothing)))
        ' A first name alone finds both patients who have it, 42 and 44.
        Assert.Equal({42, 44}, ids(stored.QryPatientSuchen(Nothing, "Hans", Nothing, Nothing)))
        ' Birth date and Pat_id are matched exactly.
        Assert.Equal({42}, ids(stored.QryPatientSuchen(Nothing, Nothing, #5/1/1970#, Nothing)))
        Assert.Equal({44}, ids(stored.QryPatientSuchen(Nothing, Nothing, Nothing, 44)))
        ' With every filter Nothing, all four patients come back.
        Assert.Equal({42, 43, 44, 45}, ids(stored.QryPatientSuchen(Nothing, Nothing, Nothing, Nothing)))
        ' An empty first name still filters, unlike Nothing: it drops 45, whose first name is
        ' unset.
        Assert.Equal({42, 43, 44}, ids(stored.QryPatientSuchen(Nothing, "", Nothing, Nothing)))
    End Sub

    <Fact>
    Public Sub GuarantorSearchReadsPostcodeAndTownThroughTheZipCode()
        Dim data = _ws.ApplicationData
        Dim basel = TestData.NewZipCode(data, "4000", "Basel")
        ' Only the first guarantor gets a zip code; the other two have none.
        Dim g1 As New Garant(data.GarantSet) With {.Garant_Nr = 101, .Nachname = "Versicherung AG", .Adresse = "Postfach 5", .ZipCode = basel}
        Dim g2 As New Garant(data.GarantSet) With {.Garant_Nr = 102, .Nachname = "Krankenkasse Nord", .Adresse = "Hauptstr. 3"}
        Dim g3 As New Garant(data.GarantSet) With {.Nachname = "Muster AG"}
        Dim stored = Saved()
        Dim names = Function(q As IEnumerable(Of Garant)) q.Select(Function(g) g.Nachname).ToArray()

        ' Postcode and town filters go through the linked zip code: both "40" and "Bas" find the
        ' guarantor in 4000 Basel.
        Assert.Equal({"Versicherung AG"}, names(stored.QrySearchGarant(Nothing, Nothing, Nothing, Nothing, "40", Nothing)))
        Assert.Equal({"Versicherung AG"}, names(stored.QrySearchGarant(Nothing, Nothing, Nothing, Nothing, Nothing, "Bas")))
        ' "kasse" lies inside the name, so the name filter matches any part of it.
        Assert.Equal({"Krankenkasse Nord"}, names(stored.QrySearchGarant(Nothing, "kasse", Nothing, Nothing, Nothing, Nothing)))
        Assert.Equal({"Versicherung AG"}, names(stored.QrySearchGarant(101, Nothing, Nothing, Nothing, Nothing, Nothing)))
        ' Guarantors with no zip code are still found when no postcode or town filter is given.
        Assert.Equal({"Muster AG"}, names(stored.QrySearchGarant(Nothing, "Muster", Nothing, Nothing, Nothing, Nothing)))
        Assert.Equal({"Krankenkasse Nord"}, names(stored.QrySearchGarant(102, Nothing, Nothing, Nothing, Nothing, Nothing)))
    End Sub

    <Fact>
    Public Sub StaffSearchAndTheTreatingStaff()
        Dim data = _ws.ApplicationData
        Dim m1 As New Mitarbeiter(data.MitarbeiterSet) With {.Mitarbeiter_Nr = 1, .Vorname = "Anna", .Nachname = "Meier", .Behandelt_Patienten = True}
        Dim m2 As New Mitarbeiter(data.MitarbeiterSet) With {.Mitarbeiter_Nr = 2, .Vorname = "Beat", .Nachname = "Huber", .Behandelt_Patienten = False}
        Dim m3 As New Mitarbeiter(data.MitarbeiterSet) With {.Vorname = "Carla", .Nachname = "Meier"}
        Dim stored = Saved()
        Dim names = Function(q As IEnumerable(Of Mitarbeiter)) q.Select(Function(m) m.Vorname).ToArray()

        ' The last-name filter finds both rows with that name, including the one with no staff
        ' number.
        Assert.Equal({"Anna", "Carla"}, names(stored.QryMitarbeiterSearch(Nothing, Nothing, "Meier")))
        Assert.Equal({"Anna"}, names(stored.QryMitarbeiterSearch(1, Nothing, Nothing)))
        Assert.Equal({"Beat"}, names(stored.QryMitarbeiterSearch(Nothing, "Beat", Nothing)))
        ' QryBehandelnder keeps only staff with Behandelt_Patienten True; an unset flag does not
        ' count.
        Assert.Equal({"Anna"}, names(stored.QryBehandelnder()))
    End Sub

    <Fact>
    Public Sub MedicineSearchByTextOrNumber()
        Dim medicine As New Medikamente(_ws.ApplicationData.MedikamenteSet) With {.Erfassungscode = "IBU4", .Bezeichnung = "Ibuprofen 400", .Medi_Nr = 6}
        Dim stored = Saved()

        ' "profen" lies inside the label; a number that no medicine has gives an empty result.
        Assert.Equal("IBU4", stored.QryMedikamenteSearch(Nothing, "profen", Nothing).Single().Erfassungscode)
        Assert.Equal("IBU4", stored.QryMedikamenteSearch(Nothing, Nothing, 6).Single().Erfassungscode)
        Assert.Empty(stored.QryMedikamenteSearch(Nothing, Nothing, 7))
    End Sub

    <Fact>
    Public Sub TariffAndLabCataloguesAreSearchedEachInItsOwnSet()
        Dim data = _ws.ApplicationData
        ' Each pair shares its codes and text across two sets, so Single below would fail if a
        ' query read both sets.
        Dim tarif As New TarifSetItem(data.TarifSet) With {.Erfassungscode = "00.0010", .Tarifcode = "4000", .Leistung_D = "Untersuchung"}
        Dim tarif01 As New Tarif01(data.Tarif01Set) With {.Erfassungscode = "01.0010", .Tarifcode = "4000", .Leistung_D = "Untersuchung"}
        Dim labor As New Labor(data.LaborSet) With {.Erfassungscode = "L1", .Laborcode = "9010", .Leistung_D = "Krone"}
        Dim labor01 As New Labor01(data.Labor01Set) With {.Erfassungscode = "L2", .Laborcode = "9010", .Leistung_D = "Krone"}
        Dim stored = Saved()

        ' "00.00" matches the start of the capture code 00.0010.
        Assert.Equal("00.0010", stored.QryTarifSearch("00.00", Nothing, Nothing).Single().Erfassungscode)
        Assert.Equal("01.0010", stored.QryTarif01Search(Nothing, "4000", "Unter").Single().Erfassungscode)
        Assert.Equal("L1", stored.QryLaborSearch(Nothing, Nothing, "Kron").Single().Erfassungscode)
        Assert.Equal("L2", stored.QryLabor01Search(Nothing, "9010", Nothing).Single().Erfassungscode)
    End Sub

    <Fact>
    Public Sub ExactLookupsOfVatCodeParameterSubtotalAndCounter()
        Dim data = _ws.ApplicationData
        Dim vat As New MWST(data.MWSTSet) With {.Bezeichnung = "Normal"}
        Dim parameter As New Parameter(data.ParameterSet) With {.Code = "MWST_DEFAULT", .Wert = "Normal"}
        Dim material As New Subtotal(data.SubtotalSet) With {.Bezeichnung_D = "Material"}
        Dim counter As New Numbers(data.NumbersSet) With {.Name = "PAT_ID", .Number = 41}
        Dim stored = Saved()

        Assert.Equal("Normal", stored.QryMwst("Normal").Single().Bezeichnung)
        ' These lookups are exact: a shortened value such as Norm, MWST or PAT finds nothing.
        Assert.Empty(stored.QryMwst("Norm"))
        Assert.Equal("Normal", stored.QryParameterSearch("MWST_DEFAULT").Single().Wert)
        Assert.Empty(stored.QryParameterSearch("MWST"))
        Assert.Equal("Material", stored.QrySubtotalSearch("Material").Single().Bezeichnung_D)
        Assert.Equal(41.0, stored.QryNumbersSuchen("PAT_ID").Single().Number)
        Assert.Empty(stored.QryNumbersSuchen("PAT"))
    End Sub

    <Fact>
    Public Sub FreeFieldsAreFoundThroughTheirWindowGroup()
        Dim data = _ws.ApplicationData
        Dim group As New FreifelderGruppe(data.FreifelderGruppeSet) With {.Fenstername = "Patient"}
        ' Fields are tied to their group through FreifelderGruppeCollection.
        Dim f1 As New FreifelderFelder(data.FreifelderFelderSet) With {.Bezeichnung = "F1", .FreifelderGruppeCollection = group}
        Dim f2 As New FreifelderFelder(data.FreifelderFelderSet) With {.Bezeichnung = "F2", .FreifelderGruppeCollection = group}
        Dim loose As New FreifelderFelder(data.FreifelderFelderSet) With {.Bezeichnung = "F3"}
        Dim stored = Saved()

        Assert.Equal("Patient", stored.QrySearchFreiFeldGruppe("Patient").Single().Fenstername)
        ' Fields are found through their group's window name; F3 has no group and is left out.
        Assert.Equal({"F1", "F2"}, stored.QrySearchFreiFeldFelder("Patient").Select(Function(f) f.Bezeichnung).ToArray())
    End Sub

    <Fact>
    Public Sub TariffBlocksByCaptureCodeAndAllWithoutOne()
        Dim data = _ws.ApplicationData
        Dim blk1 As New TarifBlock(data.TarifBlockSet) With {.Erfassungscode = "BLK1"}
        Dim blk2 As New TarifBlock(data.TarifBlockSet) With {.Erfassungscode = "BLK2"}
        Dim stored = Saved()

        Assert.Equal("BLK1", stored.QryTarifBlockErfassungsCode("BLK1").Single().Erfassungscode)
        ' Nothing as the capture code returns every block.
        Assert.Equal(2, stored.QryTarifBlockErfassungsCode(Nothing).Count())
    End Sub

    <Fact>
    Public Sub RatesAndPointValuesValidOnADate()
        Dim r As New TestData(_ws)
        Dim stored = New DataWorkspace().ApplicationData

        ' On a date after both rates have started, both come back with the newer 0.08 first, the
        ' order that makes First pick the rate in force.
        Assert.Equal({0.08D, 0.076D}, stored.QryMwstDetail(r.M.Id, #3/1/2013#).Select(Function(x) x.Prozent).ToArray())
        ' On a date between the two starts, only the older 0.076 is valid.
        Assert.Equal(0.076D, stored.QryMwstDetail(r.M.Id, #5/5/2010#).First().Prozent)
        ' Before any rate starts, or without a VAT code, the result is empty.
        Assert.Empty(stored.QryMwstDetail(r.M.Id, #1/1/2000#))
        Assert.Empty(stored.QryMwstDetail(Nothing, #3/1/2013#))
        ' Point values follow the same rule: the older 0.89 on the earlier date, the newer 0.92
        ' later.
        Assert.Equal(0.89D, stored.QryModusDetail(r.T.Id, #6/30/2012#).First().Tp_Wert)
        Assert.Equal(0.92D, stored.QryModusDetail(r.T.Id, #3/1/2013#).First().Tp_Wert)
        Assert.Equal(1D, stored.QryModusLaborDetail(r.L.Id, #3/1/2013#).Single().Tp_Wert)
        ' A Nothing date matches no laboratory point value.
        Assert.Empty(stored.QryModusLaborDetail(r.L.Id, Nothing))
    End Sub

    <Fact>
    Public Sub InvoiceHeaderAndPositionsById()
        Dim r As New TestData(_ws)
        Dim stored = New DataWorkspace().ApplicationData

        ' TestData's invoice header gets Id 3, which the screen tests rely on.
        Assert.Equal(3, r.K.Id)
        Assert.Equal(1, stored.QryRgOffSearch(3).Single().Rechnung_An)
        ' Positions come back in the order T, then F.
        Assert.Equal({"T", "F"}, stored.QrySearchReOffPos(3).Select(Function(p) p.C3).ToArray())
        ' A Nothing Id finds neither header nor positions.
        Assert.Empty(stored.QryRgOffSearch(Nothing))
        Assert.Empty(stored.QrySearchReOffPos(Nothing))
    End Sub

    <Fact>
    Public Sub SingleFindsByIdAndFailsWithoutMatch()
        Dim patient As New Patient(_ws.ApplicationData.PatientSet) With {.Nachname = "Muster"}
        Dim stored = Saved()

        Assert.Equal("Muster", stored.PatientSet_Single(patient.Id).Nachname)
        Assert.Equal("Muster", stored.PatientSet_SingleOrDefault(patient.Id).Nachname)
        ' No row has Id + 1: SingleOrDefault gives Nothing while Single throws.
        Assert.Null(stored.PatientSet_SingleOrDefault(patient.Id + 1))
        Assert.Throws(Of InvalidOperationException)(Function() stored.PatientSet_Single(patient.Id + 1))
    End Sub

    <Fact>
    Public Sub EveryEntitySetAddsChangesAndDeletesRows()
        ' Collects every ApplicationData property typed EntitySet(Of T); the loop below runs one
        ' add, change and delete round trip per set.
        Dim setProperties = GetType(LightSwitchApplication.ApplicationData).GetProperties().Where(Function(p) p.PropertyType.IsGenericType AndAlso p.PropertyType.GetGenericTypeDefinition() Is GetType(Microsoft.LightSwitch.Framework.EntitySet(Of ))).ToList()
        ' Pins the number of entity sets at 32, so adding or removing a set means changing this
        ' count.
        Assert.Equal(32, setProperties.Count)
        For Each setProperty In setProperties
            Dim entityType = setProperty.PropertyType.GetGenericArguments()(0)
            ' Uses the first writable String or Byte() property of the entity; First fails the
            ' test for an entity that has none.
            Dim writableProperty = entityType.GetProperties().First(Function(p) p.CanWrite AndAlso (p.PropertyType Is GetType(String) OrElse p.PropertyType Is GetType(Byte())))
            ' Two distinct values of the property's kind, one for the add and one for the change;
            ' Assert.Equal compares byte arrays by content.
            Dim values As Object() = If(writableProperty.PropertyType Is GetType(String), New Object() {"neu", "geändert"}, New Object() {New Byte() {1}, New Byte() {2}})
            Dim data = New DataWorkspace().ApplicationData
            ' The entity is built with its set as the constructor argument, as the other tests do,
            ' which adds it to that set.
            Dim entity = Activator.CreateInstance(entityType, setProperty.GetValue(data))
            writableProperty.SetValue(entity, values(0))
            data.SaveChanges()
            ' A late-bound read, since entity is typed Object.
            Dim id As Integer = entity.Id

            data = New DataWorkspace().ApplicationData
            ' Calls the set's _Single method by name; each step reads through a new workspace, so
            ' it sees only what was stored.
            Dim stored = CallByName(data, setProperty.Name & "_Single", CallType.Method, id)
            Assert.Equal(values(0), writableProperty.GetValue(stored))
            writableProperty.SetValue(stored, values(1))
            data.SaveChanges()

            data = New DataWorkspace().ApplicationData
            stored = CallByName(data, setProperty.Name & "_Single", CallType.Method, id)
            Assert.Equal(values(1), writableProperty.GetValue(stored))
            ' Deleting and saving must remove the row, so _SingleOrDefault then returns Nothing.
            stored.Delete()
            data.SaveChanges()

            Assert.Null(CallByName(New DataWorkspace().ApplicationData, setProperty.Name & "_SingleOrDefault", CallType.Method, id))
        Next
    End Sub
End Class
