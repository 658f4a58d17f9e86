' Supplies the per-property hooks of a Patient entity built on the LightSwitch EntityObject and
' EntityDetails base types, held as shared methods of the nested PropertySetProperties class. For
' most storage properties the same group appears: a stub that hands the property's storage field
' to a caller-supplied callback, a read-only check, a validation hook, a getter and a setter that
' forward to the entity's ImplementationEntity, and a change hook. Values go in through a
' SetImplementationValue method to a member of the same name on ImplementationEntity, and come
' back out through the matching GetImplementationValue. The methods keep no state of their own and
' work only on the DetailsClass or Patient passed in. Every read-only check returns False and
' every validation and change hook is empty, so nothing here blocks, rejects or reacts to an edit.
' Only the two Date-typed setters change a value, by passing it through the framework's
' TruncateDate helper before it is stored.
Partial Public NotInheritable Class Patient
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, LightSwitchApplication.Patient.DetailsClass.IImplementation, LightSwitchApplication.Patient.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass))

        Partial Friend Class PropertySetProperties

#Region "Vorname"
            ''' <summary>
            ''' Empty change hook. When this property's value changes nothing else runs, so no other
            ''' property is recomputed or cleared in response. Any follow-up logic would go in this
            ''' body, which receives the Patient whose value changed.
            ''' </summary>
            Private Shared Sub _e_Vorname_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Name"
            ''' <summary>
            ''' Invokes the callback once, passing the details object, that object's storage field
            ''' for this property, and sf unchanged. The callback's type fixes the field as an
            ''' EntityStorageProperty Data over String, so if the property's type changes, the field
            ''' and this signature must change together.
            ''' </summary>
            Private Shared Sub _e_Name_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Name, sf)
            End Sub
            ''' <summary>
            ''' Reports whether the property is read-only for the given Patient. result starts as
            ''' False and is never reassigned, so the answer is False for any entity, whether new or
            ''' loaded. To make this conditional, assign result from e before the Return.
            ''' </summary>
            Private Shared Function _e_Name_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Receives the entity and a results builder but adds nothing to r, so this hook never
            ''' produces a validation error for the property. An empty string or Nothing passes as
            ''' far as this code is concerned.
            ''' </summary>
            Private Shared Sub _e_Name_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Reads the value directly from the ImplementationEntity behind d without converting
            ''' it, so the caller sees exactly what the setter last stored or what the entity was
            ''' loaded with.
            ''' </summary>
            Private Shared Function _e_Name_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.e_Name
            End Function
            ''' <summary>
            ''' Writes v to the ImplementationEntity unchanged. Nothing, an empty string or a very
            ''' long string is stored as given, because no trimming or length check happens here.
            ''' </summary>
            Private Shared Sub _e_Name_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.e_Name = v
            End Sub
            ''' <summary>
            ''' Empty: a new name value triggers no further work.
            ''' </summary>
            Private Shared Sub _e_Name_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub
#End Region

#Region "Adresse"
            ''' <summary>
            ''' Performs the same hand-off as the other stubs, but with d._e_Adresse. When a region
            ''' is copied for a new property, this field and the member names in the getter and
            ''' setter must all be renamed. Otherwise the callback and the storage would still point
            ''' at the old property.
            ''' </summary>
            Private Shared Sub _e_Adresse_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Adresse, sf)
            End Sub
            ''' <summary>
            ''' Returns False for every Patient passed in. e is never read, so it is not
            ''' dereferenced here.
            ''' </summary>
            Private Shared Function _e_Adresse_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty: an address of any length or content, including Nothing, raises no error from
            ''' this hook.
            ''' </summary>
            Private Shared Sub _e_Adresse_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Returns ImplementationEntity.e_Adresse only. e_Adresse1 is a separate member and is
            ''' never read here.
            ''' </summary>
            Private Shared Function _e_Adresse_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.e_Adresse
            End Function
            ''' <summary>
            ''' Leaves e_Adresse1 as it was, because the two address properties are stored
            ''' independently of each other.
            ''' </summary>
            Private Shared Sub _e_Adresse_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.e_Adresse = v
            End Sub
            Private Shared Sub _e_Adresse_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Adresse1"
            ''' <summary>
            ''' Passes d._e_Adresse1, not d._e_Adresse. The two stubs differ only in this field, so
            ''' a wrong field here would make the callback operate on the other address property.
            ''' </summary>
            Private Shared Sub _e_Adresse1_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Adresse1, sf)
            End Sub
            ''' <summary>
            ''' Always False. The property stays editable whatever e_Adresse holds, because no other
            ''' property of e is consulted.
            ''' </summary>
            Private Shared Function _e_Adresse1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Adds nothing to r, so no rule here ties this property to e_Adresse.
            ''' </summary>
            Private Shared Sub _e_Adresse1_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Reads e_Adresse1 without conversion.
            ''' </summary>
            Private Shared Function _e_Adresse1_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.e_Adresse1
            End Function
            ''' <summary>
            ''' Stores v as given. Setting this property does not alter e_Adresse.
            ''' </summary>
            Private Shared Sub _e_Adresse1_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.e_Adresse1 = v
            End Sub
            Private Shared Sub _e_Adresse1_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Tel_Privat"
            ''' <summary>
            ''' Hands d._e_Tel_Privat to the callback. The Data type is String, so the stored value
            ''' is text rather than a number.
            ''' </summary>
            Private Shared Sub _e_Tel_Privat_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Tel_Privat, sf)
            End Sub
            ''' <summary>
            ''' Returns False on every call. result is a local, so nothing is cached between calls.
            ''' </summary>
            Private Shared Function _e_Tel_Privat_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty, so no phone-number format is enforced. For example, "abc" passes this hook
            ''' and the setter below stores it as given.
            ''' </summary>
            Private Shared Sub _e_Tel_Privat_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _e_Tel_Privat_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns the stored text unchanged.
                Return d.ImplementationEntity.e_Tel_Privat
            End Function
            Private Shared Sub _e_Tel_Privat_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stored as String, so leading zeros or a plus sign in a number survive. No
                ' numeric conversion takes place.
                d.ImplementationEntity.e_Tel_Privat = v
            End Sub
            Private Shared Sub _e_Tel_Privat_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Tel_Ges"
            ''' <summary>
            ''' Follows the Tel_Privat stub but uses its own field, d._e_Tel_Ges. The two telephone
            ''' values never share storage.
            ''' </summary>
            Private Shared Sub _e_Tel_Ges_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Tel_Ges, sf)
            End Sub
            ''' <summary>
            ''' False regardless of the entity's other values.
            ''' </summary>
            Private Shared Function _e_Tel_Ges_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Adds nothing to r, so an empty value is allowed.
            ''' </summary>
            Private Shared Sub _e_Tel_Ges_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _e_Tel_Ges_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Reads e_Tel_Ges directly.
                Return d.ImplementationEntity.e_Tel_Ges
            End Function
            Private Shared Sub _e_Tel_Ges_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes only e_Tel_Ges. e_Tel_Privat is unaffected.
                d.ImplementationEntity.e_Tel_Ges = v
            End Sub
            ''' <summary>
            ''' Empty, so a change here is neither copied to Tel_Privat nor clears it.
            ''' </summary>
            Private Shared Sub _e_Tel_Ges_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Fax"
            ''' <summary>
            ''' Passes the Fax storage field, d._e_Fax, together with d and sf to the callback.
            ''' </summary>
            Private Shared Sub _e_Fax_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Fax, sf)
            End Sub
            Private Shared Function _e_Fax_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' No format or length rule applies, so any string, including Nothing, passes.
            ''' </summary>
            Private Shared Sub _e_Fax_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _e_Fax_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns e_Fax as stored.
                Return d.ImplementationEntity.e_Fax
            End Function
            Private Shared Sub _e_Fax_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v without alteration.
                d.ImplementationEntity.e_Fax = v
            End Sub
            Private Shared Sub _e_Fax_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Handy"
            ''' <summary>
            ''' Passes d._e_Handy to the callback. The String Data type matches the getter and
            ''' setter below.
            ''' </summary>
            Private Shared Sub _e_Handy_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Handy, sf)
            End Sub
            Private Shared Function _e_Handy_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty: no number format is checked for this property.
            ''' </summary>
            Private Shared Sub _e_Handy_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _e_Handy_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns e_Handy as stored.
                Return d.ImplementationEntity.e_Handy
            End Function
            Private Shared Sub _e_Handy_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes v as given. Any text is accepted because nothing converts or checks it.
                d.ImplementationEntity.e_Handy = v
            End Sub
            Private Shared Sub _e_Handy_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Email"
            ''' <summary>
            ''' Passes d._e_Email to the callback with the same argument order as every other stub:
            ''' details object, field, sf.
            ''' </summary>
            Private Shared Sub _e_Email_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Email, sf)
            End Sub
            Private Shared Function _e_Email_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Performs no address syntax check. A value without "@" passes, because this hook adds
            ''' nothing to r.
            ''' </summary>
            Private Shared Sub _e_Email_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _e_Email_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns e_Email unchanged.
                Return d.ImplementationEntity.e_Email
            End Function
            Private Shared Sub _e_Email_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v exactly as received, with no trimming or case change.
                d.ImplementationEntity.e_Email = v
            End Sub
            ''' <summary>
            ''' Empty: changing this value has no side effects here.
            ''' </summary>
            Private Shared Sub _e_Email_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_Datum"
            ''' <summary>
            ''' The callback's Data type here is Nullable(Of System.DateTime), which matches the
            ''' getter and setter's Nullable(Of Date), because Date is the Visual Basic name for
            ''' System.DateTime.
            ''' </summary>
            Private Shared Sub _Recall_Datum_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.Nullable(Of System.DateTime)).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_Datum, sf)
            End Sub
            ''' <summary>
            ''' Always False. The date can be edited whatever the other Recall values hold.
            ''' </summary>
            Private Shared Function _Recall_Datum_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Performs no range check on the date, so a value far in the past or future passes
            ''' this hook.
            ''' </summary>
            Private Shared Sub _Recall_Datum_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_Datum_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As Global.System.Nullable(Of Date)
                ' Returns the stored Nullable(Of Date) as it is. After a set, that is the
                ' TruncateDate result rather than the raw argument, so callers must handle a
                ' result with HasValue False.
                Return d.ImplementationEntity.Recall_Datum
            End Function
            Private Shared Sub _Recall_Datum_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Date))
                ' Routes v through the shared TruncateDate helper of BusinessDetails, closed over
                ' Patient and its DetailsClass, before storing it. The stored value is therefore
                ' the helper's output, not necessarily the exact value passed in. A Nothing v is
                ' also handed to the helper rather than being stored directly.
                d.ImplementationEntity.Recall_Datum = Global.Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of Global.LightSwitchApplication.Patient, Global.LightSwitchApplication.Patient.DetailsClass).TruncateDate(v)
            End Sub
            ''' <summary>
            ''' Empty: setting the date does not update Recall_letzter_Termin or any other Recall
            ''' value.
            ''' </summary>
            Private Shared Sub _Recall_Datum_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_Zeit"
            ''' <summary>
            ''' Although it sits beside the date properties, this property is String-typed, as the
            ''' callback's Data type and the getter and setter show.
            ''' </summary>
            Private Shared Sub _Recall_Zeit_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_Zeit, sf)
            End Sub
            Private Shared Function _Recall_Zeit_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty, so any text, including Nothing, is accepted.
            ''' </summary>
            Private Shared Sub _Recall_Zeit_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_Zeit_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns the stored text without parsing it.
                Return d.ImplementationEntity.Recall_Zeit
            End Function
            Private Shared Sub _Recall_Zeit_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stored verbatim. Unlike the two Date setters, there is no TruncateDate call, so
                ' text such as "09:30" keeps every character.
                d.ImplementationEntity.Recall_Zeit = v
            End Sub
            Private Shared Sub _Recall_Zeit_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_Typ"
            ''' <summary>
            ''' Hands d._Recall_Typ to the callback. This property is also a String.
            ''' </summary>
            Private Shared Sub _Recall_Typ_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_Typ, sf)
            End Sub
            Private Shared Function _Recall_Typ_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Accepts any string, because no fixed list of allowed values is enforced here.
            ''' </summary>
            Private Shared Sub _Recall_Typ_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_Typ_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns Recall_Typ unchanged.
                Return d.ImplementationEntity.Recall_Typ
            End Function
            Private Shared Sub _Recall_Typ_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes v as given. Case and spacing are preserved.
                d.ImplementationEntity.Recall_Typ = v
            End Sub
            Private Shared Sub _Recall_Typ_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_Periode_in_Tagen"
            ''' <summary>
            ''' Uses a Data type over Nullable(Of Integer), which matches the getter and setter
            ''' signatures below. The three must change type together.
            ''' </summary>
            Private Shared Sub _Recall_Periode_in_Tagen_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.Nullable(Of Integer)).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_Periode_in_Tagen, sf)
            End Sub
            ''' <summary>
            ''' False for every entity, so the value stays editable.
            ''' </summary>
            Private Shared Function _Recall_Periode_in_Tagen_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Performs no range check. 0, a negative number such as -7, and Integer.MaxValue all
            ''' pass this hook unchanged.
            ''' </summary>
            Private Shared Sub _Recall_Periode_in_Tagen_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_Periode_in_Tagen_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As Global.System.Nullable(Of Integer)
                ' Returns Nullable(Of Integer), so callers must handle a result without a value
                ' (HasValue False) before using it in arithmetic.
                Return d.ImplementationEntity.Recall_Periode_in_Tagen
            End Function
            Private Shared Sub _Recall_Periode_in_Tagen_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                ' Passes v through without a default, so this code does not replace Nothing with
                ' 0.
                d.ImplementationEntity.Recall_Periode_in_Tagen = v
            End Sub
            Private Shared Sub _Recall_Periode_in_Tagen_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_wie_oft"
            ''' <summary>
            ''' Passes d._Recall_wie_oft to the callback, with a Data type over Nullable(Of
            ''' Integer).
            ''' </summary>
            Private Shared Sub _Recall_wie_oft_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.Nullable(Of Integer)).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_wie_oft, sf)
            End Sub
            ''' <summary>
            ''' Returns False and does not read e.
            ''' </summary>
            Private Shared Function _Recall_wie_oft_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty: a count of 0 or a negative count is not rejected here.
            ''' </summary>
            Private Shared Sub _Recall_wie_oft_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_wie_oft_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As Global.System.Nullable(Of Integer)
                ' Returns the stored nullable count unchanged.
                Return d.ImplementationEntity.Recall_wie_oft
            End Function
            Private Shared Sub _Recall_wie_oft_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                ' Assigns v directly, with no clamping; for example, v = -1 is stored as -1.
                d.ImplementationEntity.Recall_wie_oft = v
            End Sub
            Private Shared Sub _Recall_wie_oft_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_letzter_Termin"
            ''' <summary>
            ''' Declares Nullable(Of Date) where the Recall_Datum stub writes Nullable(Of
            ''' System.DateTime). Both name the same type, so the two date stubs take identical
            ''' callback types.
            ''' </summary>
            Private Shared Sub _Recall_letzter_Termin_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.Nullable(Of Date)).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_letzter_Termin, sf)
            End Sub
            ''' <summary>
            ''' Returns False, so the value can be edited even when Recall_Datum is empty.
            ''' </summary>
            Private Shared Function _Recall_letzter_Termin_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Performs no check against Recall_Datum, so this date may be later or earlier than
            ''' it.
            ''' </summary>
            Private Shared Sub _Recall_letzter_Termin_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_letzter_Termin_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As Global.System.Nullable(Of Date)
                ' Returns the stored value. After a set, it is whatever TruncateDate produced.
                Return d.ImplementationEntity.Recall_letzter_Termin
            End Function
            Private Shared Sub _Recall_letzter_Termin_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Date))
                ' Applies the same TruncateDate step as the Recall_Datum setter. Both Date setters
                ' should keep this step so that the two date properties are normalised alike.
                d.ImplementationEntity.Recall_letzter_Termin = Global.Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of Global.LightSwitchApplication.Patient, Global.LightSwitchApplication.Patient.DetailsClass).TruncateDate(v)
            End Sub
            ''' <summary>
            ''' Empty: no other property is derived from this date here.
            ''' </summary>
            Private Shared Sub _Recall_letzter_Termin_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "Recall_wie"
            ''' <summary>
            ''' Passes d._Recall_wie to the callback. Its value is a nullable integer, and no
            ''' meaning for particular numbers is defined here.
            ''' </summary>
            Private Shared Sub _Recall_wie_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.Nullable(Of Integer)).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Recall_wie, sf)
            End Sub
            Private Shared Function _Recall_wie_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Adds nothing to r, so any integer or Nothing passes.
            ''' </summary>
            Private Shared Sub _Recall_wie_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _Recall_wie_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As Global.System.Nullable(Of Integer)
                ' Returns Recall_wie without mapping it to any other type.
                Return d.ImplementationEntity.Recall_wie
            End Function
            Private Shared Sub _Recall_wie_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                ' Stores v directly. A value such as 99 is kept even though no set of allowed
                ' values is checked.
                d.ImplementationEntity.Recall_wie = v
            End Sub
            Private Shared Sub _Recall_wie_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Anrede"
            ''' <summary>
            ''' Begins the ag_ group. These properties are stored in ag_ members of
            ''' ImplementationEntity, apart from the e_ members above. This stub passes
            ''' d._ag_Anrede.
            ''' </summary>
            Private Shared Sub _ag_Anrede_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Anrede, sf)
            End Sub
            Private Shared Function _ag_Anrede_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty, so any text is accepted.
            ''' </summary>
            Private Shared Sub _ag_Anrede_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Anrede_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Reads ag_Anrede directly.
                Return d.ImplementationEntity.ag_Anrede
            End Function
            Private Shared Sub _ag_Anrede_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes v to ag_Anrede without change.
                d.ImplementationEntity.ag_Anrede = v
            End Sub
            Private Shared Sub _ag_Anrede_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Titel"
            ''' <summary>
            ''' Passes d._ag_Titel to the callback, with a String Data type.
            ''' </summary>
            Private Shared Sub _ag_Titel_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Titel, sf)
            End Sub
            Private Shared Function _ag_Titel_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Adds nothing to r, so an empty value is allowed.
            ''' </summary>
            Private Shared Sub _ag_Titel_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Titel_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns ag_Titel unchanged.
                Return d.ImplementationEntity.ag_Titel
            End Function
            Private Shared Sub _ag_Titel_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v exactly as given.
                d.ImplementationEntity.ag_Titel = v
            End Sub
            Private Shared Sub _ag_Titel_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Briefanrede"
            ''' <summary>
            ''' Passes d._ag_Briefanrede. Nothing here derives this value from ag_Anrede or
            ''' ag_Titel.
            ''' </summary>
            Private Shared Sub _ag_Briefanrede_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Briefanrede, sf)
            End Sub
            Private Shared Function _ag_Briefanrede_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty: this value is not required to be consistent with ag_Anrede.
            ''' </summary>
            Private Shared Sub _ag_Briefanrede_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Briefanrede_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.ag_Briefanrede
            End Function
            Private Shared Sub _ag_Briefanrede_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v as given. The value is never built from other fields in this code.
                d.ImplementationEntity.ag_Briefanrede = v
            End Sub
            Private Shared Sub _ag_Briefanrede_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Name"
            ''' <summary>
            ''' The storage field d._ag_Name is distinct from d._e_Name, so the two name properties
            ''' never share a value.
            ''' </summary>
            Private Shared Sub _ag_Name_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Name, sf)
            End Sub
            ''' <summary>
            ''' Returns False regardless of e.
            ''' </summary>
            Private Shared Function _ag_Name_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            Private Shared Sub _ag_Name_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Name_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Reads ag_Name only. e_Name is not consulted.
                Return d.ImplementationEntity.ag_Name
            End Function
            Private Shared Sub _ag_Name_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes only ag_Name. e_Name on the same entity is untouched.
                d.ImplementationEntity.ag_Name = v
            End Sub
            Private Shared Sub _ag_Name_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_vorname"
            ''' <summary>
            ''' Visual Basic matches identifiers without regard to case, so the lowercase spelling
            ''' in d._ag_vorname and ag_vorname binds to a member of that name whatever casing it
            ''' was declared with.
            ''' </summary>
            Private Shared Sub _ag_vorname_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_vorname, sf)
            End Sub
            Private Shared Function _ag_vorname_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty, so a missing value is allowed.
            ''' </summary>
            Private Shared Sub _ag_vorname_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_vorname_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns ag_vorname unchanged.
                Return d.ImplementationEntity.ag_vorname
            End Function
            Private Shared Sub _ag_vorname_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v as given.
                d.ImplementationEntity.ag_vorname = v
            End Sub
            Private Shared Sub _ag_vorname_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Adresse"
            ''' <summary>
            ''' Passes d._ag_Adresse to the callback. It is independent of d._e_Adresse.
            ''' </summary>
            Private Shared Sub _ag_Adresse_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Adresse, sf)
            End Sub
            Private Shared Function _ag_Adresse_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Adds no error for any address text.
            ''' </summary>
            Private Shared Sub _ag_Adresse_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Adresse_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Reads ag_Adresse only. ag_Adresse1 is a separate member.
                Return d.ImplementationEntity.ag_Adresse
            End Function
            Private Shared Sub _ag_Adresse_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes ag_Adresse and leaves ag_Adresse1 as it was.
                d.ImplementationEntity.ag_Adresse = v
            End Sub
            Private Shared Sub _ag_Adresse_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Adresse1"
            ''' <summary>
            ''' Passes d._ag_Adresse1, not d._ag_Adresse. A mix-up here would bind the callback to
            ''' the other address line.
            ''' </summary>
            Private Shared Sub _ag_Adresse1_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Adresse1, sf)
            End Sub
            Private Shared Function _ag_Adresse1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty: no rule links this property to ag_Adresse.
            ''' </summary>
            Private Shared Sub _ag_Adresse1_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Adresse1_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                ' Returns ag_Adresse1 unchanged.
                Return d.ImplementationEntity.ag_Adresse1
            End Function
            Private Shared Sub _ag_Adresse1_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v as given.
                d.ImplementationEntity.ag_Adresse1 = v
            End Sub
            Private Shared Sub _ag_Adresse1_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Tel1"
            ''' <summary>
            ''' Passes d._ag_Tel1. This number is stored separately from ag_Tel2 and from the e_
            ''' telephone fields.
            ''' </summary>
            Private Shared Sub _ag_Tel1_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Tel1, sf)
            End Sub
            Private Shared Function _ag_Tel1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' No format check, so any text passes.
            ''' </summary>
            Private Shared Sub _ag_Tel1_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Tel1_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.ag_Tel1
            End Function
            Private Shared Sub _ag_Tel1_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes only ag_Tel1.
                d.ImplementationEntity.ag_Tel1 = v
            End Sub
            Private Shared Sub _ag_Tel1_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Tel2"
            ''' <summary>
            ''' Passes d._ag_Tel2, with the same String Data type as ag_Tel1.
            ''' </summary>
            Private Shared Sub _ag_Tel2_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Tel2, sf)
            End Sub
            Private Shared Function _ag_Tel2_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty, so a value identical to ag_Tel1 is not flagged.
            ''' </summary>
            Private Shared Sub _ag_Tel2_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Tel2_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.ag_Tel2
            End Function
            Private Shared Sub _ag_Tel2_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Writes only ag_Tel2. ag_Tel1 keeps its value.
                d.ImplementationEntity.ag_Tel2 = v
            End Sub
            Private Shared Sub _ag_Tel2_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Fax"
            ''' <summary>
            ''' Passes d._ag_Fax to the callback.
            ''' </summary>
            Private Shared Sub _ag_Fax_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Fax, sf)
            End Sub
            Private Shared Function _ag_Fax_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Adds nothing to r, so any text or Nothing passes.
            ''' </summary>
            Private Shared Sub _ag_Fax_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Fax_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.ag_Fax
            End Function
            Private Shared Sub _ag_Fax_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v unchanged.
                d.ImplementationEntity.ag_Fax = v
            End Sub
            Private Shared Sub _ag_Fax_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Handy"
            ''' <summary>
            ''' Passes d._ag_Handy to the callback.
            ''' </summary>
            Private Shared Sub _ag_Handy_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Handy, sf)
            End Sub
            Private Shared Function _ag_Handy_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' Empty: the number format is not checked.
            ''' </summary>
            Private Shared Sub _ag_Handy_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            Private Shared Function _ag_Handy_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.ag_Handy
            End Function
            Private Shared Sub _ag_Handy_SetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal v As String)
                ' Stores v as given.
                d.ImplementationEntity.ag_Handy = v
            End Sub
            Private Shared Sub _ag_Handy_OnValueChanged(ByVal e As LightSwitchApplication.Patient)
            End Sub

#End Region

#Region "ag_Email"
            ''' <summary>
            ''' Passes d._ag_Email to the callback, with the same argument order as every other
            ''' stub.
            ''' </summary>
            Private Shared Sub _ag_Email_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.Patient.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.Patient, LightSwitchApplication.Patient.DetailsClass, System.String).Data), ByVal d As LightSwitchApplication.Patient.DetailsClass, ByVal sf As Object)
                c(d, d._ag_Email, sf)
            End Sub
            ''' <summary>
            ''' Returns False for any entity, so this value is always reported as editable.
            ''' </summary>
            Private Shared Function _ag_Email_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Patient) As Boolean
                Dim result As Boolean = False
                Return result
            End Function
            ''' <summary>
            ''' No address syntax check. Any text passes this hook.
            ''' </summary>
            Private Shared Sub _ag_Email_Validate(ByVal e As LightSwitchApplication.Patient, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            ''' <summary>
            ''' Returns ag_Email from the ImplementationEntity without conversion.
            ''' </summary>
            Private Shared Function _ag_Email_GetImplementationValue(ByVal d As LightSwitchApplication.Patient.DetailsClass) As String
                Return d.ImplementationEntity.ag_Email
            End Function

#End Region
        End Class
    End Class
End Class
