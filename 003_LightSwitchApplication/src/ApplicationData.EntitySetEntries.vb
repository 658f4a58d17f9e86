' Describes each entity set of the ApplicationData data service to the LightSwitch details
' framework. ApplicationData derives from DataService, typed by itself and its nested
' DetailsClass, which derives from DataServiceDetails with its own PropertySet and MethodSet
' types. Inside DetailsClass, PropertySetProperties holds one shared read-only Entry per entity
' set, built from the set's name and a DetailsStub delegate that points at a private shared stub
' method. When the framework needs one DetailsClass instance's data for a set, it calls that set's
' stub with a callback, the instance and a state object. The stub hands the callback that
' instance's own field for the set, so the entries are shared while the data stays per instance.
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        <System.Diagnostics.DebuggerNonUserCode()> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
        Partial Friend Class PropertySetProperties

            ''' <summary>
            ''' Entry for PatientSet, with Patient as the entity type. The DetailsStub wraps
            ''' _PatientSet_Stub, so code holding only this shared entry can still reach the Patient
            ''' set data of whichever DetailsClass instance it is given. Because the field is Shared
            ''' ReadOnly, it is built once for the type and then used by every instance.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly PatientSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Patient).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Patient).Entry("PatientSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Patient).Data)(AddressOf _PatientSet_Stub))

            ''' <summary>
            ''' ZipCodeSet follows the same shape with ZipCode as the entity type. The parameters of
            ''' _ZipCodeSet_Stub match the DetailsStub delegate created here, since the stub takes a
            ''' DetailsCallback over the same ZipCode Data type. That match is what lets AddressOf
            ''' bind the stub, so a change to the entity type must be made in the Entry, the
            ''' delegate and the stub together.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ZipCodeSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ZipCode).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ZipCode).Entry("ZipCodeSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ZipCode).Data)(AddressOf _ZipCodeSet_Stub))

            ''' <summary>
            ''' The string passed to Entry spells the field name exactly, here "CountrySet". Every
            ''' entry in this class keeps that pairing, so rename the string and the field together.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CountrySet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Country).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Country).Entry("CountrySet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Country).Data)(AddressOf _CountrySet_Stub))

            ''' <summary>
            ''' DebuggerBrowsable Never hides this field from the debugger's variable windows, as it
            ''' does for every entry here. Inspecting PropertySetProperties while debugging
            ''' therefore shows none of these descriptors.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LanguageSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Language).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Language).Entry("LanguageSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Language).Data)(AddressOf _LanguageSet_Stub))

            ''' <summary>
            ''' Entry for NumbersSet over the Numbers entity type. Its initializer reads no other
            ''' field of this class, so its place in the declaration order has no effect on the
            ''' value it gets.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly NumbersSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Numbers).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Numbers).Entry("NumbersSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Numbers).Data)(AddressOf _NumbersSet_Stub))

            ''' <summary>
            ''' Entry for FreifelderGruppeSet. The framework reaches this set through
            ''' _FreifelderGruppeSet_Stub, so the name given here and the stub's field access must
            ''' refer to the same set.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FreifelderGruppeSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderGruppe).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderGruppe).Entry("FreifelderGruppeSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderGruppe).Data)(AddressOf _FreifelderGruppeSet_Stub))

            ''' <summary>
            ''' Entry for FreifelderFelderSet over the FreifelderFelder entity type. It is built the
            ''' same way as its neighbours, from a name string and a DetailsStub around its own
            ''' private stub.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FreifelderFelderSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderFelder).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderFelder).Entry("FreifelderFelderSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderFelder).Data)(AddressOf _FreifelderFelderSet_Stub))

            ''' <summary>
            ''' Entry for GarantSet. Its DetailsStub targets _GarantSet_Stub, which reads the
            ''' GarantSet field of the instance it is handed.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly GarantSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Garant).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Garant).Entry("GarantSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Garant).Data)(AddressOf _GarantSet_Stub))

            ''' <summary>
            ''' Entry for MitarbeiterSet over the Mitarbeiter entity type. Its stub is the last one
            ''' listed in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MitarbeiterSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Mitarbeiter).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Mitarbeiter).Entry("MitarbeiterSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Mitarbeiter).Data)(AddressOf _MitarbeiterSet_Stub))

            ''' <summary>
            ''' Entry for MWSTSet, with MWST as the entity type. The same type argument appears
            ''' three times on this line and must stay identical in all three places.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWSTSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, MWST).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, MWST).Entry("MWSTSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, MWST).Data)(AddressOf _MWSTSet_Stub))

            ''' <summary>
            ''' Entry for MWSTDetailSet over MWSTDetail. It is a separate entry with its own stub,
            ''' independent of the MWSTSet entry above.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWSTDetailSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, MWSTDetail).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, MWSTDetail).Entry("MWSTDetailSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, MWSTDetail).Data)(AddressOf _MWSTDetailSet_Stub))

            ''' <summary>
            ''' Entry for MedikamenteSet. The entity type Medikamente is the set name without its
            ''' "Set" suffix, which is true of most entries but not all.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MedikamenteSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Medikamente).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Medikamente).Entry("MedikamenteSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Medikamente).Data)(AddressOf _MedikamenteSet_Stub))

            ''' <summary>
            ''' Entry for ZahlungskonditionenSet over the Zahlungskonditionen entity type, keyed by
            ''' the string "ZahlungskonditionenSet".
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ZahlungskonditionenSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Zahlungskonditionen).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Zahlungskonditionen).Entry("ZahlungskonditionenSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Zahlungskonditionen).Data)(AddressOf _ZahlungskonditionenSet_Stub))

            ''' <summary>
            ''' The set name is not the entity type plus "Set" here: the set is TarifSet, but the
            ''' entity type is TarifSetItem. Keep TarifSetItem in every type argument on this line,
            ''' and keep "TarifSet" as the string.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifSetItem).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifSetItem).Entry("TarifSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifSetItem).Data)(AddressOf _TarifSet_Stub))

            ''' <summary>
            ''' Entry for SubtotalSet over the Subtotal entity type. It is wired through
            ''' _SubtotalSet_Stub like the others.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly SubtotalSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Subtotal).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Subtotal).Entry("SubtotalSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Subtotal).Data)(AddressOf _SubtotalSet_Stub))

            ''' <summary>
            ''' Another case where the set name and entity type differ: the set TarifChildSet holds
            ''' TarifChildSetItem entities. The string stays "TarifChildSet", matching the field
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifChildSetItem).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifChildSetItem).Entry("TarifChildSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifChildSetItem).Data)(AddressOf _TarifChildSet_Stub))

            ''' <summary>
            ''' Entry for LaborSet over the Labor entity type. Unlike the Labor01 entries below, it
            ''' has no numeric suffix.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LaborSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Labor).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Labor).Entry("LaborSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Labor).Data)(AddressOf _LaborSet_Stub))

            ''' <summary>
            ''' Entry for LaborChildSet, whose entity type is LaborChildSetItem rather than
            ''' LaborChild. This is the same naming pattern as TarifChildSet above.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LaborChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, LaborChildSetItem).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, LaborChildSetItem).Entry("LaborChildSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, LaborChildSetItem).Data)(AddressOf _LaborChildSet_Stub))

            ''' <summary>
            ''' Entry for Labor01Set over the Labor01 entity type. It is a separate descriptor from
            ''' LaborSet, with its own stub.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Labor01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Labor01).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Labor01).Entry("Labor01Set", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Labor01).Data)(AddressOf _Labor01Set_Stub))

            ''' <summary>
            ''' Entry for LaborChild01Set. Its entity type is LaborChild01, not an Item-suffixed
            ''' type as with LaborChildSet.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LaborChild01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, LaborChild01).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, LaborChild01).Entry("LaborChild01Set", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, LaborChild01).Data)(AddressOf _LaborChild01Set_Stub))

            ''' <summary>
            ''' Entry for Tarif01Set over Tarif01. Its string "Tarif01Set" matches the field name
            ''' exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tarif01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Tarif01).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Tarif01).Entry("Tarif01Set", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Tarif01).Data)(AddressOf _Tarif01Set_Stub))

            ''' <summary>
            ''' Entry for TarifChild01Set over the TarifChild01 entity type, wired through
            ''' _TarifChild01Set_Stub.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifChild01Set As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifChild01).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifChild01).Entry("TarifChild01Set", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifChild01).Data)(AddressOf _TarifChild01Set_Stub))

            ''' <summary>
            ''' Entry for ModusTarifSet over the ModusTarif entity type.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusTarifSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusTarif).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusTarif).Entry("ModusTarifSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusTarif).Data)(AddressOf _ModusTarifSet_Stub))

            ''' <summary>
            ''' Entry for ModusTarifChildSet, over the ModusTarifChild entity type.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusTarifChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusTarifChild).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusTarifChild).Entry("ModusTarifChildSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusTarifChild).Data)(AddressOf _ModusTarifChildSet_Stub))

            ''' <summary>
            ''' Entry for ModusLaborSet over ModusLabor. Its initializer reads no other shared
            ''' field, so nothing depends on this entry being built before or after another.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusLaborSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusLabor).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusLabor).Entry("ModusLaborSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusLabor).Data)(AddressOf _ModusLaborSet_Stub))

            ''' <summary>
            ''' Entry for ModusLaborChildSet over the ModusLaborChild entity type.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModusLaborChildSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusLaborChild).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusLaborChild).Entry("ModusLaborChildSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ModusLaborChild).Data)(AddressOf _ModusLaborChildSet_Stub))

            ''' <summary>
            ''' Entry for ReOffKopfSet over the ReOffKopf entity type.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffKopfSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ReOffKopf).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ReOffKopf).Entry("ReOffKopfSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ReOffKopf).Data)(AddressOf _ReOffKopfSet_Stub))

            ''' <summary>
            ''' Entry for ReOffPosSet over ReOffPos. Like every entry, it is hidden from the
            ''' debugger and cannot be reassigned after type initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffPosSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ReOffPos).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ReOffPos).Entry("ReOffPosSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ReOffPos).Data)(AddressOf _ReOffPosSet_Stub))

            ''' <summary>
            ''' Entry for ParameterSet over the Parameter entity type. Despite its name, this is an
            ''' ordinary entity set descriptor built the same way as the rest.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ParameterSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Parameter).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Parameter).Entry("ParameterSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Parameter).Data)(AddressOf _ParameterSet_Stub))

            ''' <summary>
            ''' Entry for TarifBlockSet over the TarifBlock entity type.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifBlockSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifBlock).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifBlock).Entry("TarifBlockSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifBlock).Data)(AddressOf _TarifBlockSet_Stub))

            ''' <summary>
            ''' Entry for TarifBlockDetailSet over TarifBlockDetail. It is independent of the
            ''' TarifBlockSet entry above.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly TarifBlockDetailSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifBlockDetail).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifBlockDetail).Entry("TarifBlockDetailSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, TarifBlockDetail).Data)(AddressOf _TarifBlockDetailSet_Stub))

            ''' <summary>
            ''' Entry for Table1ItemSet over Table1Item, the thirty-second and last entry declared
            ''' in this class. Here the set name is the entity type plus "Set", unlike TarifSet.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Table1ItemSet As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Table1Item).Entry = _
                New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Table1Item).Entry("Table1ItemSet", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Table1Item).Data)(AddressOf _Table1ItemSet_Stub))

            ''' <summary>
            ''' Parameterless and empty. Every entry is Shared and set up with the type itself, so
            ''' an instance of this class carries no state of its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode()> _
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Receives the framework's callback c, the details instance d and an opaque state
            ''' object sf. Being Private Shared, it is reached only through the DetailsStub delegate
            ''' held by the PatientSet entry.
            ''' </summary>
            Private Shared Sub _PatientSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Patient).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' For example, _PatientSet_Stub(c, d1, s) becomes c.Invoke(d1, d1._PatientSet, s),
                ' so c sees d1's Patient set data and nothing from any other instance. A Nothing c
                ' or d raises NullReferenceException here.
                c.Invoke(d, d._PatientSet, sf)
            End Sub

            ''' <summary>
            ''' Same contract as the PatientSet stub, specialised to ZipCode data. The state object
            ''' sf is passed on untouched, never read.
            ''' </summary>
            Private Shared Sub _ZipCodeSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, ZipCode).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Selects d's _ZipCodeSet field, so the instance passed in decides whose ZipCode
                ' data the callback receives.
                c.Invoke(d, d._ZipCodeSet, sf)
            End Sub

            ''' <summary>
            ''' Stub for CountrySet. Its callback parameter is typed to Country data, so a callback
            ''' built for another entity type cannot be passed here.
            ''' </summary>
            Private Shared Sub _CountrySet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Country).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Forwards the same d it was given as the callback's first argument, along with
                ' that instance's _CountrySet, keeping the owner and its data paired.
                c.Invoke(d, d._CountrySet, sf)
            End Sub

            ''' <summary>
            ''' Stub for LanguageSet, bound by the DetailsStub in the LanguageSet entry.
            ''' </summary>
            Private Shared Sub _LanguageSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Language).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Hands d._LanguageSet to the callback. Nothing is computed or cached, so each
                ' call reads the field's current value.
                c.Invoke(d, d._LanguageSet, sf)
            End Sub

            ''' <summary>
            ''' Stub for NumbersSet, with the same three-parameter shape as every stub in this
            ''' class.
            ''' </summary>
            Private Shared Sub _NumbersSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Numbers).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Passes the Numbers set data of instance d, together with d and sf, to the
                ' callback.
                c.Invoke(d, d._NumbersSet, sf)
            End Sub

            ''' <summary>
            ''' Stub for FreifelderGruppeSet. It must read the field that belongs to the set named
            ''' in its entry, since the entry's name string is how the set is identified.
            ''' </summary>
            Private Shared Sub _FreifelderGruppeSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderGruppe).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Calls back with d's _FreifelderGruppeSet. If d is Nothing, the field access
                ' throws before the callback runs.
                c.Invoke(d, d._FreifelderGruppeSet, sf)
            End Sub

            ''' <summary>
            ''' Stub for FreifelderFelderSet, typed to FreifelderFelder data.
            ''' </summary>
            Private Shared Sub _FreifelderFelderSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, FreifelderFelder).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Invokes the callback once with d, d._FreifelderFelderSet and the unchanged state
                ' object.
                c.Invoke(d, d._FreifelderFelderSet, sf)
            End Sub

            ''' <summary>
            ''' Stub for GarantSet, bound through the GarantSet entry's DetailsStub.
            ''' </summary>
            Private Shared Sub _GarantSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Garant).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Forwards d's _GarantSet to the callback. What the callback does with it is
                ' decided by the caller, not here.
                c.Invoke(d, d._GarantSet, sf)
            End Sub

            ''' <summary>
            ''' Stub for MitarbeiterSet, typed to Mitarbeiter data like its entry.
            ''' </summary>
            Private Shared Sub _MitarbeiterSet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, DetailsClass, Mitarbeiter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Calls back with d, its _MitarbeiterSet field and sf. As in the other stubs, a
                ' Nothing callback throws NullReferenceException at this call.
                c.Invoke(d, d._MitarbeiterSet, sf)
            End Sub

        End Class

    End Class

End Class
