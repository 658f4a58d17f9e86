' Supplies the per-property stub routines that the LightSwitch entity details machinery calls for
' Patient. They cover twelve string fields Frei1 to Frei12, a setter for ag_Email, seven
' single-entity references (three to ZipCode, three to Country, one to Numbers) and
' ReOffKopfCollection. Each stub passes the matching data field of a DetailsClass instance to a
' callback, and the Get and Set routines move values between the details layer and its
' ImplementationEntity. String values pass straight through, while references go through the
' details helpers GetImplementationValue, SetImplementationValue and RefreshNavigationProperty,
' keyed by property member and data field. Every read-only check here returns False, and every
' Validate and OnValueChanged body is empty.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

Partial Public NotInheritable Class Patient
    Inherits EntityObject(Of Patient, Patient.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of Patient, Patient.DetailsClass, Patient.DetailsClass.IImplementation, Patient.DetailsClass.PropertySet, EntityCommandSet(Of Patient, Patient.DetailsClass), EntityMethodSet(Of Patient, Patient.DetailsClass))

        Partial Friend Class PropertySetProperties

#Region "Stub Implementations"

            ''' <summary>
            ''' Writes the incoming string straight onto ImplementationEntity.ag_Email with no
            ''' trimming or null check, so Nothing is stored as Nothing and an empty string stays
            ''' empty. Unlike the FreiN fields, ag_Email has only this setter and the change hook
            ''' below in this region, with no stub, read-only check, Validate or getter routine of
            ''' its own.
            ''' </summary>
            Private Shared Sub _ag_Email_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.ag_Email = value
            End Sub
            ''' <summary>
            ''' Runs when ag_Email changes; the empty body means a change triggers no follow-up work
            ''' here, such as recomputing or clearing other fields.
            ''' </summary>
            Private Shared Sub _ag_Email_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Pattern for every string property: the stub does no work itself and only passes this
            ''' entity's storage data for the property (details._Frei1) plus the caller's opaque
            ''' state object to the callback. That way, whatever routine supplied the callback acts
            ''' on the right field of this particular Patient. Handing over a different field would
            ''' make reads and writes of Frei1 land on another property's storage.
            ''' </summary>
            Private Shared Sub _Frei1_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei1, state)
            End Sub
            ''' <summary>
            ''' Ignores e and returns False, so Frei1 is editable on every Patient whatever its
            ''' state. Because e is never dereferenced, a Nothing argument causes no error here.
            ''' </summary>
            Private Shared Function _Frei1_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' Adds nothing to results, so Frei1 raises no validation errors of its own; any length
            ''' or format rule for the field would be added to results in this routine.
            ''' </summary>
            Private Shared Sub _Frei1_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Reads the raw string from the implementation entity; an unset value comes back
            ''' exactly as stored, with no default substituted and no conversion applied.
            ''' </summary>
            Private Shared Function _Frei1_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei1
            End Function
            ''' <summary>
            ''' Mirror of the getter. For example, writing "abc" stores "abc" on
            ''' ImplementationEntity.Frei1, and the next _Frei1_GetImplementationValue call returns
            ''' "abc" unchanged.
            ''' </summary>
            Private Shared Sub _Frei1_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei1 = value
            End Sub
            ''' <summary>
            ''' Change hook with no body, so editing Frei1 causes no side effects from these stubs.
            ''' </summary>
            Private Shared Sub _Frei1_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei2 follows the Frei1 pattern exactly; only the data field _Frei2 handed to the
            ''' callback differs, and that field is what keeps each FreiN property bound to its own
            ''' storage.
            ''' </summary>
            Private Shared Sub _Frei2_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei2, state)
            End Sub
            ''' <summary>
            ''' Returns False without looking at e, so Frei2 is always editable.
            ''' </summary>
            Private Shared Function _Frei2_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' No rules are added for Frei2, so validation here accepts any string, including
            ''' Nothing or an empty one.
            ''' </summary>
            Private Shared Sub _Frei2_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' This getter and the setter below both use ImplementationEntity.Frei2, so a value
            ''' read back is exactly the value last written.
            ''' </summary>
            Private Shared Function _Frei2_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei2
            End Function
            Private Shared Sub _Frei2_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei2 = value
            End Sub
            Private Shared Sub _Frei2_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Same shape as Frei1, bound to _Frei3. When copying this block for a new field, the
            ''' data field, the ImplementationEntity member and the routine names must all change
            ''' together, or one property will read another's value.
            ''' </summary>
            Private Shared Sub _Frei3_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei3, state)
            End Sub
            ''' <summary>
            ''' Constant False: Frei3 is never locked by this check.
            ''' </summary>
            Private Shared Function _Frei3_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Frei3_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Reads ImplementationEntity.Frei3 and returns it unchanged; setting Frei3 to "x" and
            ''' then reading it gives "x".
            ''' </summary>
            Private Shared Function _Frei3_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei3
            End Function
            Private Shared Sub _Frei3_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei3 = value
            End Sub
            Private Shared Sub _Frei3_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei4 stub, bound to the _Frei4 data field in the same way as the other string
            ''' fields.
            ''' </summary>
            Private Shared Sub _Frei4_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei4, state)
            End Sub
            ''' <summary>
            ''' Returns False for every Patient, so Frei4 can always be edited.
            ''' </summary>
            Private Shared Function _Frei4_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' Empty, so Frei4 accepts any value without validation results.
            ''' </summary>
            Private Shared Sub _Frei4_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei4_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei4
            End Function
            ''' <summary>
            ''' Stores the value on ImplementationEntity.Frei4 without checks; Nothing overwrites
            ''' any earlier text.
            ''' </summary>
            Private Shared Sub _Frei4_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei4 = value
            End Sub
            Private Shared Sub _Frei4_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei5 stub: the callback receives _Frei5, and with it this Patient's storage for the
            ''' field.
            ''' </summary>
            Private Shared Sub _Frei5_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei5, state)
            End Sub
            Private Shared Function _Frei5_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' No validation entries are produced for Frei5.
            ''' </summary>
            Private Shared Sub _Frei5_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei5_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei5
            End Function
            ''' <summary>
            ''' Setter and getter share ImplementationEntity.Frei5 as their single backing member.
            ''' </summary>
            Private Shared Sub _Frei5_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei5 = value
            End Sub
            Private Shared Sub _Frei5_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei6 stub, bound to _Frei6; the state argument is passed through untouched for the
            ''' callback's own use.
            ''' </summary>
            Private Shared Sub _Frei6_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei6, state)
            End Sub
            ''' <summary>
            ''' Returns False regardless of e.
            ''' </summary>
            Private Shared Function _Frei6_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Frei6_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei6_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei6
            End Function
            ''' <summary>
            ''' Direct write to ImplementationEntity.Frei6, with no notification raised here; the
            ''' change hook below is empty.
            ''' </summary>
            Private Shared Sub _Frei6_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei6 = value
            End Sub
            Private Shared Sub _Frei6_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei7 stub, bound to _Frei7.
            ''' </summary>
            Private Shared Sub _Frei7_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei7, state)
            End Sub
            ''' <summary>
            ''' Frei7 is always editable, because this check returns False.
            ''' </summary>
            Private Shared Function _Frei7_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Frei7_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei7_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei7
            End Function
            ''' <summary>
            ''' Writes straight to ImplementationEntity.Frei7; a value set here is read back
            ''' unchanged by the getter above.
            ''' </summary>
            Private Shared Sub _Frei7_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei7 = value
            End Sub
            Private Shared Sub _Frei7_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei8 stub, bound to _Frei8 and following the same pattern as the other string
            ''' fields.
            ''' </summary>
            Private Shared Sub _Frei8_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei8, state)
            End Sub
            Private Shared Function _Frei8_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' Empty body: Frei8 has no validation rule of its own.
            ''' </summary>
            Private Shared Sub _Frei8_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Returns ImplementationEntity.Frei8 as stored, including Nothing when no value was
            ''' ever set.
            ''' </summary>
            Private Shared Function _Frei8_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei8
            End Function
            Private Shared Sub _Frei8_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei8 = value
            End Sub
            Private Shared Sub _Frei8_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei9 stub, bound to _Frei9.
            ''' </summary>
            Private Shared Sub _Frei9_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei9, state)
            End Sub
            Private Shared Function _Frei9_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' Adds no results, so Frei9 validation always passes at this level.
            ''' </summary>
            Private Shared Sub _Frei9_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei9_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei9
            End Function
            ''' <summary>
            ''' Writes ImplementationEntity.Frei9 directly, without trimming or length limits.
            ''' </summary>
            Private Shared Sub _Frei9_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei9 = value
            End Sub
            Private Shared Sub _Frei9_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei10 stub: the callback receives _Frei10, the storage of this Patient's tenth free
            ''' string field.
            ''' </summary>
            Private Shared Sub _Frei10_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei10, state)
            End Sub
            ''' <summary>
            ''' Returns False, so Frei10 is editable in all states.
            ''' </summary>
            Private Shared Function _Frei10_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Frei10_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei10_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei10
            End Function
            ''' <summary>
            ''' Direct assignment to ImplementationEntity.Frei10; no conversion is applied.
            ''' </summary>
            Private Shared Sub _Frei10_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei10 = value
            End Sub
            Private Shared Sub _Frei10_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei11 stub, bound to _Frei11.
            ''' </summary>
            Private Shared Sub _Frei11_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei11, state)
            End Sub
            Private Shared Function _Frei11_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' Nothing is checked for Frei11.
            ''' </summary>
            Private Shared Sub _Frei11_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Reads ImplementationEntity.Frei11 unchanged.
            ''' </summary>
            Private Shared Function _Frei11_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei11
            End Function
            Private Shared Sub _Frei11_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei11 = value
            End Sub
            Private Shared Sub _Frei11_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Frei12 stub, the last of the string fields, bound to _Frei12.
            ''' </summary>
            Private Shared Sub _Frei12_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of Patient, DetailsClass, String).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Frei12, state)
            End Sub
            ''' <summary>
            ''' Returns False; Frei12 is never made read-only here.
            ''' </summary>
            Private Shared Function _Frei12_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Frei12_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Frei12_GetImplementationValue(ByVal details As DetailsClass) As String
                Return details.ImplementationEntity.Frei12
            End Function
            ''' <summary>
            ''' Stores the value on ImplementationEntity.Frei12; the empty hook below means no other
            ''' field reacts to the change.
            ''' </summary>
            Private Shared Sub _Frei12_SetImplementationValue(ByVal details As DetailsClass, ByVal value As String)
                details.ImplementationEntity.Frei12 = value
            End Sub
            Private Shared Sub _Frei12_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Reference-property pattern: the stub passes EntityReferenceProperty data for PlzOrt
            ''' instead of plain string storage, so the callback works on this Patient's link to a
            ''' ZipCode. PlzOrt, e_plzOrt and Ag_PlzOrt all point to ZipCode, but each keeps its own
            ''' data field. The three links are therefore independent, and setting one leaves the
            ''' other two as they were.
            ''' </summary>
            Private Shared Sub _PlzOrt_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, ZipCode).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._PlzOrt, state)
            End Sub
            ''' <summary>
            ''' Returns False, so the PlzOrt link can be changed on any Patient.
            ''' </summary>
            Private Shared Function _PlzOrt_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' Empty, so no rule such as requiring a ZipCode is enforced from here, and a Patient
            ''' without a PlzOrt passes this check.
            ''' </summary>
            Private Shared Sub _PlzOrt_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Returns the related object as the implementation layer holds it, typed only as
            ''' IEntityImplementation, without going through the details helpers. It is the
            ''' low-level counterpart to _PlzOrt_GetImplementationValue.
            ''' </summary>
            Private Shared Function _PlzOrt_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return details.ImplementationEntity.PlzOrt
            End Function
            ''' <summary>
            ''' Hands off to the details helper GetImplementationValue, typed by ZipCode and
            ''' ZipCode.DetailsClass and keyed by the PlzOrt member and the _PlzOrt data field. The
            ''' result is a ZipCode from the details layer, not the raw implementation object
            ''' returned above.
            ''' </summary>
            Private Shared Function _PlzOrt_GetImplementationValue(ByVal details As DetailsClass) As ZipCode
                Return details.GetImplementationValue(Of ZipCode, ZipCode.DetailsClass)(PlzOrt, details._PlzOrt)
            End Function
            ''' <summary>
            ''' Passes the new ZipCode to the details helper with a lambda that assigns ev to
            ''' i.PlzOrt. The helper decides when to call the lambda and what i and ev are, so the
            ''' actual write to the implementation entity happens inside that helper, not in this
            ''' routine.
            ''' </summary>
            Private Shared Sub _PlzOrt_SetImplementationValue(ByVal details As DetailsClass, ByVal value As ZipCode)
                details.SetImplementationValue(Of ZipCode, ZipCode.DetailsClass)(PlzOrt, details._PlzOrt, Sub(i, ev) i.PlzOrt = ev, value)
            End Sub
            ''' <summary>
            ''' Refreshes the PlzOrt navigation property using the same member and data field as the
            ''' getter and setter, so all three routines act on one link.
            ''' </summary>
            Private Shared Sub _PlzOrt_Refresh(ByVal details As DetailsClass)
                details.RefreshNavigationProperty(Of ZipCode)(PlzOrt, details._PlzOrt)
            End Sub
            ''' <summary>
            ''' No reaction when the PlzOrt link changes.
            ''' </summary>
            Private Shared Sub _PlzOrt_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Second ZipCode link, e_plzOrt, bound to its own data field _e_plzOrt and so kept
            ''' apart from PlzOrt and Ag_PlzOrt.
            ''' </summary>
            Private Shared Sub _e_plzOrt_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, ZipCode).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._e_plzOrt, state)
            End Sub
            Private Shared Function _e_plzOrt_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _e_plzOrt_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Raw implementation-level value of e_plzOrt, typed as IEntityImplementation.
            ''' </summary>
            Private Shared Function _e_plzOrt_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return details.ImplementationEntity.e_plzOrt
            End Function
            Private Shared Function _e_plzOrt_GetImplementationValue(ByVal details As DetailsClass) As ZipCode
                ' Same lookup as the PlzOrt getter, but keyed by e_plzOrt and _e_plzOrt.
                Return details.GetImplementationValue(Of ZipCode, ZipCode.DetailsClass)(e_plzOrt, details._e_plzOrt)
            End Function
            Private Shared Sub _e_plzOrt_SetImplementationValue(ByVal details As DetailsClass, ByVal value As ZipCode)
                ' The lambda targets i.e_plzOrt. If it pointed at another member, setting e_plzOrt
                ' would silently change a different link.
                details.SetImplementationValue(Of ZipCode, ZipCode.DetailsClass)(e_plzOrt, details._e_plzOrt, Sub(i, ev) i.e_plzOrt = ev, value)
            End Sub
            Private Shared Sub _e_plzOrt_Refresh(ByVal details As DetailsClass)
                ' Refreshes only the e_plzOrt link; the other ZipCode links are left alone.
                details.RefreshNavigationProperty(Of ZipCode)(e_plzOrt, details._e_plzOrt)
            End Sub
            Private Shared Sub _e_plzOrt_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Third ZipCode link, Ag_PlzOrt, bound to _Ag_PlzOrt.
            ''' </summary>
            Private Shared Sub _Ag_PlzOrt_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, ZipCode).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Ag_PlzOrt, state)
            End Sub
            Private Shared Function _Ag_PlzOrt_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Ag_PlzOrt_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Ag_PlzOrt_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns ImplementationEntity.Ag_PlzOrt as an IEntityImplementation, bypassing
                ' the details layer.
                Return details.ImplementationEntity.Ag_PlzOrt
            End Function
            Private Shared Function _Ag_PlzOrt_GetImplementationValue(ByVal details As DetailsClass) As ZipCode
                Return details.GetImplementationValue(Of ZipCode, ZipCode.DetailsClass)(Ag_PlzOrt, details._Ag_PlzOrt)
            End Function
            Private Shared Sub _Ag_PlzOrt_SetImplementationValue(ByVal details As DetailsClass, ByVal value As ZipCode)
                ' Sets Ag_PlzOrt through the helper; the lambda writes only i.Ag_PlzOrt.
                details.SetImplementationValue(Of ZipCode, ZipCode.DetailsClass)(Ag_PlzOrt, details._Ag_PlzOrt, Sub(i, ev) i.Ag_PlzOrt = ev, value)
            End Sub
            Private Shared Sub _Ag_PlzOrt_Refresh(ByVal details As DetailsClass)
                ' Refresh for Ag_PlzOrt, using the same member and data field pair as its getter
                ' and setter.
                details.RefreshNavigationProperty(Of ZipCode)(Ag_PlzOrt, details._Ag_PlzOrt)
            End Sub
            Private Shared Sub _Ag_PlzOrt_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Country references follow the ZipCode pattern. Land, e_Land and ag_Land each have
            ''' their own data field and their own lambda target, and keeping member, field and
            ''' lambda aligned in each routine is what stops the three links from crossing.
            ''' </summary>
            Private Shared Sub _Land_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, Country).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Land, state)
            End Sub
            ''' <summary>
            ''' Returns False; the Land link is always editable.
            ''' </summary>
            Private Shared Function _Land_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            ''' <summary>
            ''' No check is made that a Country is chosen.
            ''' </summary>
            Private Shared Sub _Land_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Land_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return details.ImplementationEntity.Land
            End Function
            Private Shared Function _Land_GetImplementationValue(ByVal details As DetailsClass) As Country
                ' Typed Country lookup through the details helper, keyed by Land and _Land.
                Return details.GetImplementationValue(Of Country, Country.DetailsClass)(Land, details._Land)
            End Function
            Private Shared Sub _Land_SetImplementationValue(ByVal details As DetailsClass, ByVal value As Country)
                ' The lambda assigns ev to i.Land only when the helper invokes it.
                details.SetImplementationValue(Of Country, Country.DetailsClass)(Land, details._Land, Sub(i, ev) i.Land = ev, value)
            End Sub
            Private Shared Sub _Land_Refresh(ByVal details As DetailsClass)
                ' Refreshes the Land navigation property.
                details.RefreshNavigationProperty(Of Country)(Land, details._Land)
            End Sub
            Private Shared Sub _Land_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Second Country link, e_Land, bound to _e_Land.
            ''' </summary>
            Private Shared Sub _e_Land_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, Country).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._e_Land, state)
            End Sub
            Private Shared Function _e_Land_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _e_Land_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _e_Land_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return details.ImplementationEntity.e_Land
            End Function
            Private Shared Function _e_Land_GetImplementationValue(ByVal details As DetailsClass) As Country
                ' Reads e_Land through the helper with the e_Land member and its own data field.
                Return details.GetImplementationValue(Of Country, Country.DetailsClass)(e_Land, details._e_Land)
            End Function
            Private Shared Sub _e_Land_SetImplementationValue(ByVal details As DetailsClass, ByVal value As Country)
                ' Sets e_Land; the lambda writes i.e_Land.
                details.SetImplementationValue(Of Country, Country.DetailsClass)(e_Land, details._e_Land, Sub(i, ev) i.e_Land = ev, value)
            End Sub
            Private Shared Sub _e_Land_Refresh(ByVal details As DetailsClass)
                details.RefreshNavigationProperty(Of Country)(e_Land, details._e_Land)
            End Sub
            Private Shared Sub _e_Land_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Third Country link, ag_Land, bound to _ag_Land.
            ''' </summary>
            Private Shared Sub _ag_Land_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, Country).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._ag_Land, state)
            End Sub
            Private Shared Function _ag_Land_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _ag_Land_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Land_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Raw implementation value of ag_Land.
                Return details.ImplementationEntity.ag_Land
            End Function
            Private Shared Function _ag_Land_GetImplementationValue(ByVal details As DetailsClass) As Country
                Return details.GetImplementationValue(Of Country, Country.DetailsClass)(ag_Land, details._ag_Land)
            End Function
            Private Shared Sub _ag_Land_SetImplementationValue(ByVal details As DetailsClass, ByVal value As Country)
                ' Sets ag_Land through the helper; the lambda writes i.ag_Land.
                details.SetImplementationValue(Of Country, Country.DetailsClass)(ag_Land, details._ag_Land, Sub(i, ev) i.ag_Land = ev, value)
            End Sub
            Private Shared Sub _ag_Land_Refresh(ByVal details As DetailsClass)
                ' Refreshes only ag_Land.
                details.RefreshNavigationProperty(Of Country)(ag_Land, details._ag_Land)
            End Sub
            Private Shared Sub _ag_Land_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Single reference to a Numbers entity, bound to _Numbers and handled with the same
            ''' helpers as the other references.
            ''' </summary>
            Private Shared Sub _Numbers_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of Patient, DetailsClass, Numbers).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._Numbers, state)
            End Sub
            Private Shared Function _Numbers_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Return False
            End Function
            Private Shared Sub _Numbers_Validate(ByVal e As Patient, ByVal results As EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Numbers_GetCoreImplementationValue(ByVal details As DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns ImplementationEntity.Numbers as IEntityImplementation.
                Return details.ImplementationEntity.Numbers
            End Function
            Private Shared Function _Numbers_GetImplementationValue(ByVal details As DetailsClass) As Numbers
                ' Typed lookup of the Numbers reference, with Numbers and Numbers.DetailsClass as
                ' type arguments and the Numbers member and _Numbers field as keys.
                Return details.GetImplementationValue(Of Numbers, Numbers.DetailsClass)(Numbers, details._Numbers)
            End Function
            Private Shared Sub _Numbers_SetImplementationValue(ByVal details As DetailsClass, ByVal value As Numbers)
                ' Sets the Numbers reference; the lambda assigns ev to i.Numbers.
                details.SetImplementationValue(Of Numbers, Numbers.DetailsClass)(Numbers, details._Numbers, Sub(i, ev) i.Numbers = ev, value)
            End Sub
            Private Shared Sub _Numbers_Refresh(ByVal details As DetailsClass)
                ' Refreshes the Numbers navigation property.
                details.RefreshNavigationProperty(Of Numbers)(Numbers, details._Numbers)
            End Sub
            Private Shared Sub _Numbers_OnValueChanged(ByVal e As Patient)
            End Sub

            ''' <summary>
            ''' Collection pattern: the stub passes EntityCollectionProperty data for
            ''' ReOffKopfCollection. Unlike the references, this collection has no setter, read-only
            ''' check or Validate routine here, so it is reached only through the two functions
            ''' below.
            ''' </summary>
            Private Shared Sub _ReOffKopfCollection_Stub(ByVal callback As DetailsCallback(Of DetailsClass, EntityCollectionProperty(Of Patient, DetailsClass, ReOffKopf).Data), ByVal details As DetailsClass, ByVal state As Object)
                callback(details, details._ReOffKopfCollection, state)
            End Sub
            ''' <summary>
            ''' Returns the related ReOffKopf entities through the details helper
            ''' GetReferencedEntities, keyed by ReOffKopfCollection and its data field, so callers
            ''' receive details-layer ReOffKopf objects.
            ''' </summary>
            Private Shared Function _ReOffKopfCollection_GetReferencedEntities(ByVal details As DetailsClass) As IEnumerable(Of ReOffKopf)
                Return details.GetReferencedEntities(Of ReOffKopf, ReOffKopf.DetailsClass)(ReOffKopfCollection, details._ReOffKopfCollection)
            End Function
            ''' <summary>
            ''' Returns the implementation entity's own collection as a non-generic IEnumerable, the
            ''' raw counterpart to the typed sequence above, so callers must cast its items
            ''' themselves.
            ''' </summary>
            Private Shared Function _ReOffKopfCollection_GetEntityCollection(ByVal details As DetailsClass) As IEnumerable
                Return details.ImplementationEntity.ReOffKopfCollection
            End Function

#End Region

        End Class
    End Class
End Class
