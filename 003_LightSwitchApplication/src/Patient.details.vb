' Declares the property descriptors for the Patient entity. Patient derives from the LightSwitch
' EntityObject base, typed with its own DetailsClass, and DetailsClass derives from EntityDetails
' with its IImplementation, PropertySet, command set and method set. The nested
' PropertySetProperties class holds 75 Shared ReadOnly Entry objects: 67 storage entries for
' scalar values, seven reference entries to ZipCode, Country and Numbers, and one collection entry
' for ReOffKopf. Each Entry pairs a property name string with delegates bound by AddressOf, such
' as the read-only check, the validator, the getter, the setter and the change handler. Reference
' entries add a core getter and a refresh callback, and the collection entry takes only three
' delegates.
Partial Public NotInheritable Class Patient
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Patient, Patient.DetailsClass)

    Public NotInheritable Partial Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass, Patient.DetailsClass.IImplementation, Patient.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Patient, Patient.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Patient, Patient.DetailsClass))

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
        Partial Friend Class PropertySetProperties

            ''' <summary>
            ''' Storage entry for Id, typed Integer rather than Integer?, so code reading it never
            ''' sees Nothing, and an unset Integer reads as 0. Only hand editing ties the literal
            ''' "Id" to the field, so renaming the field leaves the string unchanged. The six
            ''' AddressOf arguments are positional, and their order decides which callback serves as
            ''' stub, read-only check, validator, getter, setter and change handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Entry(
                "Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' Storage entry for RowVersion with value type Byte(). An array variable can be
            ''' Nothing, and Equals on two arrays is true only for the same instance, so comparing
            ''' two versions by content needs an element-by-element check. Its six callbacks carry
            ''' the _RowVersion_ prefix, and AddressOf fails to compile if one is renamed or its
            ''' signature stops matching the delegate the Entry constructor expects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Byte()).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Byte()).Entry(
                "RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Pat_id, a second non-nullable Integer next to Id. The two have
            ''' separate entries and separate callbacks, so changing one's validation or read-only
            ''' rule leaves the other untouched. The string literal keeps the lowercase id exactly
            ''' as the field is spelled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Pat_id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Entry(
                "Pat_id", AddressOf _Pat_id_Stub, AddressOf _Pat_id_ComputeIsReadOnly, AddressOf _Pat_id_Validate, AddressOf _Pat_id_GetImplementationValue, AddressOf _Pat_id_SetImplementationValue, AddressOf _Pat_id_OnValueChanged)

            ''' <summary>
            ''' First of the String storage entries. String is a reference type, so the value held
            ''' for Anrede may be Nothing. Its counterparts by name, e_Anrede and ag_Anrede, appear
            ''' further down, each registered with its own independent set of callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Anrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Anrede", AddressOf _Anrede_Stub, AddressOf _Anrede_ComputeIsReadOnly, AddressOf _Anrede_Validate, AddressOf _Anrede_GetImplementationValue, AddressOf _Anrede_SetImplementationValue, AddressOf _Anrede_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Titel. Like every entry here it is Shared ReadOnly, so one
            ''' instance exists per application domain. That instance is created once, when the
            ''' class's shared fields are initialized, and not once per Patient object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Titel As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Titel", AddressOf _Titel_Stub, AddressOf _Titel_ComputeIsReadOnly, AddressOf _Titel_Validate, AddressOf _Titel_GetImplementationValue, AddressOf _Titel_SetImplementationValue, AddressOf _Titel_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Briefanrede. Shared field initializers run in declaration order,
            ''' but none of these entries reads another, so reordering the declarations changes no
            ''' value built here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Briefanrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Briefanrede", AddressOf _Briefanrede_Stub, AddressOf _Briefanrede_ComputeIsReadOnly, AddressOf _Briefanrede_Validate, AddressOf _Briefanrede_GetImplementationValue, AddressOf _Briefanrede_SetImplementationValue, AddressOf _Briefanrede_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Nachname. The prefixed groups use e_Name and ag_Name rather than
            ''' e_Nachname or ag_Nachname, so counterparts cannot be found by gluing a prefix onto
            ''' this name; they have to be matched by reading this listing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Nachname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Nachname", AddressOf _Nachname_Stub, AddressOf _Nachname_ComputeIsReadOnly, AddressOf _Nachname_Validate, AddressOf _Nachname_GetImplementationValue, AddressOf _Nachname_SetImplementationValue, AddressOf _Nachname_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Vorname. Its counterparts are e_Vorname and ag_vorname, and the
            ''' latter uses a lowercase v in both its identifier and its literal. VB identifiers
            ''' ignore case, but the default string comparison does not, so the literals "Vorname"
            ''' and "vorname" compare unequal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Vorname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Vorname", AddressOf _Vorname_Stub, AddressOf _Vorname_ComputeIsReadOnly, AddressOf _Vorname_Validate, AddressOf _Vorname_GetImplementationValue, AddressOf _Vorname_SetImplementationValue, AddressOf _Vorname_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Adresse, one of two address String entries in the unprefixed
            ''' group. Each has its own _Adresse_ callbacks, so Adresse and Adresse1 can carry
            ''' different read-only or validation logic.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Adresse As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Adresse", AddressOf _Adresse_Stub, AddressOf _Adresse_ComputeIsReadOnly, AddressOf _Adresse_Validate, AddressOf _Adresse_GetImplementationValue, AddressOf _Adresse_SetImplementationValue, AddressOf _Adresse_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Adresse1, registered with the literal "Adresse1". Field and
            ''' literal differ from Adresse only by the trailing digit, so an edit that updates one
            ''' and not the other binds the wrong name string, and the compiler cannot catch it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Adresse1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Adresse1", AddressOf _Adresse1_Stub, AddressOf _Adresse1_ComputeIsReadOnly, AddressOf _Adresse1_Validate, AddressOf _Adresse1_GetImplementationValue, AddressOf _Adresse1_SetImplementationValue, AddressOf _Adresse1_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Tel_Privat, typed String rather than a numeric type. The type
            ''' places no restriction on its characters, so any format rule has to come from
            ''' _Tel_Privat_Validate, the third delegate argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Tel_Privat As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Tel_Privat", AddressOf _Tel_Privat_Stub, AddressOf _Tel_Privat_ComputeIsReadOnly, AddressOf _Tel_Privat_Validate, AddressOf _Tel_Privat_GetImplementationValue, AddressOf _Tel_Privat_SetImplementationValue, AddressOf _Tel_Privat_OnValueChanged)

            ''' <summary>
            ''' Storage entry whose identifier, literal and callback names all contain the character
            ''' ä. VB accepts that character in identifiers, but the source file must keep an
            ''' encoding that preserves it for the name and the literal to stay as written. Its e_
            ''' counterpart is named e_Tel_Ges, while the ag_ group uses ag_Tel1 and ag_Tel2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Tel_Geschäft As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Tel_Geschäft", AddressOf _Tel_Geschäft_Stub, AddressOf _Tel_Geschäft_ComputeIsReadOnly, AddressOf _Tel_Geschäft_Validate, AddressOf _Tel_Geschäft_GetImplementationValue, AddressOf _Tel_Geschäft_SetImplementationValue, AddressOf _Tel_Geschäft_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Fax, a String. Its counterparts e_Fax and ag_Fax each have an
            ''' independent entry and callbacks, so nothing in these declarations links their
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Fax As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Fax", AddressOf _Fax_Stub, AddressOf _Fax_ComputeIsReadOnly, AddressOf _Fax_Validate, AddressOf _Fax_GetImplementationValue, AddressOf _Fax_SetImplementationValue, AddressOf _Fax_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Handy. The field's declared type and the New expression repeat the
            ''' same three type arguments. Changing String in one place and not the other fails to
            ''' compile, because the nested Entry types then differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Handy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Handy", AddressOf _Handy_Stub, AddressOf _Handy_ComputeIsReadOnly, AddressOf _Handy_Validate, AddressOf _Handy_GetImplementationValue, AddressOf _Handy_SetImplementationValue, AddressOf _Handy_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Email, a plain String with no type-level format check. Any check
            ''' on its shape belongs in _Email_Validate, the third delegate passed to the
            ''' constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Email As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Email", AddressOf _Email_Stub, AddressOf _Email_ComputeIsReadOnly, AddressOf _Email_Validate, AddressOf _Email_GetImplementationValue, AddressOf _Email_SetImplementationValue, AddressOf _Email_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Date?, the first nullable date here. The value is Nothing when
            ''' no date is set, and reading Value without first checking HasValue throws
            ''' InvalidOperationException in that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Geb_Datum As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Date?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Date?).Entry(
                "Geb_Datum", AddressOf _Geb_Datum_Stub, AddressOf _Geb_Datum_ComputeIsReadOnly, AddressOf _Geb_Datum_Validate, AddressOf _Geb_Datum_GetImplementationValue, AddressOf _Geb_Datum_SetImplementationValue, AddressOf _Geb_Datum_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Beruf. Like every field in this class it carries DebuggerBrowsable
            ''' Never, so the debugger's variable windows do not list it when PropertySetProperties
            ''' is inspected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Beruf As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Beruf", AddressOf _Beruf_Stub, AddressOf _Beruf_ComputeIsReadOnly, AddressOf _Beruf_Validate, AddressOf _Beruf_GetImplementationValue, AddressOf _Beruf_SetImplementationValue, AddressOf _Beruf_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Soz_Vers_Nr, held as String. Whatever digits and separators it
            ''' contains remain text, and nothing in this declaration parses them as a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Soz_Vers_Nr As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Soz_Vers_Nr", AddressOf _Soz_Vers_Nr_Stub, AddressOf _Soz_Vers_Nr_ComputeIsReadOnly, AddressOf _Soz_Vers_Nr_Validate, AddressOf _Soz_Vers_Nr_GetImplementationValue, AddressOf _Soz_Vers_Nr_SetImplementationValue, AddressOf _Soz_Vers_Nr_OnValueChanged)

            ''' <summary>
            ''' Storage entry whose identifier, string literal and six callback names all use the
            ''' spelling Diangnose1. A text search for Diagnose1 finds none of them, while Diagnose2
            ''' to Diagnose4 below use the other spelling.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Diangnose1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Diangnose1", AddressOf _Diangnose1_Stub, AddressOf _Diangnose1_ComputeIsReadOnly, AddressOf _Diangnose1_Validate, AddressOf _Diangnose1_GetImplementationValue, AddressOf _Diangnose1_SetImplementationValue, AddressOf _Diangnose1_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Diagnose2, one of the numbered String entries Diangnose1 and
            ''' Diagnose2 to Diagnose4. Each has its own complete set of six callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Diagnose2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Diagnose2", AddressOf _Diagnose2_Stub, AddressOf _Diagnose2_ComputeIsReadOnly, AddressOf _Diagnose2_Validate, AddressOf _Diagnose2_GetImplementationValue, AddressOf _Diagnose2_SetImplementationValue, AddressOf _Diagnose2_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Diagnose3. Nothing in this code relates its value to Diagnose2 or
            ''' Diagnose4; the numeral is only part of the name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Diagnose3 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Diagnose3", AddressOf _Diagnose3_Stub, AddressOf _Diagnose3_ComputeIsReadOnly, AddressOf _Diagnose3_Validate, AddressOf _Diagnose3_GetImplementationValue, AddressOf _Diagnose3_SetImplementationValue, AddressOf _Diagnose3_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Diagnose4, the last of the numbered group. Adding another would
            ''' take a new Shared entry here, with its own literal and six callback methods named in
            ''' the same _Name_Role pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Diagnose4 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Diagnose4", AddressOf _Diagnose4_Stub, AddressOf _Diagnose4_ComputeIsReadOnly, AddressOf _Diagnose4_Validate, AddressOf _Diagnose4_GetImplementationValue, AddressOf _Diagnose4_SetImplementationValue, AddressOf _Diagnose4_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Boolean?, so it has three states: True, False and Nothing. In
            ''' VB, x = False yields Nothing when x is Nothing, and an If treats that as not true,
            ''' so Nothing and False take different branches in such tests.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Exitus As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Boolean?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Boolean?).Entry(
                "Exitus", AddressOf _Exitus_Stub, AddressOf _Exitus_ComputeIsReadOnly, AddressOf _Exitus_Validate, AddressOf _Exitus_GetImplementationValue, AddressOf _Exitus_SetImplementationValue, AddressOf _Exitus_OnValueChanged)

            ''' <summary>
            ''' Second Boolean? storage entry, with the same three-state behaviour as Exitus. Its
            ''' long name is repeated verbatim in eight places: the field, the literal and the six
            ''' AddressOf targets. A rename has to touch all eight.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Eltern_Adresse_Verwenden As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Boolean?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Boolean?).Entry(
                "Eltern_Adresse_Verwenden", AddressOf _Eltern_Adresse_Verwenden_Stub, AddressOf _Eltern_Adresse_Verwenden_ComputeIsReadOnly, AddressOf _Eltern_Adresse_Verwenden_Validate, AddressOf _Eltern_Adresse_Verwenden_GetImplementationValue, AddressOf _Eltern_Adresse_Verwenden_SetImplementationValue, AddressOf _Eltern_Adresse_Verwenden_OnValueChanged)

            ''' <summary>
            ''' First of the e_ prefixed String entries, which reuse most of the unprefixed names.
            ''' Each e_ entry has its own callbacks, so nothing here ties e_Anrede's value to
            ''' Anrede's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Anrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Anrede", AddressOf _e_Anrede_Stub, AddressOf _e_Anrede_ComputeIsReadOnly, AddressOf _e_Anrede_Validate, AddressOf _e_Anrede_GetImplementationValue, AddressOf _e_Anrede_SetImplementationValue, AddressOf _e_Anrede_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Titel, the counterpart by name of Titel and ag_Titel. The three
            ''' share the String type and the six-callback shape but hold no shared state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Titel As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Titel", AddressOf _e_Titel_Stub, AddressOf _e_Titel_ComputeIsReadOnly, AddressOf _e_Titel_Validate, AddressOf _e_Titel_GetImplementationValue, AddressOf _e_Titel_SetImplementationValue, AddressOf _e_Titel_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Briefanrede. The e_ group that follows has e_Vorname and e_Name
            ''' but no e_Nachname, so its names do not mirror the unprefixed group one for one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Briefanrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Briefanrede", AddressOf _e_Briefanrede_Stub, AddressOf _e_Briefanrede_ComputeIsReadOnly, AddressOf _e_Briefanrede_Validate, AddressOf _e_Briefanrede_GetImplementationValue, AddressOf _e_Briefanrede_SetImplementationValue, AddressOf _e_Briefanrede_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Vorname, with a capital V unlike ag_vorname. An identifier
            ''' search in VB matches both forms, because identifiers ignore case, but a
            ''' case-sensitive search of the literals does not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Vorname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Vorname", AddressOf _e_Vorname_Stub, AddressOf _e_Vorname_ComputeIsReadOnly, AddressOf _e_Vorname_Validate, AddressOf _e_Vorname_GetImplementationValue, AddressOf _e_Vorname_SetImplementationValue, AddressOf _e_Vorname_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Name. No unprefixed Name entry exists in this class, so by name
            ''' it pairs only with ag_Name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Name As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Name", AddressOf _e_Name_Stub, AddressOf _e_Name_ComputeIsReadOnly, AddressOf _e_Name_Validate, AddressOf _e_Name_GetImplementationValue, AddressOf _e_Name_SetImplementationValue, AddressOf _e_Name_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Adresse, the first of two e_ address Strings. The e_ group's
            ''' ZipCode reference is the separate entry e_plzOrt, declared among the reference
            ''' entries below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Adresse As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Adresse", AddressOf _e_Adresse_Stub, AddressOf _e_Adresse_ComputeIsReadOnly, AddressOf _e_Adresse_Validate, AddressOf _e_Adresse_GetImplementationValue, AddressOf _e_Adresse_SetImplementationValue, AddressOf _e_Adresse_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Adresse1, paired by name with Adresse1 and ag_Adresse1. All
            ''' three are plain Strings, independent of the ZipCode and Country reference entries.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Adresse1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Adresse1", AddressOf _e_Adresse1_Stub, AddressOf _e_Adresse1_ComputeIsReadOnly, AddressOf _e_Adresse1_Validate, AddressOf _e_Adresse1_GetImplementationValue, AddressOf _e_Adresse1_SetImplementationValue, AddressOf _e_Adresse1_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Tel_Privat, which is Tel_Privat with the e_ prefix. The ag_
            ''' group has no Tel_Privat counterpart and uses ag_Tel1 and ag_Tel2 instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Tel_Privat As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Tel_Privat", AddressOf _e_Tel_Privat_Stub, AddressOf _e_Tel_Privat_ComputeIsReadOnly, AddressOf _e_Tel_Privat_Validate, AddressOf _e_Tel_Privat_GetImplementationValue, AddressOf _e_Tel_Privat_SetImplementationValue, AddressOf _e_Tel_Privat_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Tel_Ges, whose name is not Tel_Geschäft with a prefix. Code that
            ''' builds property names by putting e_ in front of an unprefixed name would not reach
            ''' this entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Tel_Ges As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Tel_Ges", AddressOf _e_Tel_Ges_Stub, AddressOf _e_Tel_Ges_ComputeIsReadOnly, AddressOf _e_Tel_Ges_Validate, AddressOf _e_Tel_Ges_GetImplementationValue, AddressOf _e_Tel_Ges_SetImplementationValue, AddressOf _e_Tel_Ges_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Fax. Its callbacks form the _e_Fax_ set: the leading underscore
            ''' plus the field name gives names such as _e_Fax_Validate and _e_Fax_OnValueChanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Fax As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Fax", AddressOf _e_Fax_Stub, AddressOf _e_Fax_ComputeIsReadOnly, AddressOf _e_Fax_Validate, AddressOf _e_Fax_GetImplementationValue, AddressOf _e_Fax_SetImplementationValue, AddressOf _e_Fax_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Handy. Its setter delegate is _e_Handy_SetImplementationValue,
            ''' distinct from the setters bound for Handy and ag_Handy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Handy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Handy", AddressOf _e_Handy_Stub, AddressOf _e_Handy_ComputeIsReadOnly, AddressOf _e_Handy_Validate, AddressOf _e_Handy_GetImplementationValue, AddressOf _e_Handy_SetImplementationValue, AddressOf _e_Handy_OnValueChanged)

            ''' <summary>
            ''' Storage entry for e_Email, the last String of the e_ group before the Recall_
            ''' entries. The group's reference entries, e_plzOrt and e_Land, are declared further
            ''' down with the other reference properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Email As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "e_Email", AddressOf _e_Email_Stub, AddressOf _e_Email_ComputeIsReadOnly, AddressOf _e_Email_Validate, AddressOf _e_Email_GetImplementationValue, AddressOf _e_Email_SetImplementationValue, AddressOf _e_Email_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Date? for Recall_Datum. The Recall_Zeit entry that follows is a
            ''' String, so date and time sit in different types, and combining them takes a
            ''' conversion of the String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_Datum As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Date?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Date?).Entry(
                "Recall_Datum", AddressOf _Recall_Datum_Stub, AddressOf _Recall_Datum_ComputeIsReadOnly, AddressOf _Recall_Datum_Validate, AddressOf _Recall_Datum_GetImplementationValue, AddressOf _Recall_Datum_SetImplementationValue, AddressOf _Recall_Datum_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Recall_Zeit, typed String rather than Date? or TimeSpan. To this
            ''' declaration its content is only text, and any format rule is left to
            ''' _Recall_Zeit_Validate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_Zeit As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Recall_Zeit", AddressOf _Recall_Zeit_Stub, AddressOf _Recall_Zeit_ComputeIsReadOnly, AddressOf _Recall_Zeit_Validate, AddressOf _Recall_Zeit_GetImplementationValue, AddressOf _Recall_Zeit_SetImplementationValue, AddressOf _Recall_Zeit_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Recall_Typ, a String. No enumeration type restricts its values
            ''' here, so the accepted texts cannot be read from this declaration.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_Typ As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Recall_Typ", AddressOf _Recall_Typ_Stub, AddressOf _Recall_Typ_ComputeIsReadOnly, AddressOf _Recall_Typ_Validate, AddressOf _Recall_Typ_GetImplementationValue, AddressOf _Recall_Typ_SetImplementationValue, AddressOf _Recall_Typ_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Integer?, where Nothing means no value. Arithmetic on Integer?
            ''' is lifted: Nothing + 7 gives Nothing, not 7. Any offset computed from this value
            ''' therefore needs a HasValue check first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_Periode_in_Tagen As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer?).Entry(
                "Recall_Periode_in_Tagen", AddressOf _Recall_Periode_in_Tagen_Stub, AddressOf _Recall_Periode_in_Tagen_ComputeIsReadOnly, AddressOf _Recall_Periode_in_Tagen_Validate, AddressOf _Recall_Periode_in_Tagen_GetImplementationValue, AddressOf _Recall_Periode_in_Tagen_SetImplementationValue, AddressOf _Recall_Periode_in_Tagen_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Integer? for Recall_wie_oft. Comparisons are lifted as well:
            ''' when x is Nothing, x &gt; 0 evaluates to Nothing, and an If on that result takes the
            ''' Else branch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_wie_oft As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer?).Entry(
                "Recall_wie_oft", AddressOf _Recall_wie_oft_Stub, AddressOf _Recall_wie_oft_ComputeIsReadOnly, AddressOf _Recall_wie_oft_Validate, AddressOf _Recall_wie_oft_GetImplementationValue, AddressOf _Recall_wie_oft_SetImplementationValue, AddressOf _Recall_wie_oft_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Date?. Comparing it with &lt; or &gt; against another date, such
            ''' as Recall_Datum, yields Nothing when it has no value, so ordering checks must handle
            ''' that case before relying on the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_letzter_Termin As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Date?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Date?).Entry(
                "Recall_letzter_Termin", AddressOf _Recall_letzter_Termin_Stub, AddressOf _Recall_letzter_Termin_ComputeIsReadOnly, AddressOf _Recall_letzter_Termin_Validate, AddressOf _Recall_letzter_Termin_GetImplementationValue, AddressOf _Recall_letzter_Termin_SetImplementationValue, AddressOf _Recall_letzter_Termin_OnValueChanged)

            ''' <summary>
            ''' Storage entry typed Integer? for Recall_wie. It is separate from Recall_wie_oft
            ''' despite the shared stem, and each holds its value through its own callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Recall_wie As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer?).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer?).Entry(
                "Recall_wie", AddressOf _Recall_wie_Stub, AddressOf _Recall_wie_ComputeIsReadOnly, AddressOf _Recall_wie_Validate, AddressOf _Recall_wie_GetImplementationValue, AddressOf _Recall_wie_SetImplementationValue, AddressOf _Recall_wie_OnValueChanged)

            ''' <summary>
            ''' First of the ag_ prefixed String entries. This group has ag_Name and ag_vorname,
            ''' ag_Tel1 and ag_Tel2, and its own ZipCode and Country references, Ag_PlzOrt and
            ''' ag_Land.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Anrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Anrede", AddressOf _ag_Anrede_Stub, AddressOf _ag_Anrede_ComputeIsReadOnly, AddressOf _ag_Anrede_Validate, AddressOf _ag_Anrede_GetImplementationValue, AddressOf _ag_Anrede_SetImplementationValue, AddressOf _ag_Anrede_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Titel, whose delegates all start with _ag_Titel_. AddressOf
            ''' resolves each one at compile time, so a missing or misspelled callback appears as a
            ''' build error rather than at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Titel As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Titel", AddressOf _ag_Titel_Stub, AddressOf _ag_Titel_ComputeIsReadOnly, AddressOf _ag_Titel_Validate, AddressOf _ag_Titel_GetImplementationValue, AddressOf _ag_Titel_SetImplementationValue, AddressOf _ag_Titel_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Briefanrede, the ag_ counterpart of Briefanrede and
            ''' e_Briefanrede. It has the same String type and the same six callback roles.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Briefanrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Briefanrede", AddressOf _ag_Briefanrede_Stub, AddressOf _ag_Briefanrede_ComputeIsReadOnly, AddressOf _ag_Briefanrede_Validate, AddressOf _ag_Briefanrede_GetImplementationValue, AddressOf _ag_Briefanrede_SetImplementationValue, AddressOf _ag_Briefanrede_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Name, which like e_Name has no unprefixed match. It is declared
            ''' before ag_vorname, the reverse of the e_ group, where e_Vorname comes before e_Name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Name As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Name", AddressOf _ag_Name_Stub, AddressOf _ag_Name_ComputeIsReadOnly, AddressOf _ag_Name_Validate, AddressOf _ag_Name_GetImplementationValue, AddressOf _ag_Name_SetImplementationValue, AddressOf _ag_Name_OnValueChanged)

            ''' <summary>
            ''' Storage entry whose identifier, literal and callbacks use the lowercase form
            ''' vorname. The literal is case-sensitive text, so an ordinary String equality test
            ''' against "ag_Vorname" returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_vorname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_vorname", AddressOf _ag_vorname_Stub, AddressOf _ag_vorname_ComputeIsReadOnly, AddressOf _ag_vorname_Validate, AddressOf _ag_vorname_GetImplementationValue, AddressOf _ag_vorname_SetImplementationValue, AddressOf _ag_vorname_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Adresse, one of two ag_ address Strings. It is kept apart from
            ''' the group's ZipCode reference, Ag_PlzOrt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Adresse As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Adresse", AddressOf _ag_Adresse_Stub, AddressOf _ag_Adresse_ComputeIsReadOnly, AddressOf _ag_Adresse_Validate, AddressOf _ag_Adresse_GetImplementationValue, AddressOf _ag_Adresse_SetImplementationValue, AddressOf _ag_Adresse_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Adresse1, the second address String of the ag_ group, paired by
            ''' name with Adresse1 and e_Adresse1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Adresse1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Adresse1", AddressOf _ag_Adresse1_Stub, AddressOf _ag_Adresse1_ComputeIsReadOnly, AddressOf _ag_Adresse1_Validate, AddressOf _ag_Adresse1_GetImplementationValue, AddressOf _ag_Adresse1_SetImplementationValue, AddressOf _ag_Adresse1_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Tel1, which is numbered rather than named like Tel_Privat. The
            ''' ag_ group has exactly two such entries, ag_Tel1 and ag_Tel2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Tel1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Tel1", AddressOf _ag_Tel1_Stub, AddressOf _ag_Tel1_ComputeIsReadOnly, AddressOf _ag_Tel1_Validate, AddressOf _ag_Tel1_GetImplementationValue, AddressOf _ag_Tel1_SetImplementationValue, AddressOf _ag_Tel1_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Tel2, the second numbered String of the ag_ group, registered
            ''' with its own literal and callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Tel2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Tel2", AddressOf _ag_Tel2_Stub, AddressOf _ag_Tel2_ComputeIsReadOnly, AddressOf _ag_Tel2_Validate, AddressOf _ag_Tel2_GetImplementationValue, AddressOf _ag_Tel2_SetImplementationValue, AddressOf _ag_Tel2_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Fax, which matches Fax and e_Fax by suffix. Each of the three
            ''' has a separate entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Fax As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Fax", AddressOf _ag_Fax_Stub, AddressOf _ag_Fax_ComputeIsReadOnly, AddressOf _ag_Fax_Validate, AddressOf _ag_Fax_GetImplementationValue, AddressOf _ag_Fax_SetImplementationValue, AddressOf _ag_Fax_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Handy, a String. Its six roles are filled by the _ag_Handy_
            ''' callbacks in the same positional order as every storage entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Handy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Handy", AddressOf _ag_Handy_Stub, AddressOf _ag_Handy_ComputeIsReadOnly, AddressOf _ag_Handy_Validate, AddressOf _ag_Handy_GetImplementationValue, AddressOf _ag_Handy_SetImplementationValue, AddressOf _ag_Handy_OnValueChanged)

            ''' <summary>
            ''' Storage entry for ag_Email, the last String of the ag_ group before the numbered
            ''' Frei1 to Frei12 entries.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Email As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "ag_Email", AddressOf _ag_Email_Stub, AddressOf _ag_Email_ComputeIsReadOnly, AddressOf _ag_Email_Validate, AddressOf _ag_Email_GetImplementationValue, AddressOf _ag_Email_SetImplementationValue, AddressOf _ag_Email_OnValueChanged)

            ''' <summary>
            ''' First of twelve String storage entries, Frei1 to Frei12, that differ only in the
            ''' numeral. A wrong numeral in one literal would give two entries the same name string,
            ''' and the compiler does not detect that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei1", AddressOf _Frei1_Stub, AddressOf _Frei1_ComputeIsReadOnly, AddressOf _Frei1_Validate, AddressOf _Frei1_GetImplementationValue, AddressOf _Frei1_SetImplementationValue, AddressOf _Frei1_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei2. When it is edited, the literal "Frei2" and the _Frei2_
            ''' callback prefix have to change together with the field name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei2", AddressOf _Frei2_Stub, AddressOf _Frei2_ComputeIsReadOnly, AddressOf _Frei2_Validate, AddressOf _Frei2_GetImplementationValue, AddressOf _Frei2_SetImplementationValue, AddressOf _Frei2_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei3. It has the same shape as the rest of the Frei group: a
            ''' String value and six positional callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei3 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei3", AddressOf _Frei3_Stub, AddressOf _Frei3_ComputeIsReadOnly, AddressOf _Frei3_Validate, AddressOf _Frei3_GetImplementationValue, AddressOf _Frei3_SetImplementationValue, AddressOf _Frei3_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei4. PropertySetProperties is Friend, so this entry and every
            ''' other one here can be reached only from code in the same assembly, even though the
            ''' fields themselves are Public.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei4 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei4", AddressOf _Frei4_Stub, AddressOf _Frei4_ComputeIsReadOnly, AddressOf _Frei4_Validate, AddressOf _Frei4_GetImplementationValue, AddressOf _Frei4_SetImplementationValue, AddressOf _Frei4_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei5. The EditorBrowsable Never attribute on the enclosing class
            ''' hides it from IntelliSense listings, but code can still refer to Frei5 directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei5 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei5", AddressOf _Frei5_Stub, AddressOf _Frei5_ComputeIsReadOnly, AddressOf _Frei5_Validate, AddressOf _Frei5_GetImplementationValue, AddressOf _Frei5_SetImplementationValue, AddressOf _Frei5_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei6. PropertySetProperties is declared Partial, so members can
            ''' be added in another partial declaration without editing these entries.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei6 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei6", AddressOf _Frei6_Stub, AddressOf _Frei6_ComputeIsReadOnly, AddressOf _Frei6_Validate, AddressOf _Frei6_GetImplementationValue, AddressOf _Frei6_SetImplementationValue, AddressOf _Frei6_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei7, held as String like the rest of its group. Numeric or date
            ''' content stored in it stays text until a caller converts it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei7 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei7", AddressOf _Frei7_Stub, AddressOf _Frei7_ComputeIsReadOnly, AddressOf _Frei7_Validate, AddressOf _Frei7_GetImplementationValue, AddressOf _Frei7_SetImplementationValue, AddressOf _Frei7_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei8. ReadOnly stops the field from being reassigned after the
            ''' shared initializer, but it says nothing about whether the Entry object itself can
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei8 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei8", AddressOf _Frei8_Stub, AddressOf _Frei8_ComputeIsReadOnly, AddressOf _Frei8_Validate, AddressOf _Frei8_GetImplementationValue, AddressOf _Frei8_SetImplementationValue, AddressOf _Frei8_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei9, the last single-digit member of the Frei group.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei9 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei9", AddressOf _Frei9_Stub, AddressOf _Frei9_ComputeIsReadOnly, AddressOf _Frei9_Validate, AddressOf _Frei9_GetImplementationValue, AddressOf _Frei9_SetImplementationValue, AddressOf _Frei9_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei10. The name Frei1 is a prefix of Frei10, Frei11 and Frei12,
            ''' so a StartsWith("Frei1") test over these names matches four entries, not one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei10 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei10", AddressOf _Frei10_Stub, AddressOf _Frei10_ComputeIsReadOnly, AddressOf _Frei10_Validate, AddressOf _Frei10_GetImplementationValue, AddressOf _Frei10_SetImplementationValue, AddressOf _Frei10_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei11. Callback names such as _Frei11_Validate begin with the
            ''' same text as _Frei1_, so a text search for the Frei1 callbacks should include the
            ''' trailing underscore.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei11 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei11", AddressOf _Frei11_Stub, AddressOf _Frei11_ComputeIsReadOnly, AddressOf _Frei11_Validate, AddressOf _Frei11_GetImplementationValue, AddressOf _Frei11_SetImplementationValue, AddressOf _Frei11_OnValueChanged)

            ''' <summary>
            ''' Storage entry for Frei12, the last storage entry in the class. After it the
            ''' declarations switch to EntityReferenceProperty, whose Entry takes eight delegates
            ''' instead of six.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Frei12 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Entry(
                "Frei12", AddressOf _Frei12_Stub, AddressOf _Frei12_ComputeIsReadOnly, AddressOf _Frei12_Validate, AddressOf _Frei12_GetImplementationValue, AddressOf _Frei12_SetImplementationValue, AddressOf _Frei12_OnValueChanged)

            ''' <summary>
            ''' First reference entry, typed ZipCode. Its Entry adds
            ''' _PlzOrt_GetCoreImplementationValue before the usual getter and _PlzOrt_Refresh
            ''' before OnValueChanged. A storage line copied as a template would therefore put
            ''' delegates in the wrong roles.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly PlzOrt As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Entry(
                "PlzOrt", AddressOf _PlzOrt_Stub, AddressOf _PlzOrt_ComputeIsReadOnly, AddressOf _PlzOrt_Validate, AddressOf _PlzOrt_GetCoreImplementationValue, AddressOf _PlzOrt_GetImplementationValue, AddressOf _PlzOrt_SetImplementationValue, AddressOf _PlzOrt_Refresh, AddressOf _PlzOrt_OnValueChanged)

            ''' <summary>
            ''' Second ZipCode reference, for the e_ group, spelled plzOrt with a lowercase p. It is
            ''' a separate link from PlzOrt and Ag_PlzOrt, with its own eight callbacks, so one
            ''' Patient can refer to three different ZipCode values at once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_plzOrt As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Entry(
                "e_plzOrt", AddressOf _e_plzOrt_Stub, AddressOf _e_plzOrt_ComputeIsReadOnly, AddressOf _e_plzOrt_Validate, AddressOf _e_plzOrt_GetCoreImplementationValue, AddressOf _e_plzOrt_GetImplementationValue, AddressOf _e_plzOrt_SetImplementationValue, AddressOf _e_plzOrt_Refresh, AddressOf _e_plzOrt_OnValueChanged)

            ''' <summary>
            ''' Third ZipCode reference, spelled with a capital A although the ag_ String entries
            ''' use lowercase ag. VB resolves the identifier regardless of case, but the literal is
            ''' exactly "Ag_PlzOrt".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Ag_PlzOrt As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Entry(
                "Ag_PlzOrt", AddressOf _Ag_PlzOrt_Stub, AddressOf _Ag_PlzOrt_ComputeIsReadOnly, AddressOf _Ag_PlzOrt_Validate, AddressOf _Ag_PlzOrt_GetCoreImplementationValue, AddressOf _Ag_PlzOrt_GetImplementationValue, AddressOf _Ag_PlzOrt_SetImplementationValue, AddressOf _Ag_PlzOrt_Refresh, AddressOf _Ag_PlzOrt_OnValueChanged)

            ''' <summary>
            ''' First of three Country references, with the same eight-delegate shape as the ZipCode
            ''' references. Land, e_Land and ag_Land each name their own _GetCoreImplementationValue
            ''' and _Refresh callbacks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Land As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Entry(
                "Land", AddressOf _Land_Stub, AddressOf _Land_ComputeIsReadOnly, AddressOf _Land_Validate, AddressOf _Land_GetCoreImplementationValue, AddressOf _Land_GetImplementationValue, AddressOf _Land_SetImplementationValue, AddressOf _Land_Refresh, AddressOf _Land_OnValueChanged)

            ''' <summary>
            ''' Country reference for the e_ group. Unlike e_plzOrt, it keeps the same
            ''' capitalization as its unprefixed counterpart, Land.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly e_Land As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Entry(
                "e_Land", AddressOf _e_Land_Stub, AddressOf _e_Land_ComputeIsReadOnly, AddressOf _e_Land_Validate, AddressOf _e_Land_GetCoreImplementationValue, AddressOf _e_Land_GetImplementationValue, AddressOf _e_Land_SetImplementationValue, AddressOf _e_Land_Refresh, AddressOf _e_Land_OnValueChanged)

            ''' <summary>
            ''' Country reference for the ag_ group. It uses lowercase ag like the ag_ String
            ''' entries, while the group's ZipCode reference is written Ag_PlzOrt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ag_Land As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Entry(
                "ag_Land", AddressOf _ag_Land_Stub, AddressOf _ag_Land_ComputeIsReadOnly, AddressOf _ag_Land_Validate, AddressOf _ag_Land_GetCoreImplementationValue, AddressOf _ag_Land_GetImplementationValue, AddressOf _ag_Land_SetImplementationValue, AddressOf _ag_Land_Refresh, AddressOf _ag_Land_OnValueChanged)

            ''' <summary>
            ''' Reference entry whose target type is neither ZipCode nor Country. The field shares
            ''' its identifier, Numbers, with that target type, and it has no e_ or ag_ counterpart.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Numbers As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Numbers).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Numbers).Entry(
                "Numbers", AddressOf _Numbers_Stub, AddressOf _Numbers_ComputeIsReadOnly, AddressOf _Numbers_Validate, AddressOf _Numbers_GetCoreImplementationValue, AddressOf _Numbers_GetImplementationValue, AddressOf _Numbers_SetImplementationValue, AddressOf _Numbers_Refresh, AddressOf _Numbers_OnValueChanged)

            ''' <summary>
            ''' The only collection entry. Its Entry takes just three delegates: the stub,
            ''' _ReOffKopfCollection_GetReferencedEntities and
            ''' _ReOffKopfCollection_GetEntityCollection. No read-only, validate, setter or
            ''' change-handler delegate is passed, unlike every storage and reference entry above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ReOffKopfCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Patient, Patient.DetailsClass, ReOffKopf).Entry = New  _
                Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Patient, Patient.DetailsClass, ReOffKopf).Entry(
                "ReOffKopfCollection", AddressOf _ReOffKopfCollection_Stub, AddressOf _ReOffKopfCollection_GetReferencedEntities, AddressOf _ReOffKopfCollection_GetEntityCollection)

        End Class
    End Class
End Class
