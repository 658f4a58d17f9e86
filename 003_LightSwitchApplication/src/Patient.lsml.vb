' Defines the Patient entity for a Microsoft LightSwitch application. Patient inherits
' EntityObject, parameterized with its own nested DetailsClass, and that class keeps the
' per-entity storage for every value. DetailsClass holds one Data field for each scalar value, one
' for each reference to ZipCode, Country or Numbers, and one for the ReOffKopf collection. It also
' builds a shared Entry from three shared delegates that create a Patient, run after creation and
' answer the allow-save-with-errors question. Its PropertySet hands out typed property objects by
' looking each one up through GetItem with a key from PropertySetProperties and casting the result
' with TryCast.
Partial Public NotInheritable Class Patient
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Patient, Patient.DetailsClass)
#Region "Generated Code"
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass, Patient.DetailsClass.IImplementation, Patient.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Patient, Patient.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Patient, Patient.DetailsClass))
        ''' <summary>
        ''' Shared Entry built once per type from three delegates, in this order: the factory that
        ''' makes a Patient for an entity set, the after-creation hook, and the
        ''' allow-save-with-errors predicate. As a shared field initializer, it runs before the body
        ''' of Shared Sub New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __PatientEntry As New Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).Entry(AddressOf __Patient_CreateNew, AddressOf __Patient_Created, AddressOf __Patient_AllowSaveWithErrors)
        ''' <summary>
        ''' _Id is typed as a non-nullable Integer, unlike the optional dates and counts further
        ''' down, so its value can't be Nothing. The shared constructor reads this property's key to
        ''' start initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Data
        ''' <summary>
        ''' _RowVersion is the only array-typed value. Comparing two row versions needs an
        ''' element-wise check, because = is not defined on Byte() in VB and Equals compares array
        ''' references.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Byte()).Data
        ''' <summary>
        ''' _Pat_id is a second Integer value kept apart from _Id. Both are non-nullable, so neither
        ''' can represent a missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Pat_id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Data
        ''' <summary>
        ''' _Anrede through _Vorname hold salutation and name strings. The same set of fields recurs
        ''' below with the e_ and ag_ prefixes, so the three groups are parallel in shape and a
        ''' change to one usually means the same change to the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Anrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Titel As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Briefanrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Nachname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Vorname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Adresse and _Adresse1 are two independent address strings. The ZipCode and Country
        ''' references for this group, _PlzOrt and _Land, are held separately further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Adresse As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Adresse1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Tel_Privat, _Tel_Geschäft, _Fax, _Handy and _Email are unconstrained strings. The
        ''' identifier _Tel_Geschäft contains a non-ASCII letter, so the file's encoding must
        ''' preserve it for the field, the PropertySet accessor and the PropertySetProperties key to
        ''' keep matching.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Tel_Privat As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Tel_Geschäft As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Fax As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Handy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Email As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Geb_Datum is a Nullable(Of Date), so an unknown value is Nothing. Code reading it must
        ''' check HasValue before using Value, which throws InvalidOperationException when the value
        ''' is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Geb_Datum As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Date)).Data
        ''' <summary>
        ''' _Beruf and _Soz_Vers_Nr are plain strings. Because _Soz_Vers_Nr is a String rather than
        ''' a number, leading zeros and separators stay exactly as entered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Beruf As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Soz_Vers_Nr As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Diangnose1 to _Diagnose4 are four separate string slots rather than a collection, so
        ''' the number of entries is fixed at four. The first must be referenced by its exact name
        ''' _Diangnose1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Diangnose1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Diagnose2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Diagnose3 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Diagnose4 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Exitus and _Eltern_Adresse_Verwenden are Nullable(Of Boolean), giving three states:
        ''' True, False and Nothing. A VB If test on such a value treats Nothing like False, so
        ''' Nothing and False can't be told apart that way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Exitus As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Boolean)).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Eltern_Adresse_Verwenden As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Boolean)).Data
        ''' <summary>
        ''' The e_ fields repeat the salutation, name, address and contact strings as a second set,
        ''' using _e_Name where the first set has _Nachname and _e_Tel_Ges where it has
        ''' _Tel_Geschäft. Their ZipCode and Country references are _e_plzOrt and _e_Land.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Anrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Titel As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Briefanrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Vorname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Name As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Adresse As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Adresse1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Tel_Privat As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Tel_Ges As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Fax As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Handy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Email As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Recall_Datum is a nullable date, while _Recall_Zeit is a separate String. Any time of
        ''' day stored there is not tied to the date value by the type system, and it has to be
        ''' parsed before it can be combined with the date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_Datum As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Date)).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_Zeit As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_Typ As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Recall_Periode_in_Tagen, _Recall_wie_oft and _Recall_wie are Nullable(Of Integer).
        ''' Arithmetic on them is lifted in VB, so for example 3 + Nothing yields Nothing rather
        ''' than 3, and callers need to test HasValue first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_Periode_in_Tagen As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Integer)).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_wie_oft As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Integer)).Data
        ''' <summary>
        ''' _Recall_letzter_Termin is another Nullable(Of Date), independent of _Recall_Datum.
        ''' Nothing here ties the two dates together or orders them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_letzter_Termin As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Date)).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Recall_wie As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Integer)).Data
        ''' <summary>
        ''' The ag_ fields form a third parallel set, with _ag_Tel1 and _ag_Tel2 as its two phone
        ''' strings and a lower-case _ag_vorname. Its ZipCode reference is spelled _Ag_PlzOrt, which
        ''' VB treats as the same prefix because identifiers ignore case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Anrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Titel As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Briefanrede As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Name As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_vorname As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Adresse As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Adresse1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Tel1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Tel2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Fax As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Handy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Email As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _Frei1 to _Frei12 are twelve String fields with no type-level constraint on their
        ''' content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei3 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei4 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei5 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei6 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei7 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei8 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei9 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei10 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei11 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Frei12 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String).Data
        ''' <summary>
        ''' _PlzOrt, _e_plzOrt and _Ag_PlzOrt each hold a separate reference to a ZipCode entity.
        ''' The three groups can therefore point at different ZipCode entities or all share one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _PlzOrt As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_plzOrt As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Ag_PlzOrt As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode).Data
        ''' <summary>
        ''' _Land, _e_Land and _ag_Land are three independent Country references, one for each
        ''' group, following the same pattern as the ZipCode references above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Land As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _e_Land As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Data
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ag_Land As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country).Data
        ''' <summary>
        ''' _Numbers is a single-valued reference to a Numbers entity, in contrast to the collection
        ''' held in the next field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Numbers As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Patient, Patient.DetailsClass, Numbers).Data
        ''' <summary>
        ''' _ReOffKopfCollection is the only collection-valued property here: its
        ''' EntityCollectionProperty Data covers many ReOffKopf entities, whereas every field above
        ''' holds one value or one reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ReOffKopfCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Patient, Patient.DetailsClass, ReOffKopf).Data
        ''' <summary>
        ''' Reading PropertySetProperties.Id forces the shared initialization of
        ''' PropertySetProperties when DetailsClass is first initialized. This makes sure the keys
        ''' passed to GetItem by the PropertySet accessors exist before any lookup.
        ''' </summary>
        Shared Sub New()
            Dim initializeEntry As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer).Entry = Patient.DetailsClass.PropertySetProperties.Id
        End Sub
        ''' <summary>
        ''' Factory delegate given to __PatientEntry. It passes the EntitySet straight to the
        ''' Patient constructor without any checks and returns the new instance.
        ''' </summary>
        Private Shared Function __Patient_CreateNew(ByVal es As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Patient)) As Patient
            Return New Patient(es)
        End Function
        ''' <summary>
        ''' After-creation callback for __PatientEntry. Its body is empty, so a newly created
        ''' Patient gets no extra setup from DetailsClass.
        ''' </summary>
        Private Shared Sub __Patient_Created(ByVal e As Patient)
        End Sub
        ''' <summary>
        ''' Third Entry callback. It returns False for every Patient regardless of its state, so the
        ''' answer never depends on which errors are present.
        ''' </summary>
        Private Shared Function __Patient_AllowSaveWithErrors(ByVal e As Patient) As Boolean
            Return False
        End Function
        ''' <summary>
        ''' Public parameterless constructor with an empty body. The base EntityDetails constructor
        ''' runs implicitly first, and every per-entity Data field starts at its default value.
        ''' </summary>
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Overloads re-exposes the base Commands under the concrete EntityCommandSet(Of Patient,
        ''' DetailsClass) type named in the Inherits clause, so callers get the typed set without
        ''' casting. It returns MyBase.Commands unchanged.
        ''' </summary>
        Public Overloads ReadOnly Property Commands() As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Patient, Patient.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        ''' <summary>
        ''' Methods follows the same pattern as Commands, returning MyBase.Methods typed as the
        ''' EntityMethodSet(Of Patient, DetailsClass) given in the Inherits clause.
        ''' </summary>
        Public Overloads ReadOnly Property Methods() As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Patient, Patient.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        ''' <summary>
        ''' Shadows hides the base Properties member by name. It returns the same object as
        ''' MyBase.Properties, typed as the PropertySet supplied as the property-set type argument
        ''' in the Inherits clause, which gives callers access to the named accessors below.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Patient.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
