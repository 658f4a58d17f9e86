' Supplies Shared forwarding stubs that each pass one query data field of a given DetailsClass
' instance to a caller-supplied DetailsCallback. Every stub receives a callback c, a details
' instance d and an object sf, and only calls c.Invoke(d, d._Field, sf). The data comes from d,
' and whatever is done with it is done by c. Stubs named _Single and _SingleOrDefault are typed on
' CreateScalarQueryMethod data, and the Qry stubs on CreateQueryMethod data. The entity type
' argument in each signature matches the field it forwards. The stubs share no state and need no
' particular call order.
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        Partial Friend Class MethodSetProperties

            ''' <summary>
            ''' The constructor does nothing. Every other member of this class is Shared and gets
            ''' all its inputs through parameters, so no instance is needed to use the stubs.
            ''' DebuggerNonUserCode marks only this constructor as non-user code for the debugger;
            ''' the stubs below carry no such attribute.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode()>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' This is the scalar stub for Patient. The callback type is DetailsCallback(Of
            ''' DetailsClass, CreateScalarQueryMethod(Of ApplicationData, DetailsClass,
            ''' Patient).Data), so only a callback for scalar Patient query data can be passed. A
            ''' callback typed for another entity, or for CreateQueryMethod data, is rejected at
            ''' compile time.
            ''' </summary>
            Private Shared Sub _PatientSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Patient).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The field is read from the instance passed in, not from any Shared storage, so
                ' this one Shared method serves every DetailsClass instance. The sf argument is
                ' handed on unchanged and is never inspected here.
                c.Invoke(d, d._PatientSet_Single, sf)
            End Sub

            ''' <summary>
            ''' This stub has the same signature as the _Single stub above and differs only in which
            ''' field of d it forwards. A single callback typed for scalar Patient data can
            ''' therefore be passed to either stub.
            ''' </summary>
            Private Shared Sub _PatientSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Patient).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' If d is Nothing, reading d._PatientSet_SingleOrDefault throws a
                ' NullReferenceException before the callback runs. If only c is Nothing, the
                ' Invoke call itself throws.
                c.Invoke(d, d._PatientSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' The ZipCode pair follows the same pattern. The ApplicationData and DetailsClass type
            ''' arguments are the same in every stub, so only the entity argument and the field name
            ''' change from one stub to the next.
            ''' </summary>
            Private Shared Sub _ZipCodeSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.ZipCode).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' This is a Sub, so nothing comes back to the caller; the whole effect is whatever
                ' c does with d._ZipCodeSet_Single, d and sf.
                c.Invoke(d, d._ZipCodeSet_Single, sf)
            End Sub

            ''' <summary>
            ''' ZipCode gets only this scalar pair. No CreateQueryMethod stub in this class is typed
            ''' on ZipCode.
            ''' </summary>
            Private Shared Sub _ZipCodeSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.ZipCode).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ZipCodeSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the Country scalar pair. As with Patient, the _Single and _SingleOrDefault
            ''' stubs share one callback type, so a single Country scalar callback can be passed to
            ''' both.
            ''' </summary>
            Private Shared Sub _CountrySet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Country).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._CountrySet_Single, sf)
            End Sub

            ''' <summary>
            ''' Like ZipCode, Country has no Qry stub here; both of its stubs forward scalar query
            ''' data only.
            ''' </summary>
            Private Shared Sub _CountrySet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Country).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._CountrySet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the Language scalar pair. The callback's Data type names Language, so
            ''' d._LanguageSet_Single must hold that same CreateScalarQueryMethod data type for the
            ''' Invoke call to compile.
            ''' </summary>
            Private Shared Sub _LanguageSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Language).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LanguageSet_Single, sf)
            End Sub

            ''' <summary>
            ''' This is the last of the Language stubs. Language, ZipCode and Country each have
            ''' exactly two stubs in this class.
            ''' </summary>
            Private Shared Sub _LanguageSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Language).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LanguageSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the first non-scalar stub. Its second type argument is
            ''' CreateQueryMethod(...Patient).Data rather than CreateScalarQueryMethod. A callback
            ''' built for the Patient scalar stubs above therefore cannot be passed here, even
            ''' though the entity is the same.
            ''' </summary>
            Private Shared Sub _QryPatientSuchen_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Patient).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' This forwards d._QryPatientSuchen, which the callback type treats as
                ' CreateQueryMethod data for Patient, to c together with the same d and sf.
                c.Invoke(d, d._QryPatientSuchen, sf)
            End Sub

            ''' <summary>
            ''' This is the Numbers scalar pair. Like Patient, Numbers also has a CreateQueryMethod
            ''' stub, _QryNumbersSuchen_Stub, declared after both scalar stubs.
            ''' </summary>
            Private Shared Sub _NumbersSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Numbers).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._NumbersSet_Single, sf)
            End Sub

            Private Shared Sub _NumbersSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Numbers).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The sf value reaches c exactly as the caller supplied it. This stub adds nothing
                ' to it and does not check it for Nothing.
                c.Invoke(d, d._NumbersSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the query stub for Numbers. It is typed on CreateQueryMethod(Of
            ''' ApplicationData, DetailsClass, Numbers).Data, so it cannot take the scalar Numbers
            ''' callbacks used by the two stubs above.
            ''' </summary>
            Private Shared Sub _QryNumbersSuchen_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Numbers).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryNumbersSuchen, sf)
            End Sub

            ''' <summary>
            ''' The FreifelderGruppe scalar pair comes first, then the FreifelderFelder pair. The
            ''' two Qry stubs for these entities follow after both pairs.
            ''' </summary>
            Private Shared Sub _FreifelderGruppeSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.FreifelderGruppe).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._FreifelderGruppeSet_Single, sf)
            End Sub

            Private Shared Sub _FreifelderGruppeSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.FreifelderGruppe).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._FreifelderGruppeSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' The FreifelderFelder pair uses the entity type FreifelderFelder in its
            ''' CreateScalarQueryMethod argument, matching the type named in
            ''' _QrySearchFreiFeldFelder_Stub below.
            ''' </summary>
            Private Shared Sub _FreifelderFelderSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._FreifelderFelderSet_Single, sf)
            End Sub

            Private Shared Sub _FreifelderFelderSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._FreifelderFelderSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' The query stub for FreifelderGruppe takes a CreateQueryMethod callback for
            ''' FreifelderGruppe. VB identifiers are case-insensitive, so the mixed case of FreiFeld
            ''' in the member name has no effect on binding.
            ''' </summary>
            Private Shared Sub _QrySearchFreiFeldGruppe_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.FreifelderGruppe).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QrySearchFreiFeldGruppe, sf)
            End Sub

            ''' <summary>
            ''' The query stub for FreifelderFelder forwards d._QrySearchFreiFeldFelder. Its Data
            ''' type must be CreateQueryMethod data over FreifelderFelder for the call to
            ''' type-check.
            ''' </summary>
            Private Shared Sub _QrySearchFreiFeldFelder_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.FreifelderFelder).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QrySearchFreiFeldFelder, sf)
            End Sub

            ''' <summary>
            ''' The Garant entity gets the usual layout: a _Single stub, a _SingleOrDefault stub,
            ''' then one Qry stub, all three reading different fields of d.
            ''' </summary>
            Private Shared Sub _GarantSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Garant).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._GarantSet_Single, sf)
            End Sub

            Private Shared Sub _GarantSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Garant).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._GarantSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the query stub for Garant. Like the other query stubs, it passes d as the
            ''' first argument as well as the field read from d, so c receives both the owner and
            ''' its data.
            ''' </summary>
            Private Shared Sub _QrySearchGarant_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Garant).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QrySearchGarant, sf)
            End Sub

            ''' <summary>
            ''' This is the Mitarbeiter scalar pair, typed on
            ''' CreateScalarQueryMethod(...Mitarbeiter).Data.
            ''' </summary>
            Private Shared Sub _MitarbeiterSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MitarbeiterSet_Single, sf)
            End Sub

            Private Shared Sub _MitarbeiterSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MitarbeiterSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the query stub for Mitarbeiter. A maintainer renaming the entity must change
            ''' the type argument here and in both scalar stubs above, or the Invoke calls will no
            ''' longer type-check against their fields.
            ''' </summary>
            Private Shared Sub _QryMitarbeiterSearch_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryMitarbeiterSearch, sf)
            End Sub

            ''' <summary>
            ''' The MWST and MWSTDetail scalar pairs come first. Their two Qry stubs follow, with
            ''' MWSTDetail's before MWST's. Because the stubs share nothing, their order in the
            ''' class has no effect.
            ''' </summary>
            Private Shared Sub _MWSTSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.MWST).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MWSTSet_Single, sf)
            End Sub

            Private Shared Sub _MWSTSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.MWST).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MWSTSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the MWSTDetail scalar pair, typed on MWSTDetail rather than MWST, so an MWST
            ''' callback is not accepted here.
            ''' </summary>
            Private Shared Sub _MWSTDetailSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.MWSTDetail).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MWSTDetailSet_Single, sf)
            End Sub

            Private Shared Sub _MWSTDetailSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.MWSTDetail).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MWSTDetailSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the query stub typed on MWSTDetail. It forwards d._QryMwstDetail, whose name
            ''' differs in case from the entity; as VB is case-insensitive, this does not affect
            ''' binding.
            ''' </summary>
            Private Shared Sub _QryMwstDetail_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.MWSTDetail).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryMwstDetail, sf)
            End Sub

            ''' <summary>
            ''' This is the query stub typed on MWST. It pairs with the _MWSTSet stubs by entity
            ''' type, not by position in the file.
            ''' </summary>
            Private Shared Sub _QryMwst_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.MWST).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryMwst, sf)
            End Sub

            ''' <summary>
            ''' This is the Medikamente scalar pair. Its query stub _QryMedikamenteSearch_Stub
            ''' follows directly, using CreateQueryMethod data over the same entity.
            ''' </summary>
            Private Shared Sub _MedikamenteSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Medikamente).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MedikamenteSet_Single, sf)
            End Sub

            Private Shared Sub _MedikamenteSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Medikamente).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._MedikamenteSet_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _QryMedikamenteSearch_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Medikamente).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryMedikamenteSearch, sf)
            End Sub

            ''' <summary>
            ''' This is the Zahlungskonditionen scalar pair. No CreateQueryMethod stub in this class
            ''' is typed on Zahlungskonditionen, so it has only these two.
            ''' </summary>
            Private Shared Sub _ZahlungskonditionenSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Zahlungskonditionen).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ZahlungskonditionenSet_Single, sf)
            End Sub

            Private Shared Sub _ZahlungskonditionenSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Zahlungskonditionen).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ZahlungskonditionenSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' Here the field name and the entity type differ. The field is _TarifSet_Single, but
            ''' the entity argument is TarifSetItem. If that entity class changes, the type argument
            ''' here must change, even though the field name stays the same.
            ''' </summary>
            Private Shared Sub _TarifSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifSet_Single, sf)
            End Sub

            ''' <summary>
            ''' This has the same TarifSetItem typing as the stub above. Both Tarif scalar stubs
            ''' take a callback for CreateScalarQueryMethod data over TarifSetItem.
            ''' </summary>
            Private Shared Sub _TarifSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the Subtotal scalar pair. Like Zahlungskonditionen, Subtotal has no Qry stub
            ''' here.
            ''' </summary>
            Private Shared Sub _SubtotalSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Subtotal).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._SubtotalSet_Single, sf)
            End Sub

            Private Shared Sub _SubtotalSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Subtotal).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._SubtotalSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' The TarifChildSet fields use the entity TarifChildSetItem, following the Item-suffix
            ''' pattern of TarifSetItem above.
            ''' </summary>
            Private Shared Sub _TarifChildSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifChildSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifChildSet_Single, sf)
            End Sub

            Private Shared Sub _TarifChildSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifChildSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifChildSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This query stub is typed on TarifSetItem, the same entity as the _TarifSet stubs. It
            ''' is declared after the TarifChildSet pair and the unrelated Subtotal pair.
            ''' </summary>
            Private Shared Sub _QryTarifSearch_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryTarifSearch, sf)
            End Sub

            ''' <summary>
            ''' This is the Labor scalar pair, typed on Labor itself with no Item suffix. That
            ''' differs from the LaborChildSet pair below, which uses LaborChildSetItem.
            ''' </summary>
            Private Shared Sub _LaborSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Labor).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborSet_Single, sf)
            End Sub

            Private Shared Sub _LaborSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Labor).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' As an example of the naming split, _LaborChildSet_Single is bound to
            ''' LaborChildSetItem, while _LaborSet_Single above is bound to Labor. Each field has to
            ''' match the type named in its own stub.
            ''' </summary>
            Private Shared Sub _LaborChildSet_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.LaborChildSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborChildSet_Single, sf)
            End Sub

            Private Shared Sub _LaborChildSet_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.LaborChildSetItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborChildSet_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This query stub is typed on Labor and forwards d._QryLaborSearch to c.
            ''' </summary>
            Private Shared Sub _QryLaborSearch_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Labor).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryLaborSearch, sf)
            End Sub

            ''' <summary>
            ''' The Labor01 stubs use the entity Labor01 directly, without the Item suffix that
            ''' TarifSetItem and LaborChildSetItem carry.
            ''' </summary>
            Private Shared Sub _Labor01Set_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Labor01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Labor01Set_Single, sf)
            End Sub

            Private Shared Sub _Labor01Set_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Labor01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Labor01Set_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the LaborChild01 scalar pair. Unlike LaborChildSet, its entity type is
            ''' LaborChild01, with no Item suffix.
            ''' </summary>
            Private Shared Sub _LaborChild01Set_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.LaborChild01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborChild01Set_Single, sf)
            End Sub

            Private Shared Sub _LaborChild01Set_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.LaborChild01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LaborChild01Set_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This query stub is typed on Labor01, not on LaborChild01, so it pairs with the
            ''' _Labor01Set stubs above.
            ''' </summary>
            Private Shared Sub _QryLabor01Search_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Labor01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryLabor01Search, sf)
            End Sub

            ''' <summary>
            ''' The Tarif01 scalar pair, typed on Tarif01, follows the same layout as the Labor01
            ''' group: entity pair, child pair, then one Qry stub.
            ''' </summary>
            Private Shared Sub _Tarif01Set_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Tarif01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Tarif01Set_Single, sf)
            End Sub

            Private Shared Sub _Tarif01Set_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Tarif01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Tarif01Set_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the TarifChild01 scalar pair, typed on TarifChild01. No query stub in this
            ''' class targets that child entity.
            ''' </summary>
            Private Shared Sub _TarifChild01Set_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifChild01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifChild01Set_Single, sf)
            End Sub

            Private Shared Sub _TarifChild01Set_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.TarifChild01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifChild01Set_SingleOrDefault, sf)
            End Sub

            ''' <summary>
            ''' This is the last stub, the query stub for Tarif01. Like every stub above it, it only
            ''' forwards d._QryTarif01Search, d and sf to the callback it is given.
            ''' </summary>
            Private Shared Sub _QryTarif01Search_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Global.LightSwitchApplication.Tarif01).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryTarif01Search, sf)
            End Sub

        End Class

    End Class

End Class
