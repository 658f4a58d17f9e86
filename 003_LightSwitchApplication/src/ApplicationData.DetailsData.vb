Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Client

'''<summary>
'''The main application programming interface class for ApplicationData
'''</summary>
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    '''<summary>
    '''ServiceDetails class implementation
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Partial Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)
    
        ''' <summary>
        ''' Every field in this class carries DebuggerBrowsable(Never), so none of them appear
        ''' in debugger variable windows. Inspect state through other members while stepping. A
        ''' new field added without the attribute would show up, unlike its neighbours.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _PatientSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data
        ''' <summary>
        ''' Every set field uses the same first two type arguments, ApplicationData and
        ''' ApplicationData.DetailsClass, which match the first two arguments of the
        ''' DataServiceDetails base type. Only the third argument, the entity type, changes from
        ''' field to field, and that argument is what ties a field to its entity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ZipCodeSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Data
        ''' <summary>
        ''' Like every field in this class, it has no initializer, so it holds its Data type's
        ''' default value until code in DetailsClass assigns it. Because it is Private, only code
        ''' inside DetailsClass can reach it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _CountrySet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Country).Data
        ''' <summary>
        ''' The Language set, the Country set above and the ZipCode set are the three sets declared
        ''' straight after Patient. Their scalar pairs follow the Patient pair in the same order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LanguageSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Language).Data
        ''' <summary>
        ''' Numbers appears as the entity argument of four fields: this set, _NumbersSet_Single,
        ''' _NumbersSet_SingleOrDefault and _QryNumbersSuchen. Renaming the Numbers type means
        ''' updating all four declarations.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _NumbersSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data
        ''' <summary>
        ''' The group set is declared before _FreifelderFelderSet. Their scalar pairs and their two
        ''' queries keep the same group-before-field order further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FreifelderGruppeSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data
        ''' <summary>
        ''' Only this set, _FreifelderFelderSet_Single, _FreifelderFelderSet_SingleOrDefault and
        ''' _QrySearchFreiFeldFelder take FreifelderFelder as their entity argument. A change to
        ''' that type touches exactly these four fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FreifelderFelderSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data
        ''' <summary>
        ''' Garant has one set, one scalar pair and one named query, _QrySearchGarant. The pair and
        ''' the query are declared next to each other in the query section.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _GarantSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data
        ''' <summary>
        ''' Mitarbeiter is the only entity type in this class with two named query fields. With this
        ''' set and its scalar pair, five fields name it, more than any other type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MitarbeiterSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data
        ''' <summary>
        ''' MWST is named by four fields in all: this set, _MWSTSet_Single, _MWSTSet_SingleOrDefault
        ''' and _QryMwst.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data
        ''' <summary>
        ''' Its scalar pair, _MWSTDetailSet_Single and _MWSTDetailSet_SingleOrDefault, keeps the
        ''' upper-case spelling, while its query is _QryMwstDetail. A case-sensitive search for
        ''' MWSTDetail finds the pair but not the query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTDetailSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data
        ''' <summary>
        ''' Medikamente pairs with _QryMedikamenteSearch, which uses the Search suffix rather than
        ''' the Suchen of the Patient and Numbers queries.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MedikamenteSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data
        ''' <summary>
        ''' Zahlungskonditionen comes after Medikamente in both the set section and the scalar
        ''' section. The two sections can therefore be compared entry by entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ZahlungskonditionenSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Data
        ''' <summary>
        ''' The field is named _TarifSet, but its entity type is TarifSetItem. _TarifChildSet,
        ''' _LaborChildSet and _Table1ItemSet follow the same pattern with TarifChildSetItem,
        ''' LaborChildSetItem and Table1Item. A search by type name will not find these field
        ''' names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data
        ''' <summary>
        ''' The Subtotal set is declared between the TarifSet and TarifChildSet sets. Set fields
        ''' are not ordered as parent followed by child.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _SubtotalSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data
        ''' <summary>
        ''' TarifChildSetItem has a set and a scalar pair but no named query. The one query in the
        ''' Tarif group, _QryTarifSearch, is typed TarifSetItem instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Data
        ''' <summary>
        ''' Unlike the Tarif sets, where Subtotal sits between the two, nothing is declared between
        ''' _LaborSet and _LaborChildSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data
        ''' <summary>
        ''' As with TarifChildSetItem, no named query field is typed LaborChildSetItem. Only this
        ''' set and its scalar pair carry the type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Data
        ''' <summary>
        ''' Labor01 and LaborChild01 are entity types of their own, separate from Labor and
        ''' LaborChildSetItem. Tarif01 and TarifChild01 likewise stand apart from TarifSetItem
        ''' and TarifChildSetItem. A change to one family does not carry over to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Labor01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data
        ''' <summary>
        ''' LaborChild01 follows the same child layout, a set and a scalar pair only. The group's
        ''' one query, _QryLabor01Search, is typed Labor01.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChild01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Data
        ''' <summary>
        ''' The 01 groups are declared Labor first, then Tarif. This reverses the unnumbered groups
        ''' and the Modus groups, where Tarif comes before Labor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tarif01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data
        ''' <summary>
        ''' TarifChild01 has no query field of its own. _QryTarif01Search, declared right after this
        ''' type's scalar pair, is typed Tarif01.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChild01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Data
        ''' <summary>
        ''' ModusTarif, ModusTarifChild, ModusLabor and ModusLaborChild are four distinct entity
        ''' types, each with its own set field, scalar pair and, for the two child types, its
        ''' own query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusTarifSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Data
        ''' <summary>
        ''' In the Modus groups the named query goes to the child type, here ModusTarifChild. In the
        ''' Tarif, Labor, Labor01 and Tarif01 groups it goes to the non-child type instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusTarifChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data
        ''' <summary>
        ''' ModusLabor, like ModusTarif, has only its set and scalar pair. Neither of the two
        ''' non-child Modus types is the entity argument of a query field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusLaborSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Data
        ''' <summary>
        ''' Its query, _QryModusLaborDetail, is declared directly after _QryModusDetail. The two
        ''' Modus child queries therefore sit together, while the ModusLabor pair separates their
        ''' scalar pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusLaborChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data
        ''' <summary>
        ''' ReOffKopf and ReOffPos each have their own set field. Neither type is stored inside
        ''' the other here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffKopfSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data
        ''' <summary>
        ''' ReOffPos is named by this set, its scalar pair and _QrySearchReOffPos, which is the last
        ''' field of the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffPosSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data
        ''' <summary>
        ''' Renaming Parameter touches this field, _ParameterSet_Single,
        ''' _ParameterSet_SingleOrDefault and _QryParameterSearch, the four fields that take it as
        ''' their entity argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ParameterSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data
        ''' <summary>
        ''' TarifBlock is its own entity type, distinct from TarifSetItem and Tarif01. Changes to
        ''' those groups leave the TarifBlock fields untouched, and the reverse holds too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlockSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data
        ''' <summary>
        ''' This set is declared between _TarifBlockSet and _Table1ItemSet. The TarifBlock and
        ''' TarifBlockDetail scalar pairs keep the same order further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlockDetailSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Data
        ''' <summary>
        ''' Table1ItemSet is the last entity set field, and the query storage starts after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Table1ItemSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Data
        ''' <summary>
        ''' The entity set fields end here, and the query fields start. CreateScalarQueryMethod
        ''' fields come in pairs ending in _Single and _SingleOrDefault, and both members of a
        ''' pair always use the same entity type. CreateQueryMethod fields hold the named
        ''' queries.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _PatientSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data
        ''' <summary>
        ''' The scalar pairs appear in exactly the order of the set fields above, from Patient first
        ''' to Table1Item last, so the nth pair matches the nth set. The named queries are
        ''' interleaved between pairs without changing that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _PatientSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data
        ''' <summary>
        ''' For ZipCode, Country and Language, this class declares only the entity set and the
        ''' scalar pair, with no named query field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ZipCodeSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Data
        ''' <summary>
        ''' Like every _SingleOrDefault field here, it directly follows its _Single partner and has
        ''' the same declared type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ZipCodeSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Data
        ''' <summary>
        ''' Each scalar field name is its set field name plus a suffix. _CountrySet_Single is
        ''' _CountrySet with _Single appended, and this holds for every set in the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _CountrySet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Data
        ''' <summary>
        ''' Country is named by three fields in all: _CountrySet, _CountrySet_Single and this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _CountrySet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Data
        ''' <summary>
        ''' The next field after this pair, _QryPatientSuchen, is the first CreateQueryMethod
        ''' declaration in the class. Every field before it is either a set or a scalar field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LanguageSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Data
        ''' <summary>
        ''' Scalar and query fields both end in .Data. The declaring generic type,
        ''' CreateScalarQueryMethod or CreateQueryMethod, is what tells them apart, not the suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LanguageSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Data
        ''' <summary>
        ''' _QryPatientSuchen uses the suffix Suchen, as does _QryNumbersSuchen, while most
        ''' other queries use Search. Search for both suffixes when looking for every query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryPatientSuchen As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data
        ''' <summary>
        ''' The Numbers pair follows _QryPatientSuchen. That query comes after the Language pair
        ''' rather than straight after the Patient pair it shares a type with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _NumbersSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data
        ''' <summary>
        ''' Numbers is the first entity whose named query directly follows its own scalar pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _NumbersSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data
        ''' <summary>
        ''' This query is typed Numbers. The entity name is plural, so _NumbersSet and
        ''' _NumbersSet_Single keep the plural form as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryNumbersSuchen As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data
        ''' <summary>
        ''' The FreifelderGruppe and FreifelderFelder pairs are declared back to back. Both of their
        ''' queries follow them as a block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FreifelderGruppeSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data
        ''' <summary>
        ''' Only this pair, _FreifelderGruppeSet and _QrySearchFreiFeldGruppe take FreifelderGruppe
        ''' as their entity argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FreifelderGruppeSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data
        ''' <summary>
        ''' The two fields of each scalar pair have identical declared types and differ only in the
        ''' _Single or _SingleOrDefault suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FreifelderFelderSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FreifelderFelderSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data
        ''' <summary>
        ''' Here the spelling is FreiFeld, while the entity types are Freifelder. VB treats the
        ''' case difference as irrelevant, but the names also differ in letters, so one search
        ''' term will not find both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QrySearchFreiFeldGruppe As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data
        ''' <summary>
        ''' This is the field-level counterpart to the group query above, typed FreifelderFelder
        ''' instead of FreifelderGruppe.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QrySearchFreiFeldFelder As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data
        ''' <summary>
        ''' Garant's query, _QrySearchGarant, puts Search before the entity name, as the FreiFeld
        ''' queries do. _QryMitarbeiterSearch and _QryMedikamenteSearch put it after.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _GarantSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data
        ''' <summary>
        ''' Garant is the third type argument of four fields: the set, this pair and
        ''' _QrySearchGarant.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _GarantSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data
        ''' <summary>
        ''' A CreateQueryMethod field is named for its query, not for a set, so unlike the scalar
        ''' pair above it does not start with _GarantSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QrySearchGarant As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data
        ''' <summary>
        ''' The Mitarbeiter pair is the ninth pair, matching Mitarbeiter's ninth place among the set
        ''' fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MitarbeiterSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MitarbeiterSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data
        ''' <summary>
        ''' This query is declared right after the Mitarbeiter pair. _QryBehandelnder, the other
        ''' Mitarbeiter query, comes after _QryParameterSearch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryMitarbeiterSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data
        ''' <summary>
        ''' The MWST and MWSTDetail pairs are adjacent, and their two queries follow as a block, the
        ''' same arrangement as the Freifelder types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data
        ''' <summary>
        ''' Its type argument is MWST, not MWSTDetail. Swapping the arguments in either pair would
        ''' leave a name saying one type while the field holds the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data
        ''' <summary>
        ''' The detail pair is declared after the MWST pair, in the same order as _MWSTSet and
        ''' _MWSTDetailSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTDetailSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MWSTDetailSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data
        ''' <summary>
        ''' _QryMwstDetail is typed MWSTDetail and is declared before _QryMwst, which is typed
        ''' MWST. VB identifiers ignore case, so the differing casing between Mwst and MWST does
        ''' not matter to the compiler, but a case-sensitive text search will miss one of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryMwstDetail As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data
        ''' <summary>
        ''' _QryMwst is the last field typed MWST. The other three are _MWSTSet and its scalar pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryMwst As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data
        ''' <summary>
        ''' Medikamente has a simple layout here: its pair, then _QryMedikamenteSearch directly
        ''' below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MedikamenteSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _MedikamenteSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data
        ''' <summary>
        ''' This is the only query declared between the MWST queries and _QryTarifSearch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryMedikamenteSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data
        ''' <summary>
        ''' Zahlungskonditionen has only its set and the scalar pair here; no named query field
        ''' is typed by it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ZahlungskonditionenSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Data
        ''' <summary>
        ''' Zahlungskonditionen appears in three fields only: its set field and these two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ZahlungskonditionenSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Data
        ''' <summary>
        ''' The Tarif, Subtotal and TarifChild pairs follow the order of their set fields, so
        ''' Subtotal again sits between the two Tarif types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data
        ''' <summary>
        ''' A search for the type name TarifSetItem finds this pair, _TarifSet and _QryTarifSearch
        ''' through their type arguments, not through their field names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data
        ''' <summary>
        ''' Subtotal is named by four fields: the set, this pair and _QrySubtotalSearch, which is
        ''' declared only after _QryBehandelnder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _SubtotalSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _SubtotalSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data
        ''' <summary>
        ''' TarifChildSetItem is the entity argument of _TarifChildSet and this pair, and of no
        ''' other field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChildSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChildSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Data
        ''' <summary>
        ''' _QryTarifSearch is typed TarifSetItem and is declared after the TarifChildSet pair,
        ''' not next to the TarifSet pair. Declaration order does not group a query with its
        ''' entity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryTarifSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data
        ''' <summary>
        ''' As in the Tarif group, the Labor and LaborChild pairs come first, and the group's one
        ''' query follows both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChildSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChildSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Data
        ''' <summary>
        ''' _QryLaborSearch is typed Labor, the parent entity, not LaborChildSetItem. The same
        ''' applies to _QryLabor01Search and _QryTarif01Search, which return the parent types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryLaborSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data
        ''' <summary>
        ''' The Labor01 group repeats the same arrangement: the Labor01 pair, the LaborChild01 pair,
        ''' then one query typed Labor01.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Labor01Set_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Labor01Set_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChild01Set_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LaborChild01Set_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Data
        ''' <summary>
        ''' It is declared after the LaborChild01 pair, so two fields separate it from its own
        ''' Labor01 pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryLabor01Search As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data
        ''' <summary>
        ''' The Tarif01 group repeats the Labor01 layout: the Tarif01 pair, the TarifChild01 pair,
        ''' then _QryTarif01Search.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tarif01Set_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Tarif01Set_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChild01Set_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifChild01Set_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Data
        ''' <summary>
        ''' After this query, the eight scalar fields of the Modus types and the four of the ReOff
        ''' types follow before the next query, _QryModusDetail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryTarif01Search As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data
        ''' <summary>
        ''' The ModusTarif pair comes first among the Modus pairs. ModusTarif is never the entity
        ''' argument of a query field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusTarifSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusTarifSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Data
        ''' <summary>
        ''' Besides the set, this pair and _QryModusDetail are the only fields typed
        ''' ModusTarifChild. The query is declared after the ReOff pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusTarifChildSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusTarifChildSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data
        ''' <summary>
        ''' ModusLabor is named only by _ModusLaborSet and this pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusLaborSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusLaborSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Data
        ''' <summary>
        ''' It is typed ModusLaborChild, like _QryModusLaborDetail, which is declared after the
        ''' ReOff pairs next to _QryModusDetail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusLaborChildSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModusLaborChildSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data
        ''' <summary>
        ''' This is the scalar pair for ReOffKopf. The matching named query, _QryRgOffSearch, is
        ''' declared much further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffKopfSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data
        ''' <summary>
        ''' The ReOffKopf pair is followed directly by the ReOffPos pair, in the same order as their
        ''' set fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffKopfSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data
        ''' <summary>
        ''' This is the last scalar pair before the two Modus child queries. Its own query,
        ''' _QrySearchReOffPos, closes the class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffPosSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ReOffPosSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data
        ''' <summary>
        ''' _QryModusDetail is typed ModusTarifChild, although the name leaves out Tarif. Its
        ''' laboratory counterpart, ModusLaborChild, does keep Labor in the name, on the next
        ''' field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryModusDetail As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data
        ''' <summary>
        ''' Both Modus child queries end in Detail, so the type argument, ModusLaborChild here, is
        ''' what tells this query apart from _QryModusDetail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryModusLaborDetail As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data
        ''' <summary>
        ''' Parameter has its scalar pair here and one named query, _QryParameterSearch,
        ''' directly after it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ParameterSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ParameterSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data
        ''' <summary>
        ''' Two more queries, _QryBehandelnder and _QrySubtotalSearch, come after this one before
        ''' the TarifBlock pairs resume the scalar list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryParameterSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data
        ''' <summary>
        ''' _QryBehandelnder is a second query over Mitarbeiter, besides _QryMitarbeiterSearch.
        ''' Changing the Mitarbeiter entity type touches both queries, as well as the set and
        ''' its scalar pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryBehandelnder As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data
        ''' <summary>
        ''' _QrySubtotalSearch sits far from the Subtotal set and scalar pair. It still belongs
        ''' with them through its Subtotal type argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QrySubtotalSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data
        ''' <summary>
        ''' This is the scalar pair for TarifBlock. The TarifBlockDetail pair follows directly,
        ''' but the TarifBlock query comes only after the Table1Item pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlockSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data
        ''' <summary>
        ''' Both fields of this pair take TarifBlock, the same entity argument as
        ''' _QryTarifBlockErfassungsCode further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlockSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data
        ''' <summary>
        ''' TarifBlockDetail is the entity argument of three fields only: _TarifBlockDetailSet and
        ''' this pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlockDetailSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Data
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _TarifBlockDetailSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Data
        ''' <summary>
        ''' Table1Item has a scalar pair but no named query field in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Table1ItemSet_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Data
        ''' <summary>
        ''' This is the last scalar field. Every field after it is a CreateQueryMethod field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Table1ItemSet_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Data
        ''' <summary>
        ''' _QryTarifBlockErfassungsCode is typed TarifBlock, not TarifBlockDetail. No query
        ''' field in this class returns TarifBlockDetail, only its set and scalar pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryTarifBlockErfassungsCode As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data
        ''' <summary>
        ''' _QryRgOffSearch is typed ReOffKopf even though its prefix is Rg rather than ReOff. A
        ''' text search for ReOff will miss this query.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QryRgOffSearch As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data
        ''' <summary>
        ''' The words are reversed here: _QrySearchReOffPos, not _QryReOffPosSearch. Its type is
        ''' ReOffPos, the counterpart of the ReOffKopf query above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _QrySearchReOffPos As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data
    
    End Class

End Class