#Region "Property Set"
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Partial Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Patient, Patient.DetailsClass)
            ''' <summary>
            ''' Empty constructor. Each accessor below resolves its property object on demand
            ''' through the base GetItem rather than caching it.
            ''' </summary>
            Public Sub New()
            End Sub
            ''' <summary>
            ''' Looks up the Id property object with the Id key from PropertySetProperties and casts
            ''' it with TryCast. If GetItem returns an object of another type, the result is Nothing
            ''' rather than an InvalidCastException, so callers must be ready for Nothing.
            ''' </summary>
            Public ReadOnly Property Id() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Id), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer))
                End Get
            End Property
            ''' <summary>
            ''' RowVersion uses the same pattern with a Byte() type argument. That type argument
            ''' must match the closed generic type stored under the key, or TryCast yields Nothing.
            ''' </summary>
            Public ReadOnly Property RowVersion() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.RowVersion), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Byte()))
                End Get
            End Property
            ''' <summary>
            ''' Returns the Integer property object for Pat_id. Id and Pat_id are separate keys, but
            ''' both are typed Integer, so passing the wrong one to GetItem would compile and cast
            ''' without any sign of the mistake.
            ''' </summary>
            Public ReadOnly Property Pat_id() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Pat_id), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Integer))
                End Get
            End Property
            ''' <summary>
            ''' The String accessors from here on share one shape, with only the
            ''' PropertySetProperties key changing. Each accessor must name its own key, because a
            ''' line copied with a stale key would return another property's object with no error.
            ''' </summary>
            Public ReadOnly Property Anrede() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Anrede), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Titel uses its own key. A mix-up with another String key would cast successfully and
            ''' go unnoticed.
            ''' </summary>
            Public ReadOnly Property Titel() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Titel), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Briefanrede resolves through its own key, in the same pattern as Anrede and Titel.
            ''' </summary>
            Public ReadOnly Property Briefanrede() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Briefanrede), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Nachname returns the String property object for its key. In the e_ and ag_ groups
            ''' the matching fields are named _e_Name and _ag_Name.
            ''' </summary>
            Public ReadOnly Property Nachname() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Nachname), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Vorname looks up its key in the same way. Because VB ignores case, a name such as
            ''' ag_vorname would also resolve to an accessor spelled with a capital V.
            ''' </summary>
            Public ReadOnly Property Vorname() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Vorname), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Adresse is resolved by its own key, independently of the ZipCode and Country
            ''' references that belong to the same group.
            ''' </summary>
            Public ReadOnly Property Adresse() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Adresse), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Adresse1 is looked up under a key separate from Adresse, although both are String
            ''' properties and either object would pass the cast.
            ''' </summary>
            Public ReadOnly Property Adresse1() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Adresse1), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Tel_Privat follows the same lookup and cast, and yields Nothing only when the stored
            ''' object is not a String property of Patient.
            ''' </summary>
            Public ReadOnly Property Tel_Privat() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Tel_Privat), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' The accessor, the field and the key all use the identifier Tel_Geschäft. Renaming
            ''' one of them without the others breaks this line at compile time, because
            ''' PropertySetProperties.Tel_Geschäft must exist under that exact name.
            ''' </summary>
            Public ReadOnly Property Tel_Geschäft() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Tel_Geschäft), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Fax returns its String property object through the shared GetItem lookup.
            ''' </summary>
            Public ReadOnly Property Fax() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Fax), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Handy resolves its key in the same way as the other contact accessors.
            ''' </summary>
            Public ReadOnly Property Handy() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Handy), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' Email is a String property like the others. Nothing in this lookup checks the format
            ''' of the value stored in it.
            ''' </summary>
            Public ReadOnly Property Email() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Email), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property
            ''' <summary>
            ''' The type argument here is Nullable(Of Date), not Date, so the TryCast only succeeds
            ''' if the stored property was created with the nullable type, matching the _Geb_Datum
            ''' field. The property's value can therefore be Nothing.
            ''' </summary>
            Public ReadOnly Property Geb_Datum() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Geb_Datum), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Patient, Patient.DetailsClass, Global.System.Nullable(Of Date)))
                End Get
            End Property
        End Class
#End Region
    End Class
#End Region
End Class
