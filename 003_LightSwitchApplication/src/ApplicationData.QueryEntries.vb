' Registers the query operations of the ApplicationData data service as shared read-only
' descriptors, held in MethodSetProperties inside DetailsClass. Each entity type gets a scalar
' pair from CreateScalarQueryMethod, suffixed _Single and _SingleOrDefault. Some types also get a
' collection query from CreateQueryMethod whose name starts with Qry. Every entry joins a name
' string to a DetailsStub delegate, bound by AddressOf to a _Name_Stub method, so the string, the
' field and the stub change together. No initializer reads another field or any shared state, so
' declaration order changes no value, and every field is set once when the class's shared fields
' initialize.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        <DebuggerNonUserCode()>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        Partial Friend Class MethodSetProperties

            ''' <summary>
            ''' Scalar entry for Patient. The third generic argument fixes the entity the query
            ''' yields. The stub's Data type must use that same argument, or the AddressOf
            ''' conversion fails to compile.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatientSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry("PatientSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data)(AddressOf _PatientSet_Single_Stub))

            ''' <summary>
            ''' Shares every generic argument with PatientSet_Single. Only the name string and the
            ''' stub target differ, so any difference between the two operations comes from the stub
            ''' the delegate points at.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatientSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry("PatientSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data)(AddressOf _PatientSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' The string passed to Entry repeats the field name exactly, as it does in every entry
            ''' here. Renaming the field without the string, or the reverse, breaks that one-to-one
            ''' pairing.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ZipCodeSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Entry("ZipCodeSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Data)(AddressOf _ZipCodeSet_Single_Stub))

            ''' <summary>
            ''' ZipCode is covered only by this scalar pair. No Qry entry in this class yields
            ''' ZipCode, so a filtered ZipCode query would need its own CreateQueryMethod entry and
            ''' a matching stub.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ZipCodeSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Entry("ZipCodeSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ZipCode).Data)(AddressOf _ZipCodeSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' DebuggerBrowsable Never hides this field from debugger variable windows, as on every
            ''' field here. The descriptor stays fully reachable from code; only the debugger
            ''' display is suppressed.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly CountrySet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Entry("CountrySet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Data)(AddressOf _CountrySet_Single_Stub))

            ''' <summary>
            ''' Like ZipCode, Country has only this scalar pair and no Qry collection entry in this
            ''' class.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly CountrySet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Entry("CountrySet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Country).Data)(AddressOf _CountrySet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Entry is nested in the closed generic CreateScalarQueryMethod(Of ApplicationData,
            ''' ApplicationData.DetailsClass, Language). This descriptor's type therefore differs
            ''' from the type of the Patient or Country entries.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LanguageSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Entry("LanguageSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Data)(AddressOf _LanguageSet_Single_Stub))

            ''' <summary>
            ''' Last scalar pair before the first collection query. Language, like Country and
            ''' ZipCode, has no Qry entry here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LanguageSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Entry("LanguageSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Language).Data)(AddressOf _LanguageSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query over Patient, built from CreateQueryMethod rather than
            ''' CreateScalarQueryMethod. Its DetailsStub is typed on CreateQueryMethod(...).Data, so
            ''' a scalar Patient stub cannot be bound here in its place.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryPatientSuchen As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry("QryPatientSuchen", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Data)(AddressOf _QryPatientSuchen_Stub))

            ''' <summary>
            ''' Numbers is used directly as the entity type argument, with no Item suffix, unlike
            ''' TarifSetItem further down. The type name must match the entity class exactly.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly NumbersSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Entry("NumbersSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data)(AddressOf _NumbersSet_Single_Stub))

            ''' <summary>
            ''' Mirrors NumbersSet_Single. Both are Shared ReadOnly fields, so assigning either one
            ''' outside its initializer is a compile error rather than a runtime replacement.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly NumbersSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Entry("NumbersSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data)(AddressOf _NumbersSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query over Numbers. It yields the same entity type as the scalar pair
            ''' above it, so results from either can be handled as Numbers.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryNumbersSuchen As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Entry("QryNumbersSuchen", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Numbers).Data)(AddressOf _QryNumbersSuchen_Stub))

            ''' <summary>
            ''' Scalar entry for FreifelderGruppe. Together with QrySearchFreiFeldGruppe further
            ''' down, it gives FreifelderGruppe both single-item and collection access.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly FreifelderGruppeSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Entry("FreifelderGruppeSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data)(AddressOf _FreifelderGruppeSet_Single_Stub))

            ''' <summary>
            ''' Each initializer creates its own delegate and its own Entry. No instance is shared
            ''' or cached between fields, so no two fields refer to the same descriptor object.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly FreifelderGruppeSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Entry("FreifelderGruppeSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data)(AddressOf _FreifelderGruppeSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for FreifelderFelder. Its collection query is QrySearchFreiFeldFelder,
            ''' whose name spells FreiFeld differently from the entity name.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly FreifelderFelderSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Entry("FreifelderFelderSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data)(AddressOf _FreifelderFelderSet_Single_Stub))

            ''' <summary>
            ''' Second half of the FreifelderFelder pair. Deleting one entry of a pair leaves the
            ''' other intact, because no initializer references another field.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly FreifelderFelderSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Entry("FreifelderFelderSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data)(AddressOf _FreifelderFelderSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding FreifelderGruppe, named with a leading Search. The type
            ''' argument, not the name, decides which entity the results belong to.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QrySearchFreiFeldGruppe As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Entry("QrySearchFreiFeldGruppe", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderGruppe).Data)(AddressOf _QrySearchFreiFeldGruppe_Stub))

            ''' <summary>
            ''' Collection query yielding FreifelderFelder. It is declared after the
            ''' FreifelderGruppe query, an order that changes no value, since the initializers are
            ''' independent.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QrySearchFreiFeldFelder As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Entry("QrySearchFreiFeldFelder", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, FreifelderFelder).Data)(AddressOf _QrySearchFreiFeldFelder_Stub))

            ''' <summary>
            ''' AddressOf names the stub without qualification. The name resolves through
            ''' MethodSetProperties and its enclosing classes, so a method called
            ''' _GarantSet_Single_Stub must exist in that scope.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly GarantSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Entry("GarantSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data)(AddressOf _GarantSet_Single_Stub))

            ''' <summary>
            ''' Second scalar entry for Garant. QrySearchGarant, directly after it, gives the
            ''' collection form.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly GarantSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Entry("GarantSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data)(AddressOf _GarantSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query over Garant. Like the other Qry entries, its Entry type comes from
            ''' CreateQueryMethod, so it cannot be stored in a field typed for a scalar entry.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QrySearchGarant As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Entry("QrySearchGarant", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Garant).Data)(AddressOf _QrySearchGarant_Stub))

            ''' <summary>
            ''' Scalar entry for Mitarbeiter. Mitarbeiter is the only entity here with two
            ''' collection queries: QryMitarbeiterSearch and QryBehandelnder.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MitarbeiterSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry("MitarbeiterSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data)(AddressOf _MitarbeiterSet_Single_Stub))

            ''' <summary>
            ''' Completes the Mitarbeiter scalar pair. Its stub is named by the unqualified
            ''' _MitarbeiterSet_SingleOrDefault_Stub, so renaming that stub requires editing this
            ''' line too.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MitarbeiterSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry("MitarbeiterSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data)(AddressOf _MitarbeiterSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' First of the two collection queries over Mitarbeiter. The second, QryBehandelnder,
            ''' has identical type arguments, so only the name string and the stub tell them apart.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryMitarbeiterSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry("QryMitarbeiterSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data)(AddressOf _QryMitarbeiterSearch_Stub))

            ''' <summary>
            ''' Scalar entry for MWST. The MWST collection query, QryMwst, is declared after the
            ''' MWSTDetail entries rather than beside this pair.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWSTSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Entry("MWSTSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data)(AddressOf _MWSTSet_Single_Stub))

            ''' <summary>
            ''' The name strings keep the upper-case spelling MWST, while the collection query names
            ''' use Mwst. Each string copies its own field's spelling.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWSTSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Entry("MWSTSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data)(AddressOf _MWSTSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for MWSTDetail. This is a separate entity type from MWST, so its Entry
            ''' type and stub Data type differ from those of the MWST pair.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWSTDetailSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Entry("MWSTDetailSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data)(AddressOf _MWSTDetailSet_Single_Stub))

            ''' <summary>
            ''' Second MWSTDetail scalar entry. QryMwstDetail below is the collection form for the
            ''' same entity type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWSTDetailSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Entry("MWSTDetailSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data)(AddressOf _MWSTDetailSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding MWSTDetail. It comes before QryMwst even though the MWST
            ''' scalar pair comes first, an order that has no effect on any value.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryMwstDetail As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Entry("QryMwstDetail", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data)(AddressOf _QryMwstDetail_Stub))

            ''' <summary>
            ''' Collection query yielding MWST, and the only MWST entry built on CreateQueryMethod.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryMwst As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Entry("QryMwst", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data)(AddressOf _QryMwst_Stub))

            ''' <summary>
            ''' Scalar entry for Medikamente. The field is Public, but it sits inside the Friend
            ''' class MethodSetProperties, so code outside this assembly cannot reach it.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MedikamenteSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Entry("MedikamenteSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data)(AddressOf _MedikamenteSet_Single_Stub))

            ''' <summary>
            ''' Second Medikamente scalar entry, followed directly by the Medikamente collection
            ''' query.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MedikamenteSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Entry("MedikamenteSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data)(AddressOf _MedikamenteSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding Medikamente. Its name ends in Search, while the Patient
            ''' and Numbers queries end in Suchen, so no single suffix identifies every collection
            ''' query.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryMedikamenteSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Entry("QryMedikamenteSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data)(AddressOf _QryMedikamenteSearch_Stub))

            ''' <summary>
            ''' Scalar entry for Zahlungskonditionen, which has no collection query in this class.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ZahlungskonditionenSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Entry("ZahlungskonditionenSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Data)(AddressOf _ZahlungskonditionenSet_Single_Stub))

            ''' <summary>
            ''' Closes the Zahlungskonditionen pair. The Entry constructor receives the name first
            ''' and the delegate second, the same argument order as every other entry.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ZahlungskonditionenSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Entry("ZahlungskonditionenSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Data)(AddressOf _ZahlungskonditionenSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' The field name drops the Item suffix: TarifSet_Single yields TarifSetItem. A text
            ''' search for TarifSetItem alone will not find this field by its name.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Entry("TarifSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data)(AddressOf _TarifSet_Single_Stub))

            ''' <summary>
            ''' Also yields TarifSetItem. QryTarifSearch, declared after the Subtotal and
            ''' TarifChildSet entries, is the collection query for the same type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Entry("TarifSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data)(AddressOf _TarifSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for Subtotal. Its collection query, QrySubtotalSearch, is declared much
            ''' later, after QryBehandelnder.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotalSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Entry("SubtotalSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data)(AddressOf _SubtotalSet_Single_Stub))

            ''' <summary>
            ''' Second Subtotal scalar entry. It sits between the TarifSet and TarifChildSet pairs,
            ''' and moving it would change no value.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotalSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Entry("SubtotalSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data)(AddressOf _SubtotalSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Yields TarifChildSetItem, again dropping Item from the field name. This is a
            ''' different type from TarifChild01 further down.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifChildSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Entry("TarifChildSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Data)(AddressOf _TarifChildSet_Single_Stub))

            ''' <summary>
            ''' Completes the TarifChildSetItem pair. No collection query in this class yields
            ''' TarifChildSetItem.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifChildSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Entry("TarifChildSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Data)(AddressOf _TarifChildSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding TarifSetItem, the same type as TarifSet_Single, although
            ''' its name mentions neither Set nor Item.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryTarifSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Entry("QryTarifSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data)(AddressOf _QryTarifSearch_Stub))

            ''' <summary>
            ''' Scalar entry for Labor. The Labor, Labor01 and Tarif01 groups share one layout: a
            ''' parent scalar pair, then a child scalar pair, then a collection query on the parent.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LaborSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Entry("LaborSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data)(AddressOf _LaborSet_Single_Stub))

            ''' <summary>
            ''' Second Labor scalar entry. Labor is a different type from Labor01, so the two
            ''' groups' entries cannot bind each other's stubs.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LaborSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Entry("LaborSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data)(AddressOf _LaborSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Yields LaborChildSetItem. The field name omits Item, matching the TarifChildSet
            ''' naming.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LaborChildSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Entry("LaborChildSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Data)(AddressOf _LaborChildSet_Single_Stub))

            ''' <summary>
            ''' Completes the LaborChildSetItem pair. Like TarifChildSetItem, it has no collection
            ''' query here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LaborChildSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Entry("LaborChildSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Data)(AddressOf _LaborChildSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding Labor, the parent type of this group, not
            ''' LaborChildSetItem.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryLaborSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Entry("QryLaborSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data)(AddressOf _QryLaborSearch_Stub))

            ''' <summary>
            ''' Scalar entry for Labor01, a type distinct from Labor. The Set in the field name is
            ''' not part of the type name.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Labor01Set_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Entry("Labor01Set_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data)(AddressOf _Labor01Set_Single_Stub))

            ''' <summary>
            ''' Second Labor01 scalar entry. The Labor01 group uses LaborChild01, not
            ''' LaborChildSetItem, as its child type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Labor01Set_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Entry("Labor01Set_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data)(AddressOf _Labor01Set_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for LaborChild01. The entity type appears three times on this line, and
            ''' all three must name the same class for the Entry and delegate types to agree.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LaborChild01Set_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Entry("LaborChild01Set_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Data)(AddressOf _LaborChild01Set_Single_Stub))

            ''' <summary>
            ''' Completes the LaborChild01 pair. No collection query in this class yields
            ''' LaborChild01.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly LaborChild01Set_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Entry("LaborChild01Set_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Data)(AddressOf _LaborChild01Set_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding Labor01, the parent type of this group.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryLabor01Search As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Entry("QryLabor01Search", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data)(AddressOf _QryLabor01Search_Stub))

            ''' <summary>
            ''' Scalar entry for Tarif01, which is distinct from TarifSetItem. The 01 groups repeat
            ''' the Labor and Tarif layouts with their own types.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tarif01Set_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Entry("Tarif01Set_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data)(AddressOf _Tarif01Set_Single_Stub))

            ''' <summary>
            ''' Second Tarif01 scalar entry. Its stub name places the full field name between a
            ''' leading underscore and _Stub, the scheme every entry here follows.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tarif01Set_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Entry("Tarif01Set_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data)(AddressOf _Tarif01Set_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for TarifChild01, the child type of the Tarif01 group.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifChild01Set_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Entry("TarifChild01Set_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Data)(AddressOf _TarifChild01Set_Single_Stub))

            ''' <summary>
            ''' Completes the TarifChild01 pair. No collection query here yields TarifChild01.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifChild01Set_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Entry("TarifChild01Set_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Data)(AddressOf _TarifChild01Set_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding Tarif01. It closes the Tarif01 group just as
            ''' QryLabor01Search closes the Labor01 group.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryTarif01Search As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Entry("QryTarif01Search", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data)(AddressOf _QryTarif01Search_Stub))

            ''' <summary>
            ''' Scalar entry for ModusTarif. ModusTarif itself has no collection query, but its
            ''' child type ModusTarifChild has one, QryModusDetail.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusTarifSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Entry("ModusTarifSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Data)(AddressOf _ModusTarifSet_Single_Stub))

            ''' <summary>
            ''' Second ModusTarif scalar entry. The Modus groups declare the parent and then the
            ''' child, with Tarif before Labor.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusTarifSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Entry("ModusTarifSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Data)(AddressOf _ModusTarifSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for ModusTarifChild, the type that QryModusDetail yields.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusTarifChildSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Entry("ModusTarifChildSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data)(AddressOf _ModusTarifChildSet_Single_Stub))

            ''' <summary>
            ''' Completes the ModusTarifChild pair. Its collection query sits after the ReOff
            ''' entries.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusTarifChildSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Entry("ModusTarifChildSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data)(AddressOf _ModusTarifChildSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for ModusLabor. Like ModusTarif, it is reached by scalar entries only,
            ''' while its child type has a collection query.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusLaborSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Entry("ModusLaborSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Data)(AddressOf _ModusLaborSet_Single_Stub))

            ''' <summary>
            ''' Second ModusLabor scalar entry. Its type argument is ModusLabor, not Labor, so it
            ''' has no type link to the Labor entries.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusLaborSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Entry("ModusLaborSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Data)(AddressOf _ModusLaborSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for ModusLaborChild, the type that QryModusLaborDetail yields.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusLaborChildSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Entry("ModusLaborChildSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data)(AddressOf _ModusLaborChildSet_Single_Stub))

            ''' <summary>
            ''' Completes the ModusLaborChild pair. Any field added among these shared fields is
            ''' initialized in declaration order together with them.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusLaborChildSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Entry("ModusLaborChildSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data)(AddressOf _ModusLaborChildSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for ReOffKopf. Its collection query is named QryRgOffSearch, with Rg
            ''' instead of Re, so the related names share no common prefix.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffKopfSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Entry("ReOffKopfSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data)(AddressOf _ReOffKopfSet_Single_Stub))

            ''' <summary>
            ''' Second ReOffKopf scalar entry. Its delegate and Entry are created once, when the
            ''' shared fields initialize, and every use of the field reuses that single object.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffKopfSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Entry("ReOffKopfSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data)(AddressOf _ReOffKopfSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for ReOffPos. QrySearchReOffPos, the last field in the class, is its
            ''' collection query.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffPosSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Entry("ReOffPosSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data)(AddressOf _ReOffPosSet_Single_Stub))

            ''' <summary>
            ''' Completes the ReOffPos pair. The next two fields are collection queries on the Modus
            ''' child types declared earlier.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffPosSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Entry("ReOffPosSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data)(AddressOf _ReOffPosSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding ModusTarifChild, not ModusTarif, even though the name
            ''' mentions neither Tarif nor Child. The type argument is what fixes the result entity.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryModusDetail As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Entry("QryModusDetail", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data)(AddressOf _QryModusDetail_Stub))

            ''' <summary>
            ''' Collection query yielding ModusLaborChild, the child type of the ModusLabor group,
            ''' not ModusLabor itself.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryModusLaborDetail As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Entry("QryModusLaborDetail", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data)(AddressOf _QryModusLaborDetail_Stub))

            ''' <summary>
            ''' Scalar entry for Parameter. Here Parameter is an entity type, passed as the third
            ''' generic argument like any other.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ParameterSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Entry("ParameterSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data)(AddressOf _ParameterSet_Single_Stub))

            ''' <summary>
            ''' Second Parameter scalar entry, followed directly by its collection query.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ParameterSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Entry("ParameterSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data)(AddressOf _ParameterSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding Parameter. The compiler never compares the name literal
            ''' with the field name, so the two could drift apart without any build error.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryParameterSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Entry("QryParameterSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data)(AddressOf _QryParameterSearch_Stub))

            ''' <summary>
            ''' Second collection query over Mitarbeiter, declared far from QryMitarbeiterSearch.
            ''' Its name does not mention the entity, so the Mitarbeiter type argument is the only
            ''' link.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryBehandelnder As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Entry("QryBehandelnder", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Mitarbeiter).Data)(AddressOf _QryBehandelnder_Stub))

            ''' <summary>
            ''' Collection query yielding Subtotal, placed here rather than beside the Subtotal
            ''' scalar pair.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QrySubtotalSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Entry("QrySubtotalSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data)(AddressOf _QrySubtotalSearch_Stub))

            ''' <summary>
            ''' Scalar entry for TarifBlock. Its collection query is QryTarifBlockErfassungsCode.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifBlockSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Entry("TarifBlockSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data)(AddressOf _TarifBlockSet_Single_Stub))

            ''' <summary>
            ''' Second TarifBlock scalar entry. TarifBlock and TarifBlockDetail are separate types,
            ''' each with its own entries.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifBlockSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Entry("TarifBlockSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data)(AddressOf _TarifBlockSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Scalar entry for TarifBlockDetail, which has no collection query in this class.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifBlockDetailSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Entry("TarifBlockDetailSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Data)(AddressOf _TarifBlockDetailSet_Single_Stub))

            ''' <summary>
            ''' Completes the TarifBlockDetail pair. Its Entry and stub Data types both use
            ''' TarifBlockDetail, not TarifBlock.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TarifBlockDetailSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Entry("TarifBlockDetailSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Data)(AddressOf _TarifBlockDetailSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Here the field name keeps the Item suffix, unlike TarifSet and LaborChildSet:
            ''' Table1ItemSet_Single yields Table1Item.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Table1ItemSet_Single As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Entry("Table1ItemSet_Single", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Data)(AddressOf _Table1ItemSet_Single_Stub))

            ''' <summary>
            ''' Completes the Table1Item pair. No collection query yields Table1Item.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Table1ItemSet_SingleOrDefault As CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Entry = New CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Entry("Table1ItemSet_SingleOrDefault", New DetailsStub(Of ApplicationData.DetailsClass, CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Data)(AddressOf _Table1ItemSet_SingleOrDefault_Stub))

            ''' <summary>
            ''' Collection query yielding TarifBlock. The name adds ErfassungsCode, but the type
            ''' argument is plain TarifBlock.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryTarifBlockErfassungsCode As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Entry("QryTarifBlockErfassungsCode", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data)(AddressOf _QryTarifBlockErfassungsCode_Stub))

            ''' <summary>
            ''' Collection query yielding ReOffKopf. The Rg in its name is not in the type name, so
            ''' a text search for ReOffKopf alone misses this field.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QryRgOffSearch As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Entry("QryRgOffSearch", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data)(AddressOf _QryRgOffSearch_Stub))

            ''' <summary>
            ''' Last field: a collection query yielding ReOffPos. New entries can be added after it
            ''' without disturbing the existing declaration order, though order affects no value
            ''' here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly QrySearchReOffPos As CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Entry = New CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Entry("QrySearchReOffPos", New DetailsStub(Of ApplicationData.DetailsClass, CreateQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data)(AddressOf _QrySearchReOffPos_Stub))

        End Class

    End Class

End Class
