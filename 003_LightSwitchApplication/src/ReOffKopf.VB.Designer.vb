Option Strict Off
Option Explicit On

Partial Public NotInheritable Class ReOffKopf
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass, ReOffKopf.DetailsClass.IImplementation, ReOffKopf.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ReOffKopf, ReOffKopf.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ReOffKopf, ReOffKopf.DetailsClass))

        ''' <summary>
        ''' Metadata and property accessors for <see cref="ReOffKopf"/> entity type
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        Partial Friend Class PropertySetProperties
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Integer).Entry("Id",
                          AddressOf _Id_Stub,
                          AddressOf _Id_ComputeIsReadOnly,
                          AddressOf _Id_Validate,
                          AddressOf _Id_GetImplementationValue,
                          AddressOf _Id_SetImplementationValue,
                          AddressOf _Id_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Byte()).Entry("RowVersion",
                          AddressOf _RowVersion_Stub,
                          AddressOf _RowVersion_ComputeIsReadOnly,
                          AddressOf _RowVersion_Validate,
                          AddressOf _RowVersion_GetImplementationValue,
                          AddressOf _RowVersion_SetImplementationValue,
                          AddressOf _RowVersion_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RG_ID As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, System.Nullable(Of Integer)).Entry("RG_ID",
                          AddressOf _RG_ID_Stub,
                          AddressOf _RG_ID_ComputeIsReadOnly,
                          AddressOf _RG_ID_Validate,
                          AddressOf _RG_ID_GetImplementationValue,
                          AddressOf _RG_ID_SetImplementationValue,
                          AddressOf _RG_ID_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RechOff As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Integer).Entry("RechOff",
                          AddressOf _RechOff_Stub,
                          AddressOf _RechOff_ComputeIsReadOnly,
                          AddressOf _RechOff_Validate,
                          AddressOf _RechOff_GetImplementationValue,
                          AddressOf _RechOff_SetImplementationValue,
                          AddressOf _RechOff_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Rechnung_An As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Integer).Entry("Rechnung_An",
                          AddressOf _Rechnung_An_Stub,
                          AddressOf _Rechnung_An_ComputeIsReadOnly,
                          AddressOf _Rechnung_An_Validate,
                          AddressOf _Rechnung_An_GetImplementationValue,
                          AddressOf _Rechnung_An_SetImplementationValue,
                          AddressOf _Rechnung_An_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Behandlung_von As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Date).Entry("Behandlung_von",
                          AddressOf _Behandlung_von_Stub,
                          AddressOf _Behandlung_von_ComputeIsReadOnly,
                          AddressOf _Behandlung_von_Validate,
                          AddressOf _Behandlung_von_GetImplementationValue,
                          AddressOf _Behandlung_von_SetImplementationValue,
                          AddressOf _Behandlung_von_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Behandlung_bis As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Date).Entry("Behandlung_bis",
                          AddressOf _Behandlung_bis_Stub,
                          AddressOf _Behandlung_bis_ComputeIsReadOnly,
                          AddressOf _Behandlung_bis_Validate,
                          AddressOf _Behandlung_bis_GetImplementationValue,
                          AddressOf _Behandlung_bis_SetImplementationValue,
                          AddressOf _Behandlung_bis_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Rechnung_abgeschlossen As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, System.Nullable(Of Boolean)).Entry("Rechnung_abgeschlossen",
                          AddressOf _Rechnung_abgeschlossen_Stub,
                          AddressOf _Rechnung_abgeschlossen_ComputeIsReadOnly,
                          AddressOf _Rechnung_abgeschlossen_Validate,
                          AddressOf _Rechnung_abgeschlossen_GetImplementationValue,
                          AddressOf _Rechnung_abgeschlossen_SetImplementationValue,
                          AddressOf _Rechnung_abgeschlossen_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Vers_Nummer As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("Vers_Nummer",
                          AddressOf _Vers_Nummer_Stub,
                          AddressOf _Vers_Nummer_ComputeIsReadOnly,
                          AddressOf _Vers_Nummer_Validate,
                          AddressOf _Vers_Nummer_GetImplementationValue,
                          AddressOf _Vers_Nummer_SetImplementationValue,
                          AddressOf _Vers_Nummer_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Unfalldatum As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, System.Nullable(Of Date)).Entry("Unfalldatum",
                          AddressOf _Unfalldatum_Stub,
                          AddressOf _Unfalldatum_ComputeIsReadOnly,
                          AddressOf _Unfalldatum_Validate,
                          AddressOf _Unfalldatum_GetImplementationValue,
                          AddressOf _Unfalldatum_SetImplementationValue,
                          AddressOf _Unfalldatum_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tp_Wert As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, System.Nullable(Of Decimal)).Entry("Tp_Wert",
                          AddressOf _Tp_Wert_Stub,
                          AddressOf _Tp_Wert_ComputeIsReadOnly,
                          AddressOf _Tp_Wert_Validate,
                          AddressOf _Tp_Wert_GetImplementationValue,
                          AddressOf _Tp_Wert_SetImplementationValue,
                          AddressOf _Tp_Wert_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Anzahlung As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, System.Nullable(Of Decimal)).Entry("Anzahlung",
                          AddressOf _Anzahlung_Stub,
                          AddressOf _Anzahlung_ComputeIsReadOnly,
                          AddressOf _Anzahlung_Validate,
                          AddressOf _Anzahlung_GetImplementationValue,
                          AddressOf _Anzahlung_SetImplementationValue,
                          AddressOf _Anzahlung_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReAnrede As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("ReAnrede",
                          AddressOf _ReAnrede_Stub,
                          AddressOf _ReAnrede_Validate,
                          AddressOf _ReAnrede_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffName As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("ReOffName",
                          AddressOf _ReOffName_Stub,
                          AddressOf _ReOffName_Validate,
                          AddressOf _ReOffName_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatName As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("PatName",
                          AddressOf _PatName_Stub,
                          AddressOf _PatName_Validate,
                          AddressOf _PatName_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReAdresse As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("ReAdresse",
                          AddressOf _ReAdresse_Stub,
                          AddressOf _ReAdresse_Validate,
                          AddressOf _ReAdresse_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReAdresse1 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("ReAdresse1",
                          AddressOf _ReAdresse1_Stub,
                          AddressOf _ReAdresse1_Validate,
                          AddressOf _ReAdresse1_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RePlzOrt As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("RePlzOrt",
                          AddressOf _RePlzOrt_Stub,
                          AddressOf _RePlzOrt_Validate,
                          AddressOf _RePlzOrt_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatAdresse As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("PatAdresse",
                          AddressOf _PatAdresse_Stub,
                          AddressOf _PatAdresse_Validate,
                          AddressOf _PatAdresse_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatAdresse1 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("PatAdresse1",
                          AddressOf _PatAdresse1_Stub,
                          AddressOf _PatAdresse1_Validate,
                          AddressOf _PatAdresse1_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatPlzOrt As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("PatPlzOrt",
                          AddressOf _PatPlzOrt_Stub,
                          AddressOf _PatPlzOrt_Validate,
                          AddressOf _PatPlzOrt_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Laufzeit As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Integer).Entry("Laufzeit",
                          AddressOf _Laufzeit_Stub,
                          AddressOf _Laufzeit_Validate,
                          AddressOf _Laufzeit_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly GesamtTotal As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("GesamtTotal",
                          AddressOf _GesamtTotal_Stub,
                          AddressOf _GesamtTotal_Validate,
                          AddressOf _GesamtTotal_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PatRecall As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Date).Entry("PatRecall",
                          AddressOf _PatRecall_Stub,
                          AddressOf _PatRecall_Validate,
                          AddressOf _PatRecall_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Abgelaufen As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("Abgelaufen",
                          AddressOf _Abgelaufen_Stub,
                          AddressOf _Abgelaufen_Validate,
                          AddressOf _Abgelaufen_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Typ As New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("Typ",
                          AddressOf _Typ_Stub,
                          AddressOf _Typ_ComputeIsReadOnly,
                          AddressOf _Typ_Validate,
                          AddressOf _Typ_GetImplementationValue,
                          AddressOf _Typ_SetImplementationValue,
                          AddressOf _Typ_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotBez1 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("SubtotBez1",
                          AddressOf _SubtotBez1_Stub,
                          AddressOf _SubtotBez1_Validate,
                          AddressOf _SubtotBez1_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotBez2 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("SubtotBez2",
                          AddressOf _SubtotBez2_Stub,
                          AddressOf _SubtotBez2_Validate,
                          AddressOf _SubtotBez2_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotBez3 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("SubtotBez3",
                          AddressOf _SubtotBez3_Stub,
                          AddressOf _SubtotBez3_Validate,
                          AddressOf _SubtotBez3_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotBez4 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("SubtotBez4",
                          AddressOf _SubtotBez4_Stub,
                          AddressOf _SubtotBez4_Validate,
                          AddressOf _SubtotBez4_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotBez5 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("SubtotBez5",
                          AddressOf _SubtotBez5_Stub,
                          AddressOf _SubtotBez5_Validate,
                          AddressOf _SubtotBez5_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotBez6 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Entry("SubtotBez6",
                          AddressOf _SubtotBez6_Stub,
                          AddressOf _SubtotBez6_Validate,
                          AddressOf _SubtotBez6_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotTP1 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("SubtotTP1",
                          AddressOf _SubtotTP1_Stub,
                          AddressOf _SubtotTP1_Validate,
                          AddressOf _SubtotTP1_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotTP2 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("SubtotTP2",
                          AddressOf _SubtotTP2_Stub,
                          AddressOf _SubtotTP2_Validate,
                          AddressOf _SubtotTP2_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotTP3 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("SubtotTP3",
                          AddressOf _SubtotTP3_Stub,
                          AddressOf _SubtotTP3_Validate,
                          AddressOf _SubtotTP3_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotTP4 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("SubtotTP4",
                          AddressOf _SubtotTP4_Stub,
                          AddressOf _SubtotTP4_Validate,
                          AddressOf _SubtotTP4_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotTP5 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("SubtotTP5",
                          AddressOf _SubtotTP5_Stub,
                          AddressOf _SubtotTP5_Validate,
                          AddressOf _SubtotTP5_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly SubtotTP6 As New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Entry("SubtotTP6",
                          AddressOf _SubtotTP6_Stub,
                          AddressOf _SubtotTP6_Validate,
                          AddressOf _SubtotTP6_ComputeValue)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Patient As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Patient).Entry("Patient",
                          AddressOf _Patient_Stub,
                          AddressOf _Patient_ComputeIsReadOnly,
                          AddressOf _Patient_Validate,
                          AddressOf _Patient_GetCoreImplementationValue,
                          AddressOf _Patient_GetImplementationValue,
                          AddressOf _Patient_SetImplementationValue,
                          AddressOf _Patient_Refresh,
                          AddressOf _Patient_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusTarif As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.ModusTarif).Entry("ModusTarif",
                          AddressOf _ModusTarif_Stub,
                          AddressOf _ModusTarif_ComputeIsReadOnly,
                          AddressOf _ModusTarif_Validate,
                          AddressOf _ModusTarif_GetCoreImplementationValue,
                          AddressOf _ModusTarif_GetImplementationValue,
                          AddressOf _ModusTarif_SetImplementationValue,
                          AddressOf _ModusTarif_Refresh,
                          AddressOf _ModusTarif_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly MWST As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.MWST).Entry("MWST",
                          AddressOf _MWST_Stub,
                          AddressOf _MWST_ComputeIsReadOnly,
                          AddressOf _MWST_Validate,
                          AddressOf _MWST_GetCoreImplementationValue,
                          AddressOf _MWST_GetImplementationValue,
                          AddressOf _MWST_SetImplementationValue,
                          AddressOf _MWST_Refresh,
                          AddressOf _MWST_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Garant As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Garant).Entry("Garant",
                          AddressOf _Garant_Stub,
                          AddressOf _Garant_ComputeIsReadOnly,
                          AddressOf _Garant_Validate,
                          AddressOf _Garant_GetCoreImplementationValue,
                          AddressOf _Garant_GetImplementationValue,
                          AddressOf _Garant_SetImplementationValue,
                          AddressOf _Garant_Refresh,
                          AddressOf _Garant_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Zahlungskonditionen As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Zahlungskonditionen).Entry("Zahlungskonditionen",
                          AddressOf _Zahlungskonditionen_Stub,
                          AddressOf _Zahlungskonditionen_ComputeIsReadOnly,
                          AddressOf _Zahlungskonditionen_Validate,
                          AddressOf _Zahlungskonditionen_GetCoreImplementationValue,
                          AddressOf _Zahlungskonditionen_GetImplementationValue,
                          AddressOf _Zahlungskonditionen_SetImplementationValue,
                          AddressOf _Zahlungskonditionen_Refresh,
                          AddressOf _Zahlungskonditionen_OnValueChanged)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffPosCollection As New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ReOffKopf, ReOffKopf.DetailsClass, ReOffPos).Entry("ReOffPosCollection",
                          AddressOf _ReOffPosCollection_Stub,
                          AddressOf _ReOffPosCollection_GetReferencedEntities,
                          AddressOf _ReOffPosCollection_GetEntityCollection)
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Numbers As New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Numbers).Entry("Numbers",
                          AddressOf _Numbers_Stub,
                          AddressOf _Numbers_ComputeIsReadOnly,
                          AddressOf _Numbers_Validate,
                          AddressOf _Numbers_GetCoreImplementationValue,
                          AddressOf _Numbers_GetImplementationValue,
                          AddressOf _Numbers_SetImplementationValue,
                          AddressOf _Numbers_Refresh,
                          AddressOf _Numbers_OnValueChanged)
        End Class
    End Class
End Class
