' Serves the application's data source on the server. Each Qry function fetches a named entity set
' through the inherited GetQuery and narrows it with a LINQ predicate. It returns an IQueryable
' that callers can still sort, page or filter before it runs. Search queries treat a parameter
' that is Nothing or has no value as "no filter on this", while detail queries need every
' parameter and otherwise return nothing. The overrides at the end are factories:
' CreateObjectContext builds the Entity Framework context the queries run against, and
' CreateObject and CreateEntityImplementation map a requested type to a fresh entity instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Entity
Imports System.Linq
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Runtime.Shared

Imports ApplicationData.Implementation

Namespace LightSwitchApplication.Implementation
    
    ''' <summary>
    ''' The base class's generic argument ties this service to ApplicationDataObjectContext, and
    ''' GetQuery and the factory overrides below all work through that context. The entity set names
    ''' handed to GetQuery are plain strings, so the compiler does not check them against the model.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1812:AvoidUninstantiatedInternalClasses", Justification:="This class is instantiated by the ServiceImplementationFactory")>
    <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Class ApplicationDataServiceImplementation
        Inherits Microsoft.LightSwitch.ServerGenerated.Implementation.DataServiceImplementation(Of Global.ApplicationData.Implementation.ApplicationDataObjectContext)

        ''' <summary>
        ''' Passes the data service straight to the base class. The class declares no fields of its
        ''' own, so every query reads only from what the base provides.
        ''' </summary>
        Public Sub New(ByVal dataService As Global.Microsoft.LightSwitch.IDataService)
            MyBase.New(dataService)
        End Sub

        ''' <summary>
        ''' Each of the four criteria is optional, and they are joined with AndAlso, so a patient
        ''' must pass every criterion that is supplied. Pat_id and Geb_Datum must match exactly,
        ''' while the two name parameters match anywhere inside the stored name through Contains. A
        ''' patient with no Geb_Datum is dropped only when a birth date is requested. Example:
        ''' ParaNachName "er" with the rest left empty returns every patient whose Nachname contains
        ''' "er". Adding ParaPat_id 7 narrows that to patient 7, and only if that patient's surname
        ''' also contains "er".
        ''' </summary>
        Public Function QryPatientSuchen(ByVal ParaNachName As String, ByVal ParaVorname As String, ByVal ParaGeb_Datum As Global.System.Nullable(Of Date), ByVal ParaPat_id As Global.System.Nullable(Of Integer)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Patient)
            Return GetQuery(Of Global.ApplicationData.Implementation.Patient)("PatientSet").Where(Function(p) (ParaPat_id.HasValue = False OrElse (ParaPat_id.HasValue AndAlso p.Pat_id = ParaPat_id)) AndAlso (ParaNachName Is Nothing OrElse p.Nachname.Contains(ParaNachName)) AndAlso (ParaVorname Is Nothing OrElse p.Vorname.Contains(ParaVorname)) AndAlso (ParaGeb_Datum.HasValue = False OrElse (p.Geb_Datum.HasValue AndAlso (ParaGeb_Datum.HasValue AndAlso p.Geb_Datum = ParaGeb_Datum))))
        End Function

        ''' <summary>
        ''' Unlike the search queries, Name has no Nothing guard, so this filter always applies.
        ''' Only rows whose Name compares equal to it (CompareTo returning 0) are returned, and
        ''' there is no partial matching.
        ''' </summary>
        Public Function QryNumbersSuchen(ByVal Name As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Numbers)
            Return GetQuery(Of Global.ApplicationData.Implementation.Numbers)("NumbersSet").Where(Function(n) n.Name.CompareTo(Name) = 0)
        End Function

        ''' <summary>
        ''' Matches Fenstername exactly and returns every group row with that value, which may be
        ''' none.
        ''' </summary>
        Public Function QrySearchFreiFeldGruppe(ByVal ParamFenstername As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.FreifelderGruppe)
            Return GetQuery(Of Global.ApplicationData.Implementation.FreifelderGruppe)("FreifelderGruppeSet").Where(Function(f) f.Fenstername.CompareTo(ParamFenstername) = 0)
        End Function

        ''' <summary>
        ''' Filters fields by the Fenstername of the related record reached through
        ''' FreifelderGruppeCollection, not by a column of the field itself. This means the same
        ''' Fenstername value selects the group in QrySearchFreiFeldGruppe and its fields here.
        ''' </summary>
        Public Function QrySearchFreiFeldFelder(ByVal ParamFenstername As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.FreifelderFelder)
            Return GetQuery(Of Global.ApplicationData.Implementation.FreifelderFelder)("FreifelderFelderSet").Where(Function(f) f.FreifelderGruppeCollection.Fenstername.CompareTo(ParamFenstername) = 0)
        End Function

        ''' <summary>
        ''' Follows the same optional-criteria pattern as QryPatientSuchen. Garant_Nr must match
        ''' exactly, the name and both address lines match by substring, and Plz and Ort are read
        ''' from the related ZipCode record. A Garant without a Garant_Nr is excluded only when
        ''' ParamGarant_Nr is given. Example: ParamPlz "80" with ParamOrt Nothing keeps every Garant
        ''' whose ZipCode.Plz contains "80", at any position.
        ''' </summary>
        Public Function QrySearchGarant(ByVal ParamGarant_Nr As Global.System.Nullable(Of Integer), ByVal ParamNachname As String, ByVal ParamAdresse As String, ByVal ParamAdresse1 As String, ByVal ParamPlz As String, ByVal ParamOrt As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Garant)
            Return GetQuery(Of Global.ApplicationData.Implementation.Garant)("GarantSet").Where(Function(g) (ParamGarant_Nr.HasValue = False OrElse (g.Garant_Nr.HasValue AndAlso (ParamGarant_Nr.HasValue AndAlso g.Garant_Nr = ParamGarant_Nr))) AndAlso (ParamNachname Is Nothing OrElse g.Nachname.Contains(ParamNachname)) AndAlso (ParamAdresse Is Nothing OrElse g.Adresse.Contains(ParamAdresse)) AndAlso (ParamAdresse1 Is Nothing OrElse g.Adresse1.Contains(ParamAdresse1)) AndAlso (ParamPlz Is Nothing OrElse g.ZipCode.Plz.Contains(ParamPlz)) AndAlso (ParamOrt Is Nothing OrElse g.ZipCode.Ort.Contains(ParamOrt)))
        End Function

        ''' <summary>
        ''' All three filters are optional: Mitarbeiter_Nr must match exactly, and Vorname and
        ''' Nachname match by substring. When all three are empty, every row of MitarbeiterSet is
        ''' returned.
        ''' </summary>
        Public Function QryMitarbeiterSearch(ByVal ParamMitarbeiter_Nr As Global.System.Nullable(Of Integer), ByVal ParamVorname As String, ByVal ParamNachname As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Mitarbeiter)
            Return GetQuery(Of Global.ApplicationData.Implementation.Mitarbeiter)("MitarbeiterSet").Where(Function(m) (ParamMitarbeiter_Nr.HasValue = False OrElse (m.Mitarbeiter_Nr.HasValue AndAlso (ParamMitarbeiter_Nr.HasValue AndAlso m.Mitarbeiter_Nr = ParamMitarbeiter_Nr))) AndAlso (ParamVorname Is Nothing OrElse m.Vorname.Contains(ParamVorname)) AndAlso (ParamNachname Is Nothing OrElse m.Nachname.Contains(ParamNachname)))
        End Function
        ''' <summary>
        ''' Returns the detail rows of one MWST record that were already valid on the given date,
        ''' newest first, so the first row is the one in force on that date. Both parameters are
        ''' required: if either has no value, the predicate is false for every row and the result is
        ''' empty. Each row is tied to its parent through the MWSTDetailCollection reference.
        ''' Example: with details valid from months 1, 6 and 12 and ParamGültig_Ab in month 8, the
        ''' result is the month 6 row followed by the month 1 row. The month 12 row starts later and
        ''' is excluded.
        ''' </summary>
        Public Function QryMwstDetail(ByVal ParamId As Global.System.Nullable(Of Integer), ByVal ParamGültig_Ab As Global.System.Nullable(Of Date)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.MWSTDetail)
            Return GetQuery(Of Global.ApplicationData.Implementation.MWSTDetail)("MWSTDetailSet").Where(Function(m) (ParamId.HasValue AndAlso m.MWSTDetailCollection.Id = ParamId) AndAlso (ParamGültig_Ab.HasValue AndAlso m.Gültig_Ab <= ParamGültig_Ab)).OrderByDescending(Of Date)(Function(m) m.Gültig_Ab)
        End Function


        ''' <summary>
        ''' Matches Bezeichnung exactly. There is no Nothing guard, so the filter is always applied.
        ''' </summary>
        Public Function QryMwst(ByVal ParamBezeichnung As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.MWST)
            Return GetQuery(Of Global.ApplicationData.Implementation.MWST)("MWSTSet").Where(Function(m) m.Bezeichnung.CompareTo(ParamBezeichnung) = 0)
        End Function

        ''' <summary>
        ''' All three filters are optional. Medi_Nr must match exactly and only rows that have a
        ''' Medi_Nr can match it; Erfassungscode and Bezeichnung match by substring.
        ''' </summary>
        Public Function QryMedikamenteSearch(ByVal ParamErfassungscode As String, ByVal ParamBezeichnung As String, ByVal ParamMedi_Nr As Global.System.Nullable(Of Integer)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Medikamente)
            Return GetQuery(Of Global.ApplicationData.Implementation.Medikamente)("MedikamenteSet").Where(Function(m) (ParamMedi_Nr.HasValue = False OrElse (m.Medi_Nr.HasValue AndAlso (ParamMedi_Nr.HasValue AndAlso m.Medi_Nr = ParamMedi_Nr))) AndAlso (ParamErfassungscode Is Nothing OrElse m.Erfassungscode.Contains(ParamErfassungscode)) AndAlso (ParamBezeichnung Is Nothing OrElse m.Bezeichnung.Contains(ParamBezeichnung)))
        End Function

        ''' <summary>
        ''' Applies three optional substring filters, so a call with every parameter Nothing returns
        ''' the whole set. GetQuery is given the set name "TarifSet", which differs from the entity
        ''' type name TarifSetItem.
        ''' </summary>
        Public Function QryTarifSearch(ByVal ParamErfassungscode As String, ByVal ParamTarifcode As String, ByVal ParamLeistung_D As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.TarifSetItem)
            Return GetQuery(Of Global.ApplicationData.Implementation.TarifSetItem)("TarifSet").Where(Function(t) (ParamErfassungscode Is Nothing OrElse t.Erfassungscode.Contains(ParamErfassungscode)) AndAlso (ParamTarifcode Is Nothing OrElse t.Tarifcode.Contains(ParamTarifcode)) AndAlso (ParamLeistung_D Is Nothing OrElse t.Leistung_D.Contains(ParamLeistung_D)))
        End Function

        ''' <summary>
        ''' ParamLeistung is matched against the Leistung_D column. The other two parameters filter
        ''' the columns of the same name. Each of the three matches by substring and is skipped when
        ''' Nothing.
        ''' </summary>
        Public Function QryLaborSearch(ByVal ParamErfassungscode As String, ByVal ParamLaborcode As String, ByVal ParamLeistung As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Labor)
            Return GetQuery(Of Global.ApplicationData.Implementation.Labor)("LaborSet").Where(Function(l) (ParamErfassungscode Is Nothing OrElse l.Erfassungscode.Contains(ParamErfassungscode)) AndAlso (ParamLaborcode Is Nothing OrElse l.Laborcode.Contains(ParamLaborcode)) AndAlso (ParamLeistung Is Nothing OrElse l.Leistung_D.Contains(ParamLeistung)))
        End Function

        ''' <summary>
        ''' Uses the same filter shape as QryLaborSearch, applied to Labor01Set.
        ''' </summary>
        Public Function QryLabor01Search(ByVal ParamErfassungscode As String, ByVal ParamLaborcode As String, ByVal ParamLeistung_D As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Labor01)
            Return GetQuery(Of Global.ApplicationData.Implementation.Labor01)("Labor01Set").Where(Function(l) (ParamErfassungscode Is Nothing OrElse l.Erfassungscode.Contains(ParamErfassungscode)) AndAlso (ParamLaborcode Is Nothing OrElse l.Laborcode.Contains(ParamLaborcode)) AndAlso (ParamLeistung_D Is Nothing OrElse l.Leistung_D.Contains(ParamLeistung_D)))
        End Function

        ''' <summary>
        ''' Uses the same filter shape as QryTarifSearch, applied to Tarif01Set.
        ''' </summary>
        Public Function QryTarif01Search(ByVal ParamErfassungscode As String, ByVal ParamTarifcode As String, ByVal ParamLeistung_D As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Tarif01)
            Return GetQuery(Of Global.ApplicationData.Implementation.Tarif01)("Tarif01Set").Where(Function(t) (ParamErfassungscode Is Nothing OrElse t.Erfassungscode.Contains(ParamErfassungscode)) AndAlso (ParamTarifcode Is Nothing OrElse t.Tarifcode.Contains(ParamTarifcode)) AndAlso (ParamLeistung_D Is Nothing OrElse t.Leistung_D.Contains(ParamLeistung_D)))
        End Function

        ''' <summary>
        ''' Works like QryMwstDetail, but for ModusTarifChild rows. Both parameters are required,
        ''' and the parent is matched through ModusTarif.Id. Rows with Gueltig_ab on or before the
        ''' given date are kept, newest first, so the first row is the entry valid on that date.
        ''' </summary>
        Public Function QryModusDetail(ByVal ParamId As Global.System.Nullable(Of Integer), ByVal ParamGueltig_ab As Global.System.Nullable(Of Date)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.ModusTarifChild)
            Return GetQuery(Of Global.ApplicationData.Implementation.ModusTarifChild)("ModusTarifChildSet").Where(Function(m) (ParamId.HasValue AndAlso m.ModusTarif.Id = ParamId) AndAlso (ParamGueltig_ab.HasValue AndAlso m.Gueltig_ab <= ParamGueltig_ab)).OrderByDescending(Of Date)(Function(m) m.Gueltig_ab)
        End Function
        ''' <summary>
        ''' Selects the ModusLaborChild rows of one ModusLabor whose Tp_Datum is on or before
        ''' ParamTp_Datum, latest first. A missing id or date gives an empty result. Example:
        ''' Tp_Datum values in weeks 2, 5 and 9, queried at week 5, return week 5 and then week 2,
        ''' because the comparison includes equality.
        ''' </summary>
        Public Function QryModusLaborDetail(ByVal ParamId As Global.System.Nullable(Of Integer), ByVal ParamTp_Datum As Global.System.Nullable(Of Date)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.ModusLaborChild)
            Return GetQuery(Of Global.ApplicationData.Implementation.ModusLaborChild)("ModusLaborChildSet").Where(Function(m) (ParamId.HasValue AndAlso m.ModusLabor.Id = ParamId) AndAlso (ParamTp_Datum.HasValue AndAlso m.Tp_Datum <= ParamTp_Datum)).OrderByDescending(Of Date)(Function(m) m.Tp_Datum)
        End Function
        ''' <summary>
        ''' Matches Code exactly, and the filter is always applied.
        ''' </summary>
        Public Function QryParameterSearch(ByVal ParamCode As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Parameter)
            Return GetQuery(Of Global.ApplicationData.Implementation.Parameter)("ParameterSet").Where(Function(p) p.Code.CompareTo(ParamCode) = 0)
        End Function

        ''' <summary>
        ''' Returns employees flagged by Behandelt_Patienten. A row whose flag has no value is
        ''' treated the same as False and left out.
        ''' </summary>
        Public Function QryBehandelnder() As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Mitarbeiter)
            Return GetQuery(Of Global.ApplicationData.Implementation.Mitarbeiter)("MitarbeiterSet").Where(Function(m) m.Behandelt_Patienten.HasValue AndAlso m.Behandelt_Patienten = True)
        End Function

        ''' <summary>
        ''' Matches Bezeichnung_D exactly, and the filter is always applied.
        ''' </summary>
        Public Function QrySubtotalSearch(ByVal Bezeichnung_D As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.Subtotal)
            Return GetQuery(Of Global.ApplicationData.Implementation.Subtotal)("SubtotalSet").Where(Function(s) s.Bezeichnung_D.CompareTo(Bezeichnung_D) = 0)
        End Function

        ''' <summary>
        ''' Unlike the optional string filters above, this one compares exactly instead of using
        ''' Contains. Nothing returns every TarifBlock, and any other value returns only the blocks
        ''' whose Erfassungscode equals it.
        ''' </summary>
        Public Function QryTarifBlockErfassungsCode(ByVal ParamErfassungscode As String) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.TarifBlock)
            Return GetQuery(Of Global.ApplicationData.Implementation.TarifBlock)("TarifBlockSet").Where(Function(t) ParamErfassungscode Is Nothing OrElse t.Erfassungscode.CompareTo(ParamErfassungscode) = 0)
        End Function

        ''' <summary>
        ''' ParamId is required, and without a value the result is empty. Rows are matched by their
        ''' own Id and sorted by Anzahlung in ascending order.
        ''' </summary>
        Public Function QryRgOffSearch(ByVal ParamId As Global.System.Nullable(Of Integer)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.ReOffKopf)
            Return GetQuery(Of Global.ApplicationData.Implementation.ReOffKopf)("ReOffKopfSet").Where(Function(r) ParamId.HasValue AndAlso r.Id = ParamId).OrderBy(Of Decimal?)(Function(r) r.Anzahlung)
        End Function


        ''' <summary>
        ''' Returns the positions whose ReOffKopf reference has the given Id. When Id has no value,
        ''' no position qualifies.
        ''' </summary>
        Public Function QrySearchReOffPos(ByVal Id As Global.System.Nullable(Of Integer)) As Global.System.Linq.IQueryable(Of Global.ApplicationData.Implementation.ReOffPos)
            Return GetQuery(Of Global.ApplicationData.Implementation.ReOffPos)("ReOffPosSet").Where(Function(r) Id.HasValue AndAlso r.ReOffKopf.Id = Id)
        End Function

        ''' <summary>
        ''' Maps a runtime Type to a new instance of the matching entity class. Each check compares
        ''' Type objects with Is, so only the exact class matches, not a derived one. Because every
        ''' listed type is different, the order of the checks does not change the result.
        ''' </summary>
        Protected Overrides Function CreateObject(ByVal type As System.Type) As Object
            If type Is GetType(Global.ApplicationData.Implementation.Patient) Then
                Return New Global.ApplicationData.Implementation.Patient()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ZipCode) Then
                Return New Global.ApplicationData.Implementation.ZipCode()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Country) Then
                Return New Global.ApplicationData.Implementation.Country()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Language) Then
                Return New Global.ApplicationData.Implementation.Language()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Numbers) Then
                Return New Global.ApplicationData.Implementation.Numbers()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.FreifelderGruppe) Then
                Return New Global.ApplicationData.Implementation.FreifelderGruppe()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.FreifelderFelder) Then
                Return New Global.ApplicationData.Implementation.FreifelderFelder()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Garant) Then
                Return New Global.ApplicationData.Implementation.Garant()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Mitarbeiter) Then
                Return New Global.ApplicationData.Implementation.Mitarbeiter()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.MWST) Then
                Return New Global.ApplicationData.Implementation.MWST()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.MWSTDetail) Then
                Return New Global.ApplicationData.Implementation.MWSTDetail()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Medikamente) Then
                Return New Global.ApplicationData.Implementation.Medikamente()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Zahlungskonditionen) Then
                Return New Global.ApplicationData.Implementation.Zahlungskonditionen()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.TarifSetItem) Then
                Return New Global.ApplicationData.Implementation.TarifSetItem()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Subtotal) Then
                Return New Global.ApplicationData.Implementation.Subtotal()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.TarifChildSetItem) Then
                Return New Global.ApplicationData.Implementation.TarifChildSetItem()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Labor) Then
                Return New Global.ApplicationData.Implementation.Labor()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.LaborChildSetItem) Then
                Return New Global.ApplicationData.Implementation.LaborChildSetItem()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Labor01) Then
                Return New Global.ApplicationData.Implementation.Labor01()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.LaborChild01) Then
                Return New Global.ApplicationData.Implementation.LaborChild01()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Tarif01) Then
                Return New Global.ApplicationData.Implementation.Tarif01()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.TarifChild01) Then
                Return New Global.ApplicationData.Implementation.TarifChild01()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ModusTarif) Then
                Return New Global.ApplicationData.Implementation.ModusTarif()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ModusTarifChild) Then
                Return New Global.ApplicationData.Implementation.ModusTarifChild()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ModusLabor) Then
                Return New Global.ApplicationData.Implementation.ModusLabor()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ModusLaborChild) Then
                Return New Global.ApplicationData.Implementation.ModusLaborChild()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ReOffKopf) Then
                Return New Global.ApplicationData.Implementation.ReOffKopf()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.ReOffPos) Then
                Return New Global.ApplicationData.Implementation.ReOffPos()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Parameter) Then
                Return New Global.ApplicationData.Implementation.Parameter()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.TarifBlock) Then
                Return New Global.ApplicationData.Implementation.TarifBlock()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.TarifBlockDetail) Then
                Return New Global.ApplicationData.Implementation.TarifBlockDetail()
            End If
            If type Is GetType(Global.ApplicationData.Implementation.Table1Item) Then
                Return New Global.ApplicationData.Implementation.Table1Item()
            End If
            ' Any type not listed above is handed to the base implementation rather than rejected
            ' here.
            Return MyBase.CreateObject(type)
        End Function
        ''' <summary>
        ''' Builds a new context on every call.
        ''' </summary>
        Protected Overrides Function CreateObjectContext() As Global.ApplicationData.Implementation.ApplicationDataObjectContext
            ' The model metadata is found through the name of the assembly running this code. The
            ' csdl, ssdl and msl resources must therefore be embedded in that same assembly, and
            ' the paths follow the assembly name if it is renamed.
            Dim resourceBaseName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
            Return New Global.ApplicationData.Implementation.ApplicationDataObjectContext(GetEntityConnectionString("_IntrinsicData", "res://" & resourceBaseName & "/ApplicationData.csdl|res://" & resourceBaseName & "/ApplicationData.ssdl|res://" & resourceBaseName & "/ApplicationData.msl", "System.Data.SqlClient"))
        End Function

        ''' <summary>
        ''' Uses the same type-to-instance table as CreateObject, but keys on the generic argument,
        ''' compares with Equals and returns the instance as IEntityImplementation. An entity type
        ''' added to only one of the two lists is created through one path but not the other.
        ''' </summary>
        Protected Overrides Function CreateEntityImplementation(Of T)() As Microsoft.LightSwitch.Internal.IEntityImplementation
            If GetType(T).Equals(GetType(Patient)) Then
                Return New Global.ApplicationData.Implementation.Patient()
            End If
            If GetType(T).Equals(GetType(ZipCode)) Then
                Return New Global.ApplicationData.Implementation.ZipCode()
            End If
            If GetType(T).Equals(GetType(Country)) Then
                Return New Global.ApplicationData.Implementation.Country()
            End If
            If GetType(T).Equals(GetType(Language)) Then
                Return New Global.ApplicationData.Implementation.Language()
            End If
            If GetType(T).Equals(GetType(Numbers)) Then
                Return New Global.ApplicationData.Implementation.Numbers()
            End If
            If GetType(T).Equals(GetType(FreifelderGruppe)) Then
                Return New Global.ApplicationData.Implementation.FreifelderGruppe()
            End If
            If GetType(T).Equals(GetType(FreifelderFelder)) Then
                Return New Global.ApplicationData.Implementation.FreifelderFelder()
            End If
            If GetType(T).Equals(GetType(Garant)) Then
                Return New Global.ApplicationData.Implementation.Garant()
            End If
            If GetType(T).Equals(GetType(Mitarbeiter)) Then
                Return New Global.ApplicationData.Implementation.Mitarbeiter()
            End If
            If GetType(T).Equals(GetType(MWST)) Then
                Return New Global.ApplicationData.Implementation.MWST()
            End If
            If GetType(T).Equals(GetType(MWSTDetail)) Then
                Return New Global.ApplicationData.Implementation.MWSTDetail()
            End If
            If GetType(T).Equals(GetType(Medikamente)) Then
                Return New Global.ApplicationData.Implementation.Medikamente()
            End If
            If GetType(T).Equals(GetType(Zahlungskonditionen)) Then
                Return New Global.ApplicationData.Implementation.Zahlungskonditionen()
            End If
            If GetType(T).Equals(GetType(TarifSetItem)) Then
                Return New Global.ApplicationData.Implementation.TarifSetItem()
            End If
            If GetType(T).Equals(GetType(Subtotal)) Then
                Return New Global.ApplicationData.Implementation.Subtotal()
            End If
            If GetType(T).Equals(GetType(TarifChildSetItem)) Then
                Return New Global.ApplicationData.Implementation.TarifChildSetItem()
            End If
            If GetType(T).Equals(GetType(Labor)) Then
                Return New Global.ApplicationData.Implementation.Labor()
            End If
            If GetType(T).Equals(GetType(LaborChildSetItem)) Then
                Return New Global.ApplicationData.Implementation.LaborChildSetItem()
            End If
            If GetType(T).Equals(GetType(Labor01)) Then
                Return New Global.ApplicationData.Implementation.Labor01()
            End If
            If GetType(T).Equals(GetType(LaborChild01)) Then
                Return New Global.ApplicationData.Implementation.LaborChild01()
            End If
            If GetType(T).Equals(GetType(Tarif01)) Then
                Return New Global.ApplicationData.Implementation.Tarif01()
            End If
            If GetType(T).Equals(GetType(TarifChild01)) Then
                Return New Global.ApplicationData.Implementation.TarifChild01()
            End If
            If GetType(T).Equals(GetType(ModusTarif)) Then
                Return New Global.ApplicationData.Implementation.ModusTarif()
            End If
            If GetType(T).Equals(GetType(ModusTarifChild)) Then
                Return New Global.ApplicationData.Implementation.ModusTarifChild()
            End If
            If GetType(T).Equals(GetType(ModusLabor)) Then
                Return New Global.ApplicationData.Implementation.ModusLabor()
            End If
            If GetType(T).Equals(GetType(ModusLaborChild)) Then
                Return New Global.ApplicationData.Implementation.ModusLaborChild()
            End If
            If GetType(T).Equals(GetType(ReOffKopf)) Then
                Return New Global.ApplicationData.Implementation.ReOffKopf()
            End If
            If GetType(T).Equals(GetType(ReOffPos)) Then
                Return New Global.ApplicationData.Implementation.ReOffPos()
            End If
            If GetType(T).Equals(GetType(Parameter)) Then
                Return New Global.ApplicationData.Implementation.Parameter()
            End If
            If GetType(T).Equals(GetType(TarifBlock)) Then
                Return New Global.ApplicationData.Implementation.TarifBlock()
            End If
            If GetType(T).Equals(GetType(TarifBlockDetail)) Then
                Return New Global.ApplicationData.Implementation.TarifBlockDetail()
            End If
            If GetType(T).Equals(GetType(Table1Item)) Then
                Return New Global.ApplicationData.Implementation.Table1Item()
            End If
            ' Unlike CreateObject, an unlisted type yields Nothing here instead of going to the
            ' base class, so callers get no instance for it.
            Return Nothing
        End Function
    End Class
End Namespace
