' Shared helper routines for the LightSwitch entity ReOffKopf, one group per property, that the
' framework's property-set machinery calls with an entity or its details object. Stored properties
' get five helpers: a stub that hands the instance's own storage slot to a callback, a read-only
' check, a validation hook, and a getter and setter that read and write ImplementationEntity
' directly. Computed properties get no setter or read-only check; their value comes from a
' ComputeValue helper that asks the entity's matching *_Compute method to fill a local result.
' Only the three Date setters change data on the way in, by routing the value through
' TruncateDate. All the validation and change hooks shown are empty, so these helpers add no
' checks and no side effects of their own.
Partial Public NotInheritable Class ReOffKopf
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass, ReOffKopf.DetailsClass.IImplementation, ReOffKopf.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ReOffKopf, ReOffKopf.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ReOffKopf, ReOffKopf.DetailsClass))

        Partial Friend Class PropertySetProperties

            ''' <summary>
            ''' The helpers are Shared, so they cannot reach instance fields directly; the stub
            ''' bridges that gap by handing the callback this entity's own _Id storage slot together
            ''' with sf. What happens to the slot is decided entirely by the callback.
            ''' </summary>
            Private Shared Sub _Id_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Id, sf)
            End Sub

            ''' <summary>
            ''' Dim As Boolean = Nothing yields False, and nothing changes result before it is
            ''' returned. Id is therefore never reported read-only from here, whatever state the
            ''' entity is in.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No rules are added to results here, so an Id value never gets a validation message
            ''' from this helper.
            ''' </summary>
            Private Shared Sub _Id_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the value with no conversion or caching, so it always reflects what
            ''' ImplementationEntity holds at the moment of the call.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Integer
                Return Details.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Integer cannot hold Nothing, so a caller passing Nothing stores 0. The value is
            ''' written without any range check.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Integer)
                Details.ImplementationEntity.Id = value
            End Sub

            ''' <summary>
            ''' Empty hook. Changing Id triggers no recomputation or follow-up work here.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Same pattern as the Id stub, but the slot's data type is a Byte array, so the
            ''' callback works with an array-typed storage property.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, System.Byte()).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False by the same Boolean default, so RowVersion is not marked read-only by
            ''' this helper either.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to results, so no check on the array's length or content happens here.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns whatever ImplementationEntity holds, which may be Nothing for an entity that
            ''' has never been stored.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(Details As ReOffKopf.DetailsClass) As System.Byte()
                Return Details.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores the array as given, including Nothing. No length check is applied.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As System.Byte())
                Details.ImplementationEntity.RowVersion = value
            End Sub

            ''' <summary>
            ''' Empty hook, so replacing the row version has no extra effect here.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' RG_ID uses Nullable(Of Integer), so its storage slot can hold "no value" as well as
            ''' any integer.
            ''' </summary>
            Private Shared Sub _RG_ID_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Integer)).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._RG_ID, sf)
            End Sub

            ''' <summary>
            ''' False by default, so RG_ID stays editable as far as this helper is concerned.
            ''' </summary>
            Private Shared Function _RG_ID_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No checks are added, so an empty RG_ID is accepted here.
            ''' </summary>
            Private Shared Sub _RG_ID_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the nullable value unchanged. A caller must handle HasValue = False before
            ''' using .Value.
            ''' </summary>
            Private Shared Function _RG_ID_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Global.System.Nullable(Of Integer)
                Return Details.ImplementationEntity.RG_ID
            End Function

            ''' <summary>
            ''' Writes the nullable value through as is. Assigning Nothing clears the value rather
            ''' than storing 0.
            ''' </summary>
            Private Shared Sub _RG_ID_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Global.System.Nullable(Of Integer))
                Details.ImplementationEntity.RG_ID = value
            End Sub

            ''' <summary>
            ''' Nothing reacts to RG_ID changes in this hook.
            ''' </summary>
            Private Shared Sub _RG_ID_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' RechOff is a plain Integer storage property, so its slot never holds an empty value.
            ''' </summary>
            Private Shared Sub _RechOff_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._RechOff, sf)
            End Sub

            ''' <summary>
            ''' Always False, for the same reason as the other ComputeIsReadOnly helpers.
            ''' </summary>
            Private Shared Function _RechOff_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No validation is added for RechOff.
            ''' </summary>
            Private Shared Sub _RechOff_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Direct read from ImplementationEntity.
            ''' </summary>
            Private Shared Function _RechOff_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Integer
                Return Details.ImplementationEntity.RechOff
            End Function

            ''' <summary>
            ''' Non-nullable Integer, so Nothing arrives as 0 and is stored as 0.
            ''' </summary>
            Private Shared Sub _RechOff_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Integer)
                Details.ImplementationEntity.RechOff = value
            End Sub

            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _RechOff_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Rechnung_An is also a non-nullable Integer storage property and follows the same
            ''' stub pattern.
            ''' </summary>
            Private Shared Sub _Rechnung_An_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Integer).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Rechnung_An, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Rechnung_An_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _Rechnung_An_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Direct read without conversion.
            ''' </summary>
            Private Shared Function _Rechnung_An_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Integer
                Return Details.ImplementationEntity.Rechnung_An
            End Function

            ''' <summary>
            ''' Stored unchanged. There is no range or existence check at this point.
            ''' </summary>
            Private Shared Sub _Rechnung_An_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Integer)
                Details.ImplementationEntity.Rechnung_An = value
            End Sub

            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _Rechnung_An_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Behandlung_von is a non-nullable Date, so its slot always holds some date. The
            ''' default is Date.MinValue.
            ''' </summary>
            Private Shared Sub _Behandlung_von_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Date).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Behandlung_von, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Behandlung_von_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No validation here, so this helper does not check the order of this date against
            ''' Behandlung_bis.
            ''' </summary>
            Private Shared Sub _Behandlung_von_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the stored value, which is whatever TruncateDate produced when it was set,
            ''' not necessarily the raw input.
            ''' </summary>
            Private Shared Function _Behandlung_von_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Date
                Return Details.ImplementationEntity.Behandlung_von
            End Function

            Private Shared Sub _Behandlung_von_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Date)
                ' Unlike most setters in this class, the value is passed through TruncateDate
                ' before storage. Reading it back can therefore return a value different from the
                ' one assigned.
                Details.ImplementationEntity.Behandlung_von = TruncateDate(value)
            End Sub

            ''' <summary>
            ''' Empty hook. Changing the start date does not trigger any recomputation here.
            ''' </summary>
            Private Shared Sub _Behandlung_von_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Behandlung_bis mirrors Behandlung_von: a non-nullable Date storage property.
            ''' </summary>
            Private Shared Sub _Behandlung_bis_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Date).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Behandlung_bis, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Behandlung_bis_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No validation, so an end date earlier than the start date is not rejected here.
            ''' </summary>
            Private Shared Sub _Behandlung_bis_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the value stored after TruncateDate was applied on set.
            ''' </summary>
            Private Shared Function _Behandlung_bis_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Date
                Return Details.ImplementationEntity.Behandlung_bis
            End Function

            Private Shared Sub _Behandlung_bis_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Date)
                ' Also routed through TruncateDate, so both treatment dates are normalised the
                ' same way before storage.
                Details.ImplementationEntity.Behandlung_bis = TruncateDate(value)
            End Sub

            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _Behandlung_bis_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Rechnung_abgeschlossen is a Nullable(Of Boolean), so it has three states: True,
            ''' False and no value.
            ''' </summary>
            Private Shared Sub _Rechnung_abgeschlossen_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Boolean)).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Rechnung_abgeschlossen, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Rechnung_abgeschlossen_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No validation results are added.
            ''' </summary>
            Private Shared Sub _Rechnung_abgeschlossen_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the nullable value. Callers must not treat an empty value as False without
            ''' deciding to.
            ''' </summary>
            Private Shared Function _Rechnung_abgeschlossen_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Global.System.Nullable(Of Boolean)
                Return Details.ImplementationEntity.Rechnung_abgeschlossen
            End Function

            ''' <summary>
            ''' Stored as given. Nothing clears the flag instead of setting it to False.
            ''' </summary>
            Private Shared Sub _Rechnung_abgeschlossen_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Global.System.Nullable(Of Boolean))
                Details.ImplementationEntity.Rechnung_abgeschlossen = value
            End Sub

            ''' <summary>
            ''' Empty hook.
            ''' </summary>
            Private Shared Sub _Rechnung_abgeschlossen_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Vers_Nummer is a String storage property, so its slot can hold Nothing, an empty
            ''' string or text.
            ''' </summary>
            Private Shared Sub _Vers_Nummer_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Vers_Nummer, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Vers_Nummer_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No format or length checks are added here.
            ''' </summary>
            Private Shared Sub _Vers_Nummer_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Direct read from ImplementationEntity.
            ''' </summary>
            Private Shared Function _Vers_Nummer_GetImplementationValue(Details As ReOffKopf.DetailsClass) As String
                Return Details.ImplementationEntity.Vers_Nummer
            End Function

            Private Shared Sub _Vers_Nummer_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As String)
                ' Stored without trimming or checks, so Nothing and an empty string both pass
                ' through.
                Details.ImplementationEntity.Vers_Nummer = value
            End Sub

            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _Vers_Nummer_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Unfalldatum is a Nullable(Of Date) storage property, the only optional date in this
            ''' set.
            ''' </summary>
            Private Shared Sub _Unfalldatum_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Global.System.Nullable(Of Date)).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Unfalldatum, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Unfalldatum_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No validation is added for the accident date.
            ''' </summary>
            Private Shared Sub _Unfalldatum_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the nullable date as stored, after TruncateDate was applied on set.
            ''' </summary>
            Private Shared Function _Unfalldatum_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Global.System.Nullable(Of Date)
                Return Details.ImplementationEntity.Unfalldatum
            End Function

            Private Shared Sub _Unfalldatum_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Global.System.Nullable(Of Date))
                ' TruncateDate receives the Nullable(Of Date) itself, so how an empty value is
                ' stored depends on that method.
                Details.ImplementationEntity.Unfalldatum = TruncateDate(value)
            End Sub

            ''' <summary>
            ''' Empty hook.
            ''' </summary>
            Private Shared Sub _Unfalldatum_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Tp_Wert uses Decimal?, the same type as Nullable(Of Decimal), so it may be empty.
            ''' </summary>
            Private Shared Sub _Tp_Wert_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Decimal?).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Tp_Wert, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Tp_Wert_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No range check, so negative or empty amounts pass this helper.
            ''' </summary>
            Private Shared Sub _Tp_Wert_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the nullable amount unchanged.
            ''' </summary>
            Private Shared Function _Tp_Wert_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Decimal?
                Return Details.ImplementationEntity.Tp_Wert
            End Function

            ''' <summary>
            ''' Stored as given, with no rounding applied here.
            ''' </summary>
            Private Shared Sub _Tp_Wert_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Decimal?)
                Details.ImplementationEntity.Tp_Wert = value
            End Sub

            ''' <summary>
            ''' Empty hook. GesamtTotal is not recomputed from here when this value changes.
            ''' </summary>
            Private Shared Sub _Tp_Wert_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Anzahlung is another optional Decimal storage property.
            ''' </summary>
            Private Shared Sub _Anzahlung_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, Decimal?).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Anzahlung, sf)
            End Sub

            ''' <summary>
            ''' False by default.
            ''' </summary>
            Private Shared Function _Anzahlung_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _Anzahlung_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Direct read of the nullable amount.
            ''' </summary>
            Private Shared Function _Anzahlung_GetImplementationValue(Details As ReOffKopf.DetailsClass) As Decimal?
                Return Details.ImplementationEntity.Anzahlung
            End Function

            ''' <summary>
            ''' Stored as given. Nothing leaves it empty rather than zero.
            ''' </summary>
            Private Shared Sub _Anzahlung_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As Decimal?)
                Details.ImplementationEntity.Anzahlung = value
            End Sub

            ''' <summary>
            ''' Empty change hook.
            ''' </summary>
            Private Shared Sub _Anzahlung_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' ReAnrede is a computed property: its slot is an EntityComputedProperty, so there is
            ''' no setter or read-only helper, and its value only ever comes from ReAnrede_Compute.
            ''' </summary>
            Private Shared Sub _ReAnrede_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._ReAnrede, sf)
            End Sub

            ''' <summary>
            ''' Computed values get no validation here either.
            ''' </summary>
            Private Shared Sub _ReAnrede_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' result starts as Nothing and is handed to ReAnrede_Compute. The helper returns
            ''' whatever result holds afterwards, so if that method leaves it untouched the property
            ''' reads as Nothing.
            ''' </summary>
            Private Shared Function _ReAnrede_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.ReAnrede_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' ReOffName follows the same computed-string pattern as ReAnrede.
            ''' </summary>
            Private Shared Sub _ReOffName_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._ReOffName, sf)
            End Sub

            Private Shared Sub _ReOffName_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to ReOffName_Compute. The result is Nothing unless that method fills it.
            ''' </summary>
            Private Shared Function _ReOffName_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.ReOffName_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' PatName is a computed String, with no storage behind it in this class.
            ''' </summary>
            Private Shared Sub _PatName_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._PatName, sf)
            End Sub

            Private Shared Sub _PatName_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' The returned value comes solely from PatName_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _PatName_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.PatName_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' ReAdresse is a computed String property.
            ''' </summary>
            Private Shared Sub _ReAdresse_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._ReAdresse, sf)
            End Sub

            Private Shared Sub _ReAdresse_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the text filled in by ReAdresse_Compute, or Nothing if it fills nothing.
            ''' </summary>
            Private Shared Function _ReAdresse_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.ReAdresse_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' ReAdresse1 is a separate computed String with its own slot, independent of
            ''' ReAdresse.
            ''' </summary>
            Private Shared Sub _ReAdresse1_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._ReAdresse1, sf)
            End Sub

            Private Shared Sub _ReAdresse1_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Same delegation pattern, starting from Nothing.
            ''' </summary>
            Private Shared Function _ReAdresse1_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.ReAdresse1_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' RePlzOrt is a computed String.
            ''' </summary>
            Private Shared Sub _RePlzOrt_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._RePlzOrt, sf)
            End Sub

            Private Shared Sub _RePlzOrt_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Value comes from RePlzOrt_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _RePlzOrt_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.RePlzOrt_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' PatAdresse is a computed String.
            ''' </summary>
            Private Shared Sub _PatAdresse_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._PatAdresse, sf)
            End Sub

            Private Shared Sub _PatAdresse_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to PatAdresse_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _PatAdresse_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.PatAdresse_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' PatAdresse1 is a computed String with its own slot.
            ''' </summary>
            Private Shared Sub _PatAdresse1_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._PatAdresse1, sf)
            End Sub

            Private Shared Sub _PatAdresse1_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to PatAdresse1_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _PatAdresse1_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.PatAdresse1_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' PatPlzOrt is a computed String.
            ''' </summary>
            Private Shared Sub _PatPlzOrt_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._PatPlzOrt, sf)
            End Sub

            Private Shared Sub _PatPlzOrt_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to PatPlzOrt_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _PatPlzOrt_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.PatPlzOrt_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' Laufzeit is a computed Integer, so its slot always holds a number, never an empty
            ''' value.
            ''' </summary>
            Private Shared Sub _Laufzeit_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Integer).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Laufzeit, sf)
            End Sub

            ''' <summary>
            ''' No validation added for the computed value.
            ''' </summary>
            Private Shared Sub _Laufzeit_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Integer = Nothing is 0, so if Laufzeit_Compute leaves result unassigned the property
            ''' reads 0 rather than being empty.
            ''' </summary>
            Private Shared Function _Laufzeit_ComputeValue(entity As ReOffKopf) As Integer
                Dim result As Integer = Nothing
                entity.Laufzeit_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' GesamtTotal is a computed, non-nullable Decimal.
            ''' </summary>
            Private Shared Sub _GesamtTotal_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._GesamtTotal, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _GesamtTotal_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Starts at 0D, because Nothing on a Decimal is zero. An untouched result therefore
            ''' shows a total of 0 instead of an empty value.
            ''' </summary>
            Private Shared Function _GesamtTotal_ComputeValue(entity As ReOffKopf) As Decimal
                Dim result As Decimal = Nothing
                entity.GesamtTotal_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' PatRecall is a computed, non-nullable Date.
            ''' </summary>
            Private Shared Sub _PatRecall_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Date).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._PatRecall, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _PatRecall_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Date = Nothing gives Date.MinValue, so that is what the property reads if
            ''' PatRecall_Compute does not assign result.
            ''' </summary>
            Private Shared Function _PatRecall_ComputeValue(entity As ReOffKopf) As Date
                Dim result As Date = Nothing
                entity.PatRecall_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' Abgelaufen is a computed String.
            ''' </summary>
            Private Shared Sub _Abgelaufen_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Abgelaufen, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _Abgelaufen_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to Abgelaufen_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _Abgelaufen_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.Abgelaufen_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' Typ is a stored String that appears after the computed properties but uses the full
            ''' storage pattern, with getter and setter.
            ''' </summary>
            Private Shared Sub _Typ_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._Typ, sf)
            End Sub

            ''' <summary>
            ''' False by default, so Typ stays editable as far as this helper is concerned.
            ''' </summary>
            Private Shared Function _Typ_ComputeIsReadOnly(entity As ReOffKopf) As Boolean
                Dim result As Boolean = Nothing
                Return result
            End Function

            ''' <summary>
            ''' No check restricts which strings Typ may hold.
            ''' </summary>
            Private Shared Sub _Typ_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Direct read from ImplementationEntity.
            ''' </summary>
            Private Shared Function _Typ_GetImplementationValue(Details As ReOffKopf.DetailsClass) As String
                Return Details.ImplementationEntity.Typ
            End Function

            ''' <summary>
            ''' Stored as given, including Nothing.
            ''' </summary>
            Private Shared Sub _Typ_SetImplementationValue(Details As ReOffKopf.DetailsClass, value As String)
                Details.ImplementationEntity.Typ = value
            End Sub

            ''' <summary>
            ''' Empty hook, so changing Typ triggers no recomputation of the SubtotBez values here.
            ''' </summary>
            Private Shared Sub _Typ_OnValueChanged(entity As ReOffKopf)
            End Sub

            ''' <summary>
            ''' SubtotBez1 to SubtotBez4 are four independent computed Strings, each with its own
            ''' slot and Compute method.
            ''' </summary>
            Private Shared Sub _SubtotBez1_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._SubtotBez1, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _SubtotBez1_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to SubtotBez1_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _SubtotBez1_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.SubtotBez1_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' Second computed subtotal label, handled exactly like SubtotBez1.
            ''' </summary>
            Private Shared Sub _SubtotBez2_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._SubtotBez2, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _SubtotBez2_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to SubtotBez2_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _SubtotBez2_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.SubtotBez2_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' Third computed subtotal label.
            ''' </summary>
            Private Shared Sub _SubtotBez3_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._SubtotBez3, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _SubtotBez3_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to SubtotBez3_Compute, starting from Nothing.
            ''' </summary>
            Private Shared Function _SubtotBez3_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.SubtotBez3_Compute(result)
                Return result
            End Function

            ''' <summary>
            ''' Fourth and last computed subtotal label.
            ''' </summary>
            Private Shared Sub _SubtotBez4_Stub(_callback As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String).Data), Details As ReOffKopf.DetailsClass, sf As Object)
                _callback(Details, Details._SubtotBez4, sf)
            End Sub

            ''' <summary>
            ''' No validation added.
            ''' </summary>
            Private Shared Sub _SubtotBez4_Validate(entity As ReOffKopf, results As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Delegates to SubtotBez4_Compute. The property reads Nothing if that method leaves
            ''' result unassigned.
            ''' </summary>
            Private Shared Function _SubtotBez4_ComputeValue(entity As ReOffKopf) As String
                Dim result As String = Nothing
                entity.SubtotBez4_Compute(result)
                Return result
            End Function

        End Class

    End Class

End Class
