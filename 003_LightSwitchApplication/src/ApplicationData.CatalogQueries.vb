Imports System
Imports Microsoft.LightSwitch

#Region "Data Source: Details"

' ApplicationData
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    ''' <summary>
    ''' All lookups in this partial class share one pattern: wrap the arguments in an object array,
    ''' create an invocation from the method stored in Details.Methods, cast it, and execute it. A
    ''' method added by hand must follow the same casts, because Details.Methods exposes the members
    ''' untyped for this purpose.
    ''' </summary>
    Public Function QrySearchFreiFeldFelder(ByVal ParamFenstername As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of FreifelderFelder)
        ' The outer CType gives the query method its typed CreateInvocation, and the inner one
        ' types the result of Execute as a queryable of FreifelderFelder. If the type argument
        ' here does not match the element type the query declares, the cast fails at run time with
        ' InvalidCastException, not at compile time.
        Return CType(CType(Details.Methods.QrySearchFreiFeldFelder, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder)).CreateInvocation(New Object() { ParamFenstername }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of FreifelderFelder))).Execute()
    End Function


    ''' <summary>
    ''' Id is Nullable(Of Integer) and is handed to the framework unchanged. Passing Nothing does
    ''' not select a default row.
    ''' </summary>
    Public Function GarantSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Garant
        Return CType(Details.Methods.GarantSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Garant)).Execute()
    End Function

    ''' <summary>
    ''' Unlike GarantSet_Single, this returns Nothing when no Garant has the given Id, so callers
    ''' must test the result before using it. GarantSet_Single raises an error instead, so use it
    ''' only where a missing row means the data is broken.
    ''' </summary>
    Public Function GarantSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Garant
        Return CType(Details.Methods.GarantSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Garant)).Execute()
    End Function

    Public Function QrySearchGarant(ByVal ParamGarant_Nr As Global.System.Nullable(Of Integer), ByVal ParamNachname As String, ByVal ParamAdresse As String, ByVal ParamAdresse1 As String, ByVal ParamPlz As String, ByVal ParamOrt As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Garant)
        ' The six values go into the object array in exactly the order the query declares its
        ' parameters, because the invocation matches them by position, not by name. Swapping
        ' ParamAdresse and ParamAdresse1, or ParamPlz and ParamOrt, still compiles, since all are
        ' strings, but silently filters on the wrong field.
        Return CType(CType(Details.Methods.QrySearchGarant, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant)).CreateInvocation(New Object() { ParamGarant_Nr, ParamNachname, ParamAdresse, ParamAdresse1, ParamPlz, ParamOrt }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of Garant))).Execute()
    End Function


    ''' <summary>
    ''' This raises an error when no Mitarbeiter matches. Use MitarbeiterSet_SingleOrDefault where
    ''' absence is expected.
    ''' </summary>
    Public Function MitarbeiterSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Mitarbeiter
        Return CType(Details.Methods.MitarbeiterSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter)).Execute()
    End Function

    Public Function MitarbeiterSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Mitarbeiter
        Return CType(Details.Methods.MitarbeiterSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter)).Execute()
    End Function

    ''' <summary>
    ''' The staff number comes first, then first name, then last name, which is the reverse of the
    ''' usual name order.
    ''' </summary>
    Public Function QryMitarbeiterSearch(ByVal ParamMitarbeiter_Nr As Global.System.Nullable(Of Integer), ByVal ParamVorname As String, ByVal ParamNachname As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Mitarbeiter)
        Return CType(CType(Details.Methods.QryMitarbeiterSearch, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter)).CreateInvocation(New Object() { ParamMitarbeiter_Nr, ParamVorname, ParamNachname }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of Mitarbeiter))).Execute()
    End Function


    ''' <summary>
    ''' MWST is the rate header. Its validity periods are separate MWSTDetail rows with their own
    ''' lookups below.
    ''' </summary>
    Public Function MWSTSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As MWST
        Return CType(Details.Methods.MWSTSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, MWST)).Execute()
    End Function

    Public Function MWSTSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As MWST
        Return CType(Details.Methods.MWSTSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, MWST)).Execute()
    End Function


    Public Function MWSTDetailSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As MWSTDetail
        Return CType(Details.Methods.MWSTDetailSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail)).Execute()
    End Function

    Public Function MWSTDetailSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As MWSTDetail
        Return CType(Details.Methods.MWSTDetailSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail)).Execute()
    End Function

    ''' <summary>
    ''' ParamId and ParamGültig_Ab are passed together in this order. The date is nullable, so a
    ''' caller without a validity date still passes Nothing in the second slot rather than leaving
    ''' it out.
    ''' </summary>
    Public Function QryMwstDetail(ByVal ParamId As Global.System.Nullable(Of Integer), ByVal ParamGültig_Ab As Global.System.Nullable(Of Date)) As Microsoft.LightSwitch.IDataServiceQueryable(Of MWSTDetail)
        Return CType(CType(Details.Methods.QryMwstDetail, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail)).CreateInvocation(New Object() { ParamId, ParamGültig_Ab }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of MWSTDetail))).Execute()
    End Function


    ''' <summary>
    ''' There is a single filter on Bezeichnung. The result is a queryable of MWST, so callers can
    ''' narrow it further before reading it.
    ''' </summary>
    Public Function QryMwst(ByVal ParamBezeichnung As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of MWST)
        Return CType(CType(Details.Methods.QryMwst, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST)).CreateInvocation(New Object() { ParamBezeichnung }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of MWST))).Execute()
    End Function


    Public Function MedikamenteSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Medikamente
        Return CType(Details.Methods.MedikamenteSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Medikamente)).Execute()
    End Function

    Public Function MedikamenteSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Medikamente
        Return CType(Details.Methods.MedikamenteSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Medikamente)).Execute()
    End Function

    ''' <summary>
    ''' Unlike the other searches, the numeric Medi_Nr comes last, after the two strings.
    ''' </summary>
    Public Function QryMedikamenteSearch(ByVal ParamErfassungscode As String, ByVal ParamBezeichnung As String, ByVal ParamMedi_Nr As Global.System.Nullable(Of Integer)) As Microsoft.LightSwitch.IDataServiceQueryable(Of Medikamente)
        Return CType(CType(Details.Methods.QryMedikamenteSearch, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente)).CreateInvocation(New Object() { ParamErfassungscode, ParamBezeichnung, ParamMedi_Nr }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of Medikamente))).Execute()
    End Function


    ''' <summary>
    ''' There is no search query for payment terms, only lookup by Id.
    ''' </summary>
    Public Function ZahlungskonditionenSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Zahlungskonditionen
        Return CType(Details.Methods.ZahlungskonditionenSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen)).Execute()
    End Function

    Public Function ZahlungskonditionenSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Zahlungskonditionen
        Return CType(Details.Methods.ZahlungskonditionenSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen)).Execute()
    End Function


    ''' <summary>
    ''' The entity set is named TarifSet, but its element type is TarifSetItem, not TarifSet. New
    ''' lookups on this set must use TarifSetItem in both the return type and the MethodInvocation
    ''' type argument, or the cast fails.
    ''' </summary>
    Public Function TarifSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As TarifSetItem
        Return CType(Details.Methods.TarifSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem)).Execute()
    End Function

    Public Function TarifSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As TarifSetItem
        Return CType(Details.Methods.TarifSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem)).Execute()
    End Function


    ''' <summary>
    ''' There is no search query for subtotals, only lookup by Id.
    ''' </summary>
    Public Function SubtotalSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Subtotal
        Return CType(Details.Methods.SubtotalSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Subtotal)).Execute()
    End Function

    Public Function SubtotalSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Subtotal
        Return CType(Details.Methods.SubtotalSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Subtotal)).Execute()
    End Function


    ''' <summary>
    ''' Same naming split as TarifSet: the set TarifChildSet holds TarifChildSetItem.
    ''' </summary>
    Public Function TarifChildSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChildSetItem
        Return CType(Details.Methods.TarifChildSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem)).Execute()
    End Function

    Public Function TarifChildSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChildSetItem
        Return CType(Details.Methods.TarifChildSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem)).Execute()
    End Function

    ''' <summary>
    ''' Argument order is Erfassungscode, Tarifcode, then Leistung_D. Because all three are strings,
    ''' a misordered call compiles and returns wrong matches.
    ''' </summary>
    Public Function QryTarifSearch(ByVal ParamErfassungscode As String, ByVal ParamTarifcode As String, ByVal ParamLeistung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of TarifSetItem)
        Return CType(CType(Details.Methods.QryTarifSearch, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem)).CreateInvocation(New Object() { ParamErfassungscode, ParamTarifcode, ParamLeistung_D }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of TarifSetItem))).Execute()
    End Function


    Public Function LaborSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Labor
        Return CType(Details.Methods.LaborSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Labor)).Execute()
    End Function

    Public Function LaborSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Labor
        Return CType(Details.Methods.LaborSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Labor)).Execute()
    End Function


    ''' <summary>
    ''' The set LaborChildSet holds LaborChildSetItem. Keep the type argument in step with the
    ''' return type.
    ''' </summary>
    Public Function LaborChildSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChildSetItem
        Return CType(Details.Methods.LaborChildSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem)).Execute()
    End Function

    Public Function LaborChildSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChildSetItem
        Return CType(Details.Methods.LaborChildSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem)).Execute()
    End Function

    Public Function QryLaborSearch(ByVal ParamErfassungscode As String, ByVal ParamLaborcode As String, ByVal ParamLeistung As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Labor)
        Return CType(CType(Details.Methods.QryLaborSearch, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor)).CreateInvocation(New Object() { ParamErfassungscode, ParamLaborcode, ParamLeistung }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of Labor))).Execute()
    End Function


    Public Function Labor01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Labor01
        Return CType(Details.Methods.Labor01Set_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Labor01)).Execute()
    End Function

    Public Function Labor01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Labor01
        Return CType(Details.Methods.Labor01Set_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Labor01)).Execute()
    End Function


    Public Function LaborChild01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChild01
        Return CType(Details.Methods.LaborChild01Set_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01)).Execute()
    End Function

    Public Function LaborChild01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As LaborChild01
        Return CType(Details.Methods.LaborChild01Set_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01)).Execute()
    End Function

    ''' <summary>
    ''' This searches Labor01, not Labor. The third argument here is ParamLeistung_D, while
    ''' QryLaborSearch takes ParamLeistung, so code switching between the two catalogues must also
    ''' switch which text it supplies.
    ''' </summary>
    Public Function QryLabor01Search(ByVal ParamErfassungscode As String, ByVal ParamLaborcode As String, ByVal ParamLeistung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Labor01)
        Return CType(CType(Details.Methods.QryLabor01Search, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01)).CreateInvocation(New Object() { ParamErfassungscode, ParamLaborcode, ParamLeistung_D }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of Labor01))).Execute()
    End Function


    Public Function Tarif01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Tarif01
        Return CType(Details.Methods.Tarif01Set_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Tarif01)).Execute()
    End Function

    Public Function Tarif01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Tarif01
        Return CType(Details.Methods.Tarif01Set_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Tarif01)).Execute()
    End Function


    Public Function TarifChild01Set_Single(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChild01
        Return CType(Details.Methods.TarifChild01Set_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01)).Execute()
    End Function

    Public Function TarifChild01Set_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As TarifChild01
        Return CType(Details.Methods.TarifChild01Set_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01)).Execute()
    End Function

    ''' <summary>
    ''' This searches Tarif01, a separate entity type from TarifSetItem. Results of QryTarifSearch
    ''' and QryTarif01Search cannot be mixed or cast to each other, even though both take the same
    ''' three search strings.
    ''' </summary>
    Public Function QryTarif01Search(ByVal ParamErfassungscode As String, ByVal ParamTarifcode As String, ByVal ParamLeistung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of Tarif01)
        Return CType(CType(Details.Methods.QryTarif01Search, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01)).CreateInvocation(New Object() { ParamErfassungscode, ParamTarifcode, ParamLeistung_D }), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Microsoft.LightSwitch.IDataServiceQueryable(Of Tarif01))).Execute()
    End Function


    ''' <summary>
    ''' Tariff modes are reachable only by Id. Both variants follow the same missing-row rule as the
    ''' other Single and SingleOrDefault pairs.
    ''' </summary>
    Public Function ModusTarifSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As ModusTarif
        Return CType(Details.Methods.ModusTarifSet_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif)).Execute()
    End Function

    Public Function ModusTarifSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As ModusTarif
        Return CType(Details.Methods.ModusTarifSet_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif)).Execute()
    End Function

End Class

#End Region
