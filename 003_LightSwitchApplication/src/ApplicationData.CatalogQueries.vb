' Exposes typed keyed lookups and filtered searches on the ApplicationData data service, and every
' method here follows the same path: it packs its arguments into a positional object array,
' creates an invocation from the like-named descriptor in Details.Methods, and executes it at
' once. The _Single and _SingleOrDefault methods take a nullable integer Id and return one entity,
' while the Qry methods take filter values and return an IDataServiceQueryable. No state is kept
' between calls, and no invocation is stored.
Imports System
Imports Microsoft.LightSwitch

#Region "Data Source: Details"

' ApplicationData
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    ''' <summary>
    ''' All lookups in this partial class share one pattern: wrap the arguments in an object array,
    ''' create an invocation from the typed method in Details.Methods, and execute it.
    ''' </summary>
    Public Function QrySearchFreiFeldFelder(ByVal ParamFenstername As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of FreifelderFelder)
        ' The string is wrapped in a one-element array, and a Nothing argument still occupies that
        ' slot, so the invocation always receives exactly one argument.
        Return Me.Details.Methods.QrySearchFreiFeldFelder.CreateInvocation(New Object() { ParamFenstername }).Execute()
    End Function


    ''' <summary>
    ''' Only the Details descriptor differs between this and the SingleOrDefault variant below. Both
    ''' box the nullable Id into a one-element array, and an Id with no value is boxed as Nothing
    ''' rather than omitted.
    ''' </summary>
    Public Function GarantSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Garant
        Return Me.Details.Methods.GarantSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' Same invocation shape as GarantSet_Single. Whatever distinguishes the two results lies in
    ''' the descriptor named here, so callers pick the behaviour by picking the method, not by any
    ''' argument.
    ''' </summary>
    Public Function GarantSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Garant
        Return Me.Details.Methods.GarantSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' The array is positional and must match the descriptor's parameter order. For example,
    ''' QrySearchGarant(12, "A", Nothing, Nothing, "8000", Nothing) builds {12, "A", Nothing,
    ''' Nothing, "8000", Nothing}, six elements, with each Nothing keeping its slot so later values
    ''' do not shift.
    ''' </summary>
    Public Function QrySearchGarant(ByVal ParamGarant_Nr As Global.System.Nullable(Of Integer), ByVal ParamNachname As String, ByVal ParamAdresse As String, ByVal ParamAdresse1 As String, ByVal ParamPlz As String, ByVal ParamOrt As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Garant)
        Return Me.Details.Methods.QrySearchGarant.CreateInvocation(New Object() { ParamGarant_Nr, ParamNachname, ParamAdresse, ParamAdresse1, ParamPlz, ParamOrt }).Execute()
    End Function


    Public Function MitarbeiterSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Mitarbeiter
        Return Me.Details.Methods.MitarbeiterSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function MitarbeiterSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Mitarbeiter
        Return Me.Details.Methods.MitarbeiterSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' The number comes first, then the two strings. For example, QryMitarbeiterSearch(Nothing, "",
    ''' "X") yields {Nothing, "", "X"}, and the empty string stays a value distinct from Nothing in
    ''' its slot.
    ''' </summary>
    Public Function QryMitarbeiterSearch(ByVal ParamMitarbeiter_Nr As Global.System.Nullable(Of Integer), ByVal ParamVorname As String, ByVal ParamNachname As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Mitarbeiter)
        Return Me.Details.Methods.QryMitarbeiterSearch.CreateInvocation(New Object() { ParamMitarbeiter_Nr, ParamVorname, ParamNachname }).Execute()
    End Function


    Public Function MWSTSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As MWST
        Return Me.Details.Methods.MWSTSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function MWSTSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As MWST
        Return Me.Details.Methods.MWSTSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    Public Function MWSTDetailSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As MWSTDetail
        Return Me.Details.Methods.MWSTDetailSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function MWSTDetailSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As MWSTDetail
        Return Me.Details.Methods.MWSTDetailSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' ParamGültig_Ab is a Nullable(Of Date), so it is boxed as a Date when set and as Nothing when
    ''' empty. A caller can therefore pass an Id alone, as in {7, Nothing}, or both values.
    ''' </summary>
    Public Function QryMwstDetail(ByVal ParamId As Global.System.Nullable(Of Integer), ByVal ParamGültig_Ab As Global.System.Nullable(Of Date)) As Microsoft.LightSwitch.IDataServiceQueryable(Of MWSTDetail)
        Return Me.Details.Methods.QryMwstDetail.CreateInvocation(New Object() { ParamId, ParamGültig_Ab }).Execute()
    End Function


    ''' <summary>
    ''' Returns a queryable of MWST, not MWSTDetail, so its results pair with MWSTSet_Single rather
    ''' than with the detail lookups above.
    ''' </summary>
    Public Function QryMwst(ByVal ParamBezeichnung As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of MWST)
        Return Me.Details.Methods.QryMwst.CreateInvocation(New Object() { ParamBezeichnung }).Execute()
    End Function


    Public Function MedikamenteSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Medikamente
        Return Me.Details.Methods.MedikamenteSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function MedikamenteSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Medikamente
        Return Me.Details.Methods.MedikamenteSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' Argument order here is code string, text, then number, whereas in QryMitarbeiterSearch the
    ''' number leads. The array must follow this method's own order.
    ''' </summary>
    Public Function QryMedikamenteSearch(ByVal ParamErfassungscode As String, ByVal ParamBezeichnung As String, ByVal ParamMedi_Nr As Global.System.Nullable(Of Integer)) As Microsoft.LightSwitch.IDataServiceQueryable(Of Medikamente)
        Return Me.Details.Methods.QryMedikamenteSearch.CreateInvocation(New Object() { ParamErfassungscode, ParamBezeichnung, ParamMedi_Nr }).Execute()
    End Function


    ''' <summary>
    ''' Zahlungskonditionen has only this keyed pair in this class and no search wrapper beside it.
    ''' </summary>
    Public Function ZahlungskonditionenSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Zahlungskonditionen
        Return Me.Details.Methods.ZahlungskonditionenSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function ZahlungskonditionenSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Zahlungskonditionen
        Return Me.Details.Methods.ZahlungskonditionenSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    ''' <summary>
    ''' The entity set is named TarifSet, but its element type is TarifSetItem, not TarifSet. New
    ''' lookups on this set must use TarifSetItem as the return type.
    ''' </summary>
    Public Function TarifSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As TarifSetItem
        Return Me.Details.Methods.TarifSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function TarifSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As TarifSetItem
        Return Me.Details.Methods.TarifSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    Public Function SubtotalSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Subtotal
        Return Me.Details.Methods.SubtotalSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function SubtotalSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Subtotal
        Return Me.Details.Methods.SubtotalSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    Public Function TarifChildSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChildSetItem
        Return Me.Details.Methods.TarifChildSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function TarifChildSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChildSetItem
        Return Me.Details.Methods.TarifChildSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' Returns TarifSetItem, the same element type as TarifSet_Single, so a search hit and a keyed
    ''' lookup yield objects of one type. These are distinct from the Tarif01 objects returned by
    ''' QryTarif01Search.
    ''' </summary>
    Public Function QryTarifSearch(ByVal ParamErfassungscode As String, ByVal ParamTarifcode As String, ByVal ParamLeistung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of TarifSetItem)
        Return Me.Details.Methods.QryTarifSearch.CreateInvocation(New Object() { ParamErfassungscode, ParamTarifcode, ParamLeistung_D }).Execute()
    End Function


    ''' <summary>
    ''' Keyed Labor lookups return Labor, while the child set below returns LaborChildSetItem, so
    ''' the two families are not interchangeable.
    ''' </summary>
    Public Function LaborSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Labor
        Return Me.Details.Methods.LaborSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function LaborSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Labor
        Return Me.Details.Methods.LaborSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    ''' <summary>
    ''' The set LaborChildSet holds LaborChildSetItem. Keep the return type in step with the
    ''' type argument of Details.Methods.LaborChildSet_Single.
    ''' </summary>
    Public Function LaborChildSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChildSetItem
        Return Me.Details.Methods.LaborChildSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function LaborChildSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChildSetItem
        Return Me.Details.Methods.LaborChildSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' The last slot is named ParamLeistung here but ParamLeistung_D in QryLabor01Search. Only
    ''' position reaches the invocation, since the array carries values without names.
    ''' </summary>
    Public Function QryLaborSearch(ByVal ParamErfassungscode As String, ByVal ParamLaborcode As String, ByVal ParamLeistung As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Labor)
        Return Me.Details.Methods.QryLaborSearch.CreateInvocation(New Object() { ParamErfassungscode, ParamLaborcode, ParamLeistung }).Execute()
    End Function


    ''' <summary>
    ''' Labor01 is a separate entity type from Labor, with its own keyed pair and search, and
    ''' results of one family cannot be returned from the other's methods.
    ''' </summary>
    Public Function Labor01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Labor01
        Return Me.Details.Methods.Labor01Set_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function Labor01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Labor01
        Return Me.Details.Methods.Labor01Set_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    ''' <summary>
    ''' Child lookups for Labor01 return LaborChild01, without the Item suffix used by
    ''' LaborChildSetItem.
    ''' </summary>
    Public Function LaborChild01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChild01
        Return Me.Details.Methods.LaborChild01Set_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function LaborChild01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChild01
        Return Me.Details.Methods.LaborChild01Set_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' Same three-string shape as QryLaborSearch, for example {"A1", Nothing, Nothing}, but the
    ''' descriptor invoked is QryLabor01Search and the results are Labor01.
    ''' </summary>
    Public Function QryLabor01Search(ByVal ParamErfassungscode As String, ByVal ParamLaborcode As String, ByVal ParamLeistung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Labor01)
        Return Me.Details.Methods.QryLabor01Search.CreateInvocation(New Object() { ParamErfassungscode, ParamLaborcode, ParamLeistung_D }).Execute()
    End Function


    Public Function Tarif01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Tarif01
        Return Me.Details.Methods.Tarif01Set_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function Tarif01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Tarif01
        Return Me.Details.Methods.Tarif01Set_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function


    Public Function TarifChild01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChild01
        Return Me.Details.Methods.TarifChild01Set_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function TarifChild01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChild01
        Return Me.Details.Methods.TarifChild01Set_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

    ''' <summary>
    ''' Argument order matches QryTarifSearch (Erfassungscode, Tarifcode, Leistung_D), so the same
    ''' three values can be fed to either search. Only the descriptor and the element type, Tarif01,
    ''' differ.
    ''' </summary>
    Public Function QryTarif01Search(ByVal ParamErfassungscode As String, ByVal ParamTarifcode As String, ByVal ParamLeistung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Tarif01)
        Return Me.Details.Methods.QryTarif01Search.CreateInvocation(New Object() { ParamErfassungscode, ParamTarifcode, ParamLeistung_D }).Execute()
    End Function


    ''' <summary>
    ''' ModusTarif has only this keyed pair here. As in every method of this class, Execute runs on
    ''' the invocation created in the same statement, so nothing is prepared ahead of the call.
    ''' </summary>
    Public Function ModusTarifSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As ModusTarif
        Return Me.Details.Methods.ModusTarifSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function

    Public Function ModusTarifSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As ModusTarif
        Return Me.Details.Methods.ModusTarifSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function

End Class

#End Region
