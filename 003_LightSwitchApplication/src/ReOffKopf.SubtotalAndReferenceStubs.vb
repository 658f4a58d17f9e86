' Connects the ReOffKopf entity's computed subtotals, its single-entity references and its
' ReOffPos collection to the LightSwitch details framework through shared helper routines that the
' framework calls with a details instance or an entity. Eight computed properties, two of type
' String and six of type Decimal, get their values by letting the entity's own Compute methods
' fill a local variable that is then returned. Six reference properties read and write the related
' entity through the base details class, which moves between the storage-side
' IEntityImplementation object held by ImplementationEntity and the public entity type.
' IImplementation lists the storage-side members that these accessors reach by name, so renaming a
' member there breaks the matching accessor.
Partial Public NotInheritable Class ReOffKopf
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass, ReOffKopf.DetailsClass.IImplementation, ReOffKopf.DetailsClass.PropertySet, _
            Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ReOffKopf, ReOffKopf.DetailsClass), _
            Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ReOffKopf, ReOffKopf.DetailsClass))

        Partial Friend Class PropertySetProperties

            ''' <summary>
            ''' Hands the framework's callback the SubtotBez5 data slot of the given details
            ''' instance, together with the caller's state object sf, so that one shared routine can
            ''' serve every ReOffKopf instance.
            ''' </summary>
            Private Shared Sub _SubtotBez5_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                ' The arguments go in the callback's parameter order: details, data, state.
                ' Passing another property's field here would make the framework work on the wrong
                ' slot.
                c(d, d._SubtotBez5, sf)
            End Sub

            ''' <summary>
            ''' Leaves r untouched, so SubtotBez5 adds no validation results of its own.
            ''' </summary>
            Private Shared Sub _SubtotBez5_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Supplies the SubtotBez5 value whenever the framework evaluates the computed
            ''' property. The result is whatever the entity's SubtotBez5_Compute leaves in retVal.
            ''' </summary>
            Private Shared Function _SubtotBez5_ComputeValue(e As ReOffKopf) As String
                ' Starting from Nothing means the result is a null reference, not an empty string,
                ' if SubtotBez5_Compute does not assign it.
                Dim retVal As String = Nothing
                ' The entity instance e does the computation; this routine only carries the value
                ' back to the framework.
                e.SubtotBez5_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Same stub pattern as SubtotBez5, bound to the _SubtotBez6 slot.
            ''' </summary>
            Private Shared Sub _SubtotBez6_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, String).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotBez6, sf)
            End Sub

            Private Shared Sub _SubtotBez6_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' As with SubtotBez5, the string stays Nothing unless SubtotBez6_Compute assigns
            ''' retVal.
            ''' </summary>
            Private Shared Function _SubtotBez6_ComputeValue(e As ReOffKopf) As String
                Dim retVal As String = Nothing
                e.SubtotBez6_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Decimal counterpart of the string stubs. The slot is typed as
            ''' EntityComputedProperty(Of ..., Decimal).Data, so a callback written for string data
            ''' does not fit here.
            ''' </summary>
            Private Shared Sub _SubtotTP1_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotTP1, sf)
            End Sub

            ''' <summary>
            ''' Adds no rules to r, so SubtotTP1 never fails validation from this routine.
            ''' </summary>
            Private Shared Sub _SubtotTP1_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the Decimal subtotal produced by the entity's SubtotTP1_Compute.
            ''' </summary>
            Private Shared Function _SubtotTP1_ComputeValue(e As ReOffKopf) As Decimal
                ' Assigning Nothing to a Decimal gives 0D, so an unassigned subtotal reads as 0
                ' rather than as missing. For example, with SubtotTP1 left unset and SubtotTP2 =
                ' 12.5, their sum comes out as 12.5.
                Dim retVal As Decimal = Nothing
                e.SubtotTP1_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Stub for SubtotTP2, identical in shape to SubtotTP1 apart from the _SubtotTP2 field
            ''' it passes.
            ''' </summary>
            Private Shared Sub _SubtotTP2_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotTP2, sf)
            End Sub

            Private Shared Sub _SubtotTP2_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' SubtotTP2 defaults to 0 unless SubtotTP2_Compute sets retVal.
            ''' </summary>
            Private Shared Function _SubtotTP2_ComputeValue(e As ReOffKopf) As Decimal
                Dim retVal As Decimal = Nothing
                e.SubtotTP2_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Passes the _SubtotTP3 slot; the Decimal data type must match the callback's expected
            ''' type.
            ''' </summary>
            Private Shared Sub _SubtotTP3_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotTP3, sf)
            End Sub

            Private Shared Sub _SubtotTP3_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' SubtotTP3 likewise falls back to 0 when SubtotTP3_Compute leaves retVal alone.
            ''' </summary>
            Private Shared Function _SubtotTP3_ComputeValue(e As ReOffKopf) As Decimal
                Dim retVal As Decimal = Nothing
                e.SubtotTP3_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Stub for SubtotTP4, following the same details, data, state order.
            ''' </summary>
            Private Shared Sub _SubtotTP4_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotTP4, sf)
            End Sub

            Private Shared Sub _SubtotTP4_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Value routine for SubtotTP4, with the same 0 default.
            ''' </summary>
            Private Shared Function _SubtotTP4_ComputeValue(e As ReOffKopf) As Decimal
                Dim retVal As Decimal = Nothing
                e.SubtotTP4_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Stub for SubtotTP5; copying this block for a new subtotal means changing both the
            ''' method name and the field passed.
            ''' </summary>
            Private Shared Sub _SubtotTP5_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotTP5, sf)
            End Sub

            Private Shared Sub _SubtotTP5_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' SubtotTP5 delegates to SubtotTP5_Compute and returns 0 if that method sets nothing.
            ''' </summary>
            Private Shared Function _SubtotTP5_ComputeValue(e As ReOffKopf) As Decimal
                Dim retVal As Decimal = Nothing
                e.SubtotTP5_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Stub for SubtotTP6, the last computed property in this class.
            ''' </summary>
            Private Shared Sub _SubtotTP6_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Decimal).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._SubtotTP6, sf)
            End Sub

            Private Shared Sub _SubtotTP6_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' SubtotTP6 follows the same rule: its value comes from SubtotTP6_Compute, otherwise
            ''' it is 0.
            ''' </summary>
            Private Shared Function _SubtotTP6_ComputeValue(e As ReOffKopf) As Decimal
                Dim retVal As Decimal = Nothing
                e.SubtotTP6_Compute(retVal)
                Return retVal
            End Function

            ''' <summary>
            ''' Reference-property version of the stub. The slot is EntityReferenceProperty data for
            ''' the related Patient, so the framework reaches navigation state rather than a
            ''' computed value.
            ''' </summary>
            Private Shared Sub _Patient_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Patient).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._Patient, sf)
            End Sub

            ''' <summary>
            ''' Boolean Nothing is False, so this routine never marks Patient as read-only. The
            ''' other reference properties below return False the same way.
            ''' </summary>
            Private Shared Function _Patient_ComputeIsReadOnly(e As ReOffKopf) As Boolean
                Dim retVal As Boolean = Nothing
                Return retVal
            End Function

            ''' <summary>
            ''' Adds nothing to r, so the Patient reference is not checked here, even when no
            ''' patient is set.
            ''' </summary>
            Private Shared Sub _Patient_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw storage-side object stored on the implementation entity. It is typed
            ''' only as IEntityImplementation and is not converted to Patient.
            ''' </summary>
            Private Shared Function _Patient_GetCoreImplementationValue(d As ReOffKopf.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Patient
            End Function

            Private Shared Function _Patient_GetImplementationValue(d As ReOffKopf.DetailsClass) As Global.LightSwitchApplication.Patient
                ' Asks the base details class for the related entity as a Patient, passing Patient
                ' and the instance's _Patient data. This is the typed path, while
                ' _Patient_GetCoreImplementationValue gives the untyped one.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Patient, Global.LightSwitchApplication.Patient.DetailsClass)(Patient, d._Patient)
            End Function

            Private Shared Sub _Patient_SetImplementationValue(d As ReOffKopf.DetailsClass, v As Global.LightSwitchApplication.Patient)
                ' Gives the base class the property, its data, a setter lambda and the new value.
                ' The write to storage happens inside the lambda, which assigns ev to i.Patient
                ' when the base class invokes it.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Patient, Global.LightSwitchApplication.Patient.DetailsClass)( _
                    Patient, _
                    d._Patient, _
                    Sub(i, ev) i.Patient = ev, _
                    v)
            End Sub

            Private Shared Sub _Patient_Refresh(d As ReOffKopf.DetailsClass)
                ' Lets the base class refresh the Patient navigation property from the instance's
                ' _Patient data.
                d.RefreshNavigationProperty(Patient, d._Patient)
            End Sub

            ''' <summary>
            ''' Empty, so a change of Patient triggers no extra work on the entity here.
            ''' </summary>
            Private Shared Sub _Patient_OnValueChanged(e As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Stub for the ModusTarif reference, built the same way as the one for Patient.
            ''' </summary>
            Private Shared Sub _ModusTarif_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.ModusTarif).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._ModusTarif, sf)
            End Sub

            ''' <summary>
            ''' Always returns False, so ModusTarif is editable as far as this routine decides.
            ''' </summary>
            Private Shared Function _ModusTarif_ComputeIsReadOnly(e As ReOffKopf) As Boolean
                Dim retVal As Boolean = Nothing
                Return retVal
            End Function

            Private Shared Sub _ModusTarif_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _ModusTarif_GetCoreImplementationValue(d As ReOffKopf.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Untyped read of the ModusTarif object straight from ImplementationEntity.
                Return d.ImplementationEntity.ModusTarif
            End Function

            Private Shared Function _ModusTarif_GetImplementationValue(d As ReOffKopf.DetailsClass) As Global.LightSwitchApplication.ModusTarif
                ' Typed read through the base class, yielding a ModusTarif entity.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.ModusTarif, Global.LightSwitchApplication.ModusTarif.DetailsClass)(ModusTarif, d._ModusTarif)
            End Function

            Private Shared Sub _ModusTarif_SetImplementationValue(d As ReOffKopf.DetailsClass, v As Global.LightSwitchApplication.ModusTarif)
                ' The lambda targets i.ModusTarif. When this block is copied for a new reference,
                ' the lambda's target must change too, or writes land on the wrong member.
                d.SetImplementationValue(Of Global.LightSwitchApplication.ModusTarif, Global.LightSwitchApplication.ModusTarif.DetailsClass)( _
                    ModusTarif, _
                    d._ModusTarif, _
                    Sub(i, ev) i.ModusTarif = ev, _
                    v)
            End Sub

            Private Shared Sub _ModusTarif_Refresh(d As ReOffKopf.DetailsClass)
                ' Refreshes ModusTarif from the instance's _ModusTarif data.
                d.RefreshNavigationProperty(ModusTarif, d._ModusTarif)
            End Sub

            ''' <summary>
            ''' No side effect when ModusTarif changes.
            ''' </summary>
            Private Shared Sub _ModusTarif_OnValueChanged(e As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Stub for the MWST reference, passing the _MWST slot.
            ''' </summary>
            Private Shared Sub _MWST_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.MWST).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._MWST, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so this routine never locks MWST.
            ''' </summary>
            Private Shared Function _MWST_ComputeIsReadOnly(e As ReOffKopf) As Boolean
                Dim retVal As Boolean = Nothing
                Return retVal
            End Function

            Private Shared Sub _MWST_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _MWST_GetCoreImplementationValue(d As ReOffKopf.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the stored MWST object without conversion.
                Return d.ImplementationEntity.MWST
            End Function

            Private Shared Function _MWST_GetImplementationValue(d As ReOffKopf.DetailsClass) As Global.LightSwitchApplication.MWST
                ' Typed MWST read via the base class and the _MWST data.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.MWST, Global.LightSwitchApplication.MWST.DetailsClass)(MWST, d._MWST)
            End Function

            Private Shared Sub _MWST_SetImplementationValue(d As ReOffKopf.DetailsClass, v As Global.LightSwitchApplication.MWST)
                ' Writes go through the lambda onto i.MWST, under the base class's control.
                d.SetImplementationValue(Of Global.LightSwitchApplication.MWST, Global.LightSwitchApplication.MWST.DetailsClass)( _
                    MWST, _
                    d._MWST, _
                    Sub(i, ev) i.MWST = ev, _
                    v)
            End Sub

            Private Shared Sub _MWST_Refresh(d As ReOffKopf.DetailsClass)
                ' Refreshes the MWST navigation property.
                d.RefreshNavigationProperty(MWST, d._MWST)
            End Sub

            Private Shared Sub _MWST_OnValueChanged(e As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Stub for the Garant reference, passing the _Garant slot.
            ''' </summary>
            Private Shared Sub _Garant_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Garant).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._Garant, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so this routine never makes Garant read-only.
            ''' </summary>
            Private Shared Function _Garant_ComputeIsReadOnly(e As ReOffKopf) As Boolean
                Dim retVal As Boolean = Nothing
                Return retVal
            End Function

            ''' <summary>
            ''' Garant has no validation of its own here, so an empty Garant passes.
            ''' </summary>
            Private Shared Sub _Garant_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Garant_GetCoreImplementationValue(d As ReOffKopf.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Untyped Garant object from the implementation entity.
                Return d.ImplementationEntity.Garant
            End Function

            Private Shared Function _Garant_GetImplementationValue(d As ReOffKopf.DetailsClass) As Global.LightSwitchApplication.Garant
                ' Typed Garant read through the base class.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Garant, Global.LightSwitchApplication.Garant.DetailsClass)(Garant, d._Garant)
            End Function

            Private Shared Sub _Garant_SetImplementationValue(d As ReOffKopf.DetailsClass, v As Global.LightSwitchApplication.Garant)
                ' Setter lambda assigns i.Garant; the property and the data passed alongside must
                ' belong to the same reference.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Garant, Global.LightSwitchApplication.Garant.DetailsClass)( _
                    Garant, _
                    d._Garant, _
                    Sub(i, ev) i.Garant = ev, _
                    v)
            End Sub

            Private Shared Sub _Garant_Refresh(d As ReOffKopf.DetailsClass)
                ' Refreshes Garant from _Garant.
                d.RefreshNavigationProperty(Garant, d._Garant)
            End Sub

            Private Shared Sub _Garant_OnValueChanged(e As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Stub for the Zahlungskonditionen reference, passing the _Zahlungskonditionen slot.
            ''' </summary>
            Private Shared Sub _Zahlungskonditionen_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Zahlungskonditionen).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._Zahlungskonditionen, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so this routine never locks Zahlungskonditionen.
            ''' </summary>
            Private Shared Function _Zahlungskonditionen_ComputeIsReadOnly(e As ReOffKopf) As Boolean
                Dim retVal As Boolean = Nothing
                Return retVal
            End Function

            Private Shared Sub _Zahlungskonditionen_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Zahlungskonditionen_GetCoreImplementationValue(d As ReOffKopf.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Untyped Zahlungskonditionen object from ImplementationEntity.
                Return d.ImplementationEntity.Zahlungskonditionen
            End Function

            Private Shared Function _Zahlungskonditionen_GetImplementationValue(d As ReOffKopf.DetailsClass) As Global.LightSwitchApplication.Zahlungskonditionen
                ' Typed Zahlungskonditionen read through the base class.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Zahlungskonditionen, Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass)(Zahlungskonditionen, d._Zahlungskonditionen)
            End Function

            Private Shared Sub _Zahlungskonditionen_SetImplementationValue(d As ReOffKopf.DetailsClass, v As Global.LightSwitchApplication.Zahlungskonditionen)
                ' Setter lambda assigns i.Zahlungskonditionen when the base class applies the new
                ' value v.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Zahlungskonditionen, Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass)( _
                    Zahlungskonditionen, _
                    d._Zahlungskonditionen, _
                    Sub(i, ev) i.Zahlungskonditionen = ev, _
                    v)
            End Sub

            Private Shared Sub _Zahlungskonditionen_Refresh(d As ReOffKopf.DetailsClass)
                ' Refreshes Zahlungskonditionen from its data slot.
                d.RefreshNavigationProperty(Zahlungskonditionen, d._Zahlungskonditionen)
            End Sub

            Private Shared Sub _Zahlungskonditionen_OnValueChanged(e As ReOffKopf)
            End Sub

            ''' <summary>
            ''' Collection stub passing the _ReOffPosCollection slot. Unlike the references, the
            ''' collection has no setter, read-only or validation routine here.
            ''' </summary>
            Private Shared Sub _ReOffPosCollection_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.ReOffPos).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._ReOffPosCollection, sf)
            End Sub

            ''' <summary>
            ''' Typed sequence of the related ReOffPos entities, obtained from the base class using
            ''' the property and its _ReOffPosCollection data.
            ''' </summary>
            Private Shared Function _ReOffPosCollection_GetReferencedEntities(d As ReOffKopf.DetailsClass) As Global.System.Collections.Generic.IEnumerable(Of Global.LightSwitchApplication.ReOffPos)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.ReOffPos, Global.LightSwitchApplication.ReOffPos.DetailsClass)(ReOffPosCollection, d._ReOffPosCollection)
            End Function

            ''' <summary>
            ''' Untyped IEnumerable taken straight from the implementation entity. It matches the
            ''' ReadOnly ReOffPosCollection member of IImplementation.
            ''' </summary>
            Private Shared Function _ReOffPosCollection_GetEntityCollection(d As ReOffKopf.DetailsClass) As Global.System.Collections.IEnumerable
                Return d.ImplementationEntity.ReOffPosCollection
            End Function

            ''' <summary>
            ''' Stub for the Numbers reference, a single related entity handled like Patient.
            ''' </summary>
            Private Shared Sub _Numbers_Stub( _
                    c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffKopf.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, ReOffKopf.DetailsClass, Global.LightSwitchApplication.Numbers).Data), _
                    d As ReOffKopf.DetailsClass, sf As Object)
                c(d, d._Numbers, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so this routine never makes Numbers read-only.
            ''' </summary>
            Private Shared Function _Numbers_ComputeIsReadOnly(e As ReOffKopf) As Boolean
                Dim retVal As Boolean = Nothing
                Return retVal
            End Function

            Private Shared Sub _Numbers_Validate(e As ReOffKopf, r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Numbers_GetCoreImplementationValue(d As ReOffKopf.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Untyped Numbers object from the implementation entity.
                Return d.ImplementationEntity.Numbers
            End Function

            Private Shared Function _Numbers_GetImplementationValue(d As ReOffKopf.DetailsClass) As Global.LightSwitchApplication.Numbers
                ' Typed Numbers read through the base class.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Numbers, Global.LightSwitchApplication.Numbers.DetailsClass)(Numbers, d._Numbers)
            End Function

            Private Shared Sub _Numbers_SetImplementationValue(d As ReOffKopf.DetailsClass, v As Global.LightSwitchApplication.Numbers)
                ' Setter lambda assigns i.Numbers with the value v passed in.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Numbers, Global.LightSwitchApplication.Numbers.DetailsClass)( _
                    Numbers, _
                    d._Numbers, _
                    Sub(i, ev) i.Numbers = ev, _
                    v)
            End Sub

            Private Shared Sub _Numbers_Refresh(d As ReOffKopf.DetailsClass)
                ' Refreshes Numbers from _Numbers.
                d.RefreshNavigationProperty(Numbers, d._Numbers)
            End Sub

            ''' <summary>
            ''' No side effect when Numbers changes.
            ''' </summary>
            Private Shared Sub _Numbers_OnValueChanged(e As ReOffKopf)
            End Sub

        End Class

        ''' <summary>
        ''' Members that the storage-side object behind ImplementationEntity provides. Scalar
        ''' columns keep their CLR types, and each single reference appears as
        ''' IEntityImplementation.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Non-nullable Int32, so Id always holds a number, with 0 as its default.
            ''' </summary>
            Property Id As Global.System.Int32
            Property RowVersion As Global.System.Byte()
            ''' <summary>
            ''' Nullable(Of Int32), so RG_ID may have no value, unlike RechOff and Rechnung_An
            ''' below, which always hold an Int32.
            ''' </summary>
            Property RG_ID As Global.System.Nullable(Of Global.System.Int32)
            Property RechOff As Global.System.Int32
            Property Rechnung_An As Global.System.Int32
            ''' <summary>
            ''' Behandlung_von and Behandlung_bis are non-nullable DateTime, so an unset value is
            ''' DateTime.MinValue rather than missing.
            ''' </summary>
            Property Behandlung_von As Global.System.DateTime
            Property Behandlung_bis As Global.System.DateTime
            ''' <summary>
            ''' Three states are possible: True, False or no value. Readers must handle the empty
            ''' case.
            ''' </summary>
            Property Rechnung_abgeschlossen As Global.System.Nullable(Of Global.System.Boolean)
            Property Vers_Nummer As Global.System.String
            ''' <summary>
            ''' Unfalldatum may be empty, unlike the two Behandlung dates.
            ''' </summary>
            Property Unfalldatum As Global.System.Nullable(Of Global.System.DateTime)
            ''' <summary>
            ''' Tp_Wert and Anzahlung are Nullable(Of Decimal), unlike the computed SubtotTP values,
            ''' which are plain Decimal with 0 as their empty value.
            ''' </summary>
            Property Tp_Wert As Global.System.Nullable(Of Global.System.Decimal)
            Property Anzahlung As Global.System.Nullable(Of Global.System.Decimal)
            Property Typ As Global.System.String
            ''' <summary>
            ''' References are typed as IEntityImplementation, which is why the
            ''' _GetCoreImplementationValue routines return that type and the
            ''' _GetImplementationValue routines convert it.
            ''' </summary>
            Property Patient As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            Property ModusTarif As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            Property MWST As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            Property Garant As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            Property Zahlungskonditionen As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            ''' <summary>
            ''' ReadOnly, so the collection can be enumerated but not replaced through this
            ''' contract.
            ''' </summary>
            ReadOnly Property ReOffPosCollection As Global.System.Collections.IEnumerable
            ''' <summary>
            ''' Numbers comes after the collection in this list, but it is a single reference,
            ''' served by the _Numbers routines.
            ''' </summary>
            Property Numbers As Global.Microsoft.LightSwitch.Internal.IEntityImplementation

        End Interface

    End Class

End Class
