' Connects each stored property of the Patient entity to the LightSwitch details framework through
' a fixed set of shared helper routines per property, all held in the nested PropertySetProperties
' class. For each property, a Stub hands a framework callback the details object together with
' that property's storage field, so generic framework code can work on the field without knowing
' its name. Reading and writing the actual value goes through GetImplementationValue and
' SetImplementationValue, which reach the implementation entity behind the details object rather
' than the storage field. The read-only, validation and change hooks carry no logic here, so every
' property is editable, raises no property-level error and triggers no follow-up on change. Only
' the Geb_Datum setter alters a value on its way to storage.
Partial Public NotInheritable Class Patient
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Patient, Patient.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass, Patient.DetailsClass.IImplementation, Patient.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Patient, Patient.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Patient, Patient.DetailsClass))

        Partial Friend Class PropertySetProperties
            ''' <summary>
            ''' Passes the framework callback c three things: the details object d, d's storage
            ''' field for Id, and the state sf exactly as received. Generic framework code can then
            ''' act on any property's storage by choosing which Stub to call, and the Stub does no
            ''' work beyond picking the field. The field must match the EntityStorageProperty(Of
            ''' Patient, Patient.DetailsClass, Integer).Data type in c's signature, so changing Id's
            ''' type means changing this signature, the getter and the setter together.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            ''' <summary>
            ''' Reports whether Id is read-only for the given entity. result starts False and
            ''' nothing reassigns it before the return, so the answer is False for every Patient.
            ''' Because e is never read, even a Nothing argument yields False rather than an error.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' Property-level validation hook for Id. The body is empty, so nothing is added to the
            ''' results builder r and Id never produces a property error from here. Any rule written
            ''' here would report by adding an entry to r.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            ''' <summary>
            ''' Reads Id from d.ImplementationEntity, not from d._Id. The storage field that
            ''' _Id_Stub hands to the callback and the value returned here are reached by separate
            ''' paths.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As Patient.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            ''' <summary>
            ''' Writes v straight into the implementation entity with no range check, so 0 and
            ''' negative values are accepted as given. Because Integer is a value type, a caller
            ''' that passes Nothing stores 0.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v

            End Sub
            ''' <summary>
            ''' Change hook for Id. It is empty, so assigning Id triggers no follow-up in this
            ''' class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Has the same shape as _Id_Stub, but the storage property is typed Byte(), so the
            ''' callback works on an array-valued field.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Byte()).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' Empty body: an array of any length, including an empty array or Nothing, passes here
            ''' without an entry in r.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            ''' <summary>
            ''' Returns the array held by the implementation entity. Byte() is a reference type, so
            ''' the result can be Nothing.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Patient.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            ''' <summary>
            ''' Assigns v as received. Nothing replaces any existing value, and no length is
            ''' enforced, so a 0-byte array is also accepted.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v

            End Sub
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' The callback is typed with Global.System.Int32, while the getter and setter below
            ''' use Integer. In Visual Basic these are the same type, so the storage Data type and
            ''' the value the accessors move agree.
            ''' </summary>
            Private Shared Sub _Pat_id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Int32).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Pat_id, sf)
            End Sub
            ''' <summary>
            ''' result stays False, so this rule leaves Pat_id editable for all entities,
            ''' independently of Id.
            ''' </summary>
            Private Shared Function _Pat_id_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' No check ties Pat_id to Id or to any other Patient, so duplicates and 0 are not
            ''' rejected at this level.
            ''' </summary>
            Private Shared Sub _Pat_id_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Pat_id_GetImplementationValue(ByVal d As Patient.DetailsClass) As Integer
                Return d.ImplementationEntity.Pat_id
            End Function
            ''' <summary>
            ''' Stores v unchanged. Pat_id and Id are written through separate setters, so changing
            ''' one leaves the other as it was.
            ''' </summary>
            Private Shared Sub _Pat_id_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Pat_id = v

            End Sub
            Private Shared Sub _Pat_id_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' This is the first of the String properties. Most properties after this one follow
            ''' the identical String pattern and differ only in the storage field and implementation
            ''' property they touch.
            ''' </summary>
            Private Shared Sub _Anrede_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Anrede, sf)
            End Sub
            Private Shared Function _Anrede_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' The body is empty, so an empty string, Nothing or a string of any length passes
            ''' without an error being added to r.
            ''' </summary>
            Private Shared Sub _Anrede_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Anrede_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Anrede
            End Function
            ''' <summary>
            ''' Stores v without trimming, casing or a length limit, so leading spaces or an
            ''' over-long value reach the implementation entity unchanged.
            ''' </summary>
            Private Shared Sub _Anrede_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Anrede = v

            End Sub
            ''' <summary>
            ''' Empty change hook: setting Anrede does not update Briefanrede or any other field
            ''' from here.
            ''' </summary>
            Private Shared Sub _Anrede_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Has the same shape as _Anrede_Stub, and only the storage field d._Titel differs.
            ''' That difference is what lets the framework address Titel separately.
            ''' </summary>
            Private Shared Sub _Titel_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Titel, sf)
            End Sub
            ''' <summary>
            ''' Always returns False. Making Titel conditionally read-only would mean testing e and
            ''' assigning result before the return.
            ''' </summary>
            Private Shared Function _Titel_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Titel_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Titel_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Titel
            End Function
            Private Shared Sub _Titel_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Titel = v

            End Sub
            Private Shared Sub _Titel_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' The callback receives d._Briefanrede. That field is separate from _Anrede and
            ''' _e_Briefanrede, so the framework tracks each of these strings on its own.
            ''' </summary>
            Private Shared Sub _Briefanrede_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Briefanrede, sf)
            End Sub
            Private Shared Function _Briefanrede_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Briefanrede_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Briefanrede_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Briefanrede
            End Function
            Private Shared Sub _Briefanrede_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Writes v as given. No code here derives Briefanrede from Anrede, Titel or the
                ' names, so it holds exactly what was last set.
                d.ImplementationEntity.Briefanrede = v

            End Sub
            Private Shared Sub _Briefanrede_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Hands Nachname's storage field to the callback. The other Nachname routines here
            ''' never touch d._Nachname; they go through ImplementationEntity instead.
            ''' </summary>
            Private Shared Sub _Nachname_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Nachname, sf)
            End Sub
            Private Shared Function _Nachname_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' The body is empty, so a Patient with an empty or Nothing Nachname is accepted at
            ''' property level. A required-value rule would add an error to r here.
            ''' </summary>
            Private Shared Sub _Nachname_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Nachname_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Nachname
            End Function
            Private Shared Sub _Nachname_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' The assignment goes straight to the implementation entity. Because the
                ' OnValueChanged below is empty, nothing else in this class learns of the change.
                d.ImplementationEntity.Nachname = v

            End Sub
            Private Shared Sub _Nachname_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Vorname uses the same String storage shape. Its stub differs from _e_Vorname_Stub
            ''' only in the field passed, so the two are independent values.
            ''' </summary>
            Private Shared Sub _Vorname_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Vorname, sf)
            End Sub
            Private Shared Function _Vorname_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Vorname_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Vorname_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Vorname
            End Function
            ''' <summary>
            ''' Stores v as given. Nothing and "" both pass, and the value is not compared with
            ''' e_Vorname.
            ''' </summary>
            Private Shared Sub _Vorname_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Vorname = v

            End Sub
            Private Shared Sub _Vorname_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Adresse and Adresse1 have separate storage fields, and each stub names only its own,
            ''' so editing one never touches the other through this path.
            ''' </summary>
            Private Shared Sub _Adresse_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Adresse, sf)
            End Sub
            Private Shared Function _Adresse_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' No format or length check is made on Adresse; the empty body means r receives
            ''' nothing.
            ''' </summary>
            Private Shared Sub _Adresse_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Adresse_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Adresse
            End Function
            Private Shared Sub _Adresse_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Adresse = v

            End Sub
            Private Shared Sub _Adresse_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Gives Adresse1 its own callback target, d._Adresse1. The trailing 1 is part of the
            ''' property name and is used as is in every Adresse1 routine.
            ''' </summary>
            Private Shared Sub _Adresse1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Adresse1, sf)
            End Sub
            Private Shared Function _Adresse1_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Adresse1_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Adresse1_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Adresse1
            End Function
            Private Shared Sub _Adresse1_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Writes only ImplementationEntity.Adresse1. Eltern_Adresse_Verwenden is not
                ' consulted, so the address is stored whatever that flag holds.
                d.ImplementationEntity.Adresse1 = v

            End Sub
            Private Shared Sub _Adresse1_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Tel_Privat is a String, so a phone value keeps whatever characters and spacing the
            ''' caller supplied. None of its routines converts it to a number.
            ''' </summary>
            Private Shared Sub _Tel_Privat_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Tel_Privat, sf)
            End Sub
            Private Shared Function _Tel_Privat_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' No pattern check is made: letters, symbols or an empty value all pass without an
            ''' error in r.
            ''' </summary>
            Private Shared Sub _Tel_Privat_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Tel_Privat_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Tel_Privat
            End Function
            Private Shared Sub _Tel_Privat_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Tel_Privat = v

            End Sub
            Private Shared Sub _Tel_Privat_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' The name Tel_Geschäft contains a non-ASCII letter, which Visual Basic allows in
            ''' identifiers. Every routine for this property must spell it the same way to bind to
            ''' the same storage field and implementation property.
            ''' </summary>
            Private Shared Sub _Tel_Geschäft_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Tel_Geschäft, sf)
            End Sub
            Private Shared Function _Tel_Geschäft_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Tel_Geschäft_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Tel_Geschäft_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Tel_Geschäft
            End Function
            Private Shared Sub _Tel_Geschäft_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Stores v unchanged, independently of Tel_Privat, Fax and Handy.
                d.ImplementationEntity.Tel_Geschäft = v

            End Sub
            Private Shared Sub _Tel_Geschäft_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Follows the String stub pattern for Fax: the callback receives d._Fax, and sf is
            ''' passed on exactly as the other stubs pass theirs.
            ''' </summary>
            Private Shared Sub _Fax_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Fax, sf)
            End Sub
            Private Shared Function _Fax_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Fax_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Fax_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Fax
            End Function
            Private Shared Sub _Fax_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' v is not normalised, so two Fax values that differ only in spacing remain
                ' different strings.
                d.ImplementationEntity.Fax = v

            End Sub
            Private Shared Sub _Fax_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Stub for Handy. Like every stub here it returns nothing itself; any effect comes
            ''' from what c does with the field.
            ''' </summary>
            Private Shared Sub _Handy_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Handy, sf)
            End Sub
            Private Shared Function _Handy_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' The validator is empty, and r is never written, so duplicate Handy values across
            ''' patients are not detected here.
            ''' </summary>
            Private Shared Sub _Handy_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Handy_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Handy
            End Function
            Private Shared Sub _Handy_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Handy = v

            End Sub
            Private Shared Sub _Handy_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Email is carried as a plain String storage property, and none of its routines checks
            ''' for an address format.
            ''' </summary>
            Private Shared Sub _Email_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Email, sf)
            End Sub
            Private Shared Function _Email_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' With no rule here, "abc" and "" are both accepted as Email values, since r gets no
            ''' entries.
            ''' </summary>
            Private Shared Sub _Email_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Email_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Email
            End Function
            Private Shared Sub _Email_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Stores v exactly, so mixed casing is kept as supplied.
                d.ImplementationEntity.Email = v

            End Sub
            Private Shared Sub _Email_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Geb_Datum is typed Nullable(Of DateTime), so its storage field can hold a date-time
            ''' value or no value at all. The callback's Data type must carry that nullable type.
            ''' </summary>
            Private Shared Sub _Geb_Datum_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Global.System.DateTime)).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Geb_Datum, sf)
            End Sub
            Private Shared Function _Geb_Datum_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' The validator is empty and enforces no range, so a future or very early Geb_Datum is
            ''' not rejected here.
            ''' </summary>
            Private Shared Sub _Geb_Datum_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            ''' <summary>
            ''' Returns the nullable value from the implementation entity. Nothing is a legal
            ''' result, so callers must check HasValue before reading Value.
            ''' </summary>
            Private Shared Function _Geb_Datum_GetImplementationValue(ByVal d As Patient.DetailsClass) As Global.System.Nullable(Of Global.System.DateTime)
                Return d.ImplementationEntity.Geb_Datum
            End Function
            Private Shared Sub _Geb_Datum_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Global.System.DateTime))
                ' Unlike every other setter in this class, this one transforms its input: v goes
                ' through BusinessDetails(Of Patient, Patient.DetailsClass).TruncateDate before it
                ' is stored. A read through _Geb_Datum_GetImplementationValue therefore returns
                ' TruncateDate's result rather than the exact v passed in. Code that compares a
                ' written value with the value read back must apply the same call.
                d.ImplementationEntity.Geb_Datum = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of Patient, Patient.DetailsClass).TruncateDate(v)

            End Sub
            Private Shared Sub _Geb_Datum_OnValueChanged(ByVal e As Patient)

            End Sub

            Private Shared Sub _Beruf_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Beruf, sf)
            End Sub
            ''' <summary>
            ''' result is never set to True, so Beruf stays editable whatever the other fields of e
            ''' hold, Exitus included.
            ''' </summary>
            Private Shared Function _Beruf_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Beruf_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Beruf_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Beruf
            End Function
            Private Shared Sub _Beruf_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Writes v to the implementation entity with no length limit, so an over-long
                ' value is not shortened here.
                d.ImplementationEntity.Beruf = v

            End Sub
            Private Shared Sub _Beruf_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Soz_Vers_Nr is held as a String rather than a number, so leading zeros and
            ''' separators are stored unchanged.
            ''' </summary>
            Private Shared Sub _Soz_Vers_Nr_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Soz_Vers_Nr, sf)
            End Sub
            Private Shared Function _Soz_Vers_Nr_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' No checksum or format rule is applied, so r stays empty for any value, including
            ''' Nothing.
            ''' </summary>
            Private Shared Sub _Soz_Vers_Nr_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Soz_Vers_Nr_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Soz_Vers_Nr
            End Function
            Private Shared Sub _Soz_Vers_Nr_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Stores v unchanged, so two patients may hold the same Soz_Vers_Nr without
                ' anything here objecting.
                d.ImplementationEntity.Soz_Vers_Nr = v

            End Sub
            Private Shared Sub _Soz_Vers_Nr_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' The stub, the field d._Diangnose1 and ImplementationEntity.Diangnose1 all use this
            ''' same spelling. All three names must keep matching for the property to bind.
            ''' </summary>
            Private Shared Sub _Diangnose1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Diangnose1, sf)
            End Sub
            Private Shared Function _Diangnose1_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Diangnose1_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Diangnose1_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Diangnose1
            End Function
            Private Shared Sub _Diangnose1_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' The setters for Diangnose1 and for Diagnose2 to Diagnose4 each write only their
                ' own implementation property, so the four values are independent and carry no
                ' order.
                d.ImplementationEntity.Diangnose1 = v

            End Sub
            Private Shared Sub _Diangnose1_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' The callback for Diagnose2 works on d._Diagnose2 alone, and sf passes through to c
            ''' without being read.
            ''' </summary>
            Private Shared Sub _Diagnose2_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Diagnose2, sf)
            End Sub
            Private Shared Function _Diagnose2_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Diagnose2_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            ''' <summary>
            ''' Returns the stored string, which can be Nothing. Callers that join the diagnosis
            ''' values must handle that case.
            ''' </summary>
            Private Shared Function _Diagnose2_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Diagnose2
            End Function
            Private Shared Sub _Diagnose2_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Diagnose2 = v

            End Sub
            Private Shared Sub _Diagnose2_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Stub for Diagnose3. Because each property has its own Stub, the framework selects a
            ''' field by choosing the routine rather than by passing a name.
            ''' </summary>
            Private Shared Sub _Diagnose3_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Diagnose3, sf)
            End Sub
            Private Shared Function _Diagnose3_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Diagnose3_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Diagnose3_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Diagnose3
            End Function
            Private Shared Sub _Diagnose3_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' A plain assignment, so setting Diagnose3 to Nothing clears it without affecting
                ' the other diagnosis fields.
                d.ImplementationEntity.Diagnose3 = v

            End Sub
            Private Shared Sub _Diagnose3_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Diagnose4 is the last of the diagnosis strings. Adding another would need its own
            ''' full set of routines in the same shape as these.
            ''' </summary>
            Private Shared Sub _Diagnose4_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Diagnose4, sf)
            End Sub
            Private Shared Function _Diagnose4_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Diagnose4_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            ''' <summary>
            ''' Reads Diagnose4 from the implementation entity, never from d._Diagnose4.
            ''' </summary>
            Private Shared Function _Diagnose4_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.Diagnose4
            End Function
            Private Shared Sub _Diagnose4_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Diagnose4 = v

            End Sub
            Private Shared Sub _Diagnose4_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Exitus is Nullable(Of Boolean), so it has three states: True, False and Nothing. The
            ''' callback's Data type carries all three.
            ''' </summary>
            Private Shared Sub _Exitus_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Boolean)).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Exitus, sf)
            End Sub
            Private Shared Function _Exitus_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _Exitus_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Exitus_GetImplementationValue(ByVal d As Patient.DetailsClass) As Global.System.Nullable(Of Boolean)
                ' The returned value may be Nothing. Treating it directly as a Boolean would lose
                ' the difference between False and no value.
                Return d.ImplementationEntity.Exitus
            End Function
            Private Shared Sub _Exitus_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Boolean))
                ' Stores v as is, so Nothing is kept rather than turned into False. Setting Exitus
                ' to True does not make other properties read-only, because every
                ' ComputeIsReadOnly here returns False.
                d.ImplementationEntity.Exitus = v

            End Sub
            Private Shared Sub _Exitus_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Eltern_Adresse_Verwenden is also Nullable(Of Boolean), and its stub works on its own
            ''' field in the same way as the Exitus stub.
            ''' </summary>
            Private Shared Sub _Eltern_Adresse_Verwenden_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Boolean)).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._Eltern_Adresse_Verwenden, sf)
            End Sub
            Private Shared Function _Eltern_Adresse_Verwenden_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            ''' <summary>
            ''' The body is empty, so the flag may be True while Adresse is empty without any error
            ''' being added to r.
            ''' </summary>
            Private Shared Sub _Eltern_Adresse_Verwenden_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _Eltern_Adresse_Verwenden_GetImplementationValue(ByVal d As Patient.DetailsClass) As Global.System.Nullable(Of Boolean)
                Return d.ImplementationEntity.Eltern_Adresse_Verwenden
            End Function
            Private Shared Sub _Eltern_Adresse_Verwenden_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As Global.System.Nullable(Of Boolean))
                ' Writes only the flag; no address field is copied or cleared here when it
                ' changes.
                d.ImplementationEntity.Eltern_Adresse_Verwenden = v

            End Sub
            ''' <summary>
            ''' Empty body: no code here reacts when the flag is toggled, so the e_ fields and the
            ''' address fields keep their values.
            ''' </summary>
            Private Shared Sub _Eltern_Adresse_Verwenden_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' e_Anrede has a storage field separate from Anrede's. The e_ prefix is part of the
            ''' name and is unrelated to the Patient parameter e used by the other routines.
            ''' </summary>
            Private Shared Sub _e_Anrede_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Anrede, sf)
            End Sub
            Private Shared Function _e_Anrede_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _e_Anrede_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _e_Anrede_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.e_Anrede
            End Function
            Private Shared Sub _e_Anrede_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Stores v in e_Anrede only and leaves Anrede untouched.
                d.ImplementationEntity.e_Anrede = v

            End Sub
            Private Shared Sub _e_Anrede_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Stub for e_Titel. It has the same shape as _Titel_Stub but works on d._e_Titel, so
            ''' the two titles are tracked apart.
            ''' </summary>
            Private Shared Sub _e_Titel_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Titel, sf)
            End Sub
            Private Shared Function _e_Titel_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _e_Titel_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _e_Titel_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.e_Titel
            End Function
            Private Shared Sub _e_Titel_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' An assignment only; e_Titel is not derived from Titel.
                d.ImplementationEntity.e_Titel = v

            End Sub
            Private Shared Sub _e_Titel_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' e_Briefanrede has its own storage field, and the callback never sees _Briefanrede
            ''' through this stub.
            ''' </summary>
            Private Shared Sub _e_Briefanrede_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Briefanrede, sf)
            End Sub
            Private Shared Function _e_Briefanrede_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _e_Briefanrede_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            ''' <summary>
            ''' Returns the implementation entity's e_Briefanrede, which can be Nothing or "".
            ''' </summary>
            Private Shared Function _e_Briefanrede_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                Return d.ImplementationEntity.e_Briefanrede
            End Function
            Private Shared Sub _e_Briefanrede_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                d.ImplementationEntity.e_Briefanrede = v

            End Sub
            Private Shared Sub _e_Briefanrede_OnValueChanged(ByVal e As Patient)

            End Sub

            ''' <summary>
            ''' Stub for e_Vorname: it hands d._e_Vorname to the callback and passes sf on
            ''' unchanged.
            ''' </summary>
            Private Shared Sub _e_Vorname_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Patient.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data), ByVal d As Patient.DetailsClass, ByVal sf As Object)
                c(d, d._e_Vorname, sf)
            End Sub
            Private Shared Function _e_Vorname_ComputeIsReadOnly(ByVal e As Patient) As Boolean
                Dim result As Boolean = False


                Return result
            End Function
            Private Shared Sub _e_Vorname_Validate(ByVal e As Patient, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub
            Private Shared Function _e_Vorname_GetImplementationValue(ByVal d As Patient.DetailsClass) As String
                ' Reads from the implementation entity, with no fallback to Vorname when e_Vorname
                ' is empty.
                Return d.ImplementationEntity.e_Vorname
            End Function
            Private Shared Sub _e_Vorname_SetImplementationValue(ByVal d As Patient.DetailsClass, ByVal v As String)
                ' Stores v unchanged. Like the other String setters, it applies no trimming or
                ' length limit.
                d.ImplementationEntity.e_Vorname = v

            End Sub

        End Class

    End Class

End Class
