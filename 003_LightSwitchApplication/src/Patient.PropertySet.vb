' Gives the Patient entity's details object a typed view of its per-field property objects. Each
' read-only accessor passes its own key from Patient.DetailsClass.PropertySetProperties to the
' inherited EntityPropertySet.GetItem. It then narrows the untyped result with TryCast to the
' wrapper that fits the field: EntityStorageProperty for plain values, EntityReferenceProperty for
' one related ZipCode, Country or Numbers entity, and EntityCollectionProperty for the related
' ReOffKopf rows. PropertySet is a type argument of DetailsClass's EntityDetails base, which ties
' this set to Patient's details. No accessor holds state of its own, so every call goes back to
' the base lookup.
Imports Microsoft.LightSwitch.Details.Framework

Partial Public NotInheritable Class Patient
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Patient, Patient.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass, Patient.DetailsClass.IImplementation, Patient.DetailsClass.PropertySet, EntityCommandSet(Of Patient, Patient.DetailsClass), EntityMethodSet(Of Patient, Patient.DetailsClass))

        Partial Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Patient, Patient.DetailsClass)

            ''' <summary>
            ''' Every accessor below has this shape. It returns the property object, not the stored
            ''' string, so reading or writing the value goes through that object. TryCast returns
            ''' Nothing instead of throwing when the item under the key is not an
            ''' EntityStorageProperty of String. If the type argument here and the type the key's
            ''' item actually has drift apart, callers get Nothing and fail later, at first use,
            ''' instead of here.
            ''' </summary>
            Public ReadOnly Property Beruf() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Beruf), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Nothing in this accessor looks at the content. No length, format or emptiness rule
            ''' is applied at this point, and the String type argument alone puts no bound on what
            ''' can be stored.
            ''' </summary>
            Public ReadOnly Property Soz_Vers_Nr() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Soz_Vers_Nr), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The four diagnosis accessors are separate slots, each with its own key. They are not
            ''' an indexed list, so adding another means a new key and a new accessor written in
            ''' this same form, and code that loops over them must name each one.
            ''' </summary>
            Public ReadOnly Property Diangnose1() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Diangnose1), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Same String storage wrapper as the neighbouring diagnosis accessor. The item is
            ''' looked up by this accessor's own key, so reading or changing this slot has no effect
            ''' on the others.
            ''' </summary>
            Public ReadOnly Property Diagnose2() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Diagnose2), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Diagnose3() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Diagnose3), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Diagnose4() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Diagnose4), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Nullable(Of Boolean) gives three stored states: True, False and Nothing for never
            ''' set. In Visual Basic a plain If on a Nothing value takes the False branch, so unset
            ''' and False look the same there unless the caller checks HasValue first.
            ''' </summary>
            Public ReadOnly Property Exitus() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Exitus), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Boolean)))
                End Get
            End Property

            ''' <summary>
            ''' Uses the same three-state type as Exitus. Nothing and False are different stored
            ''' values even though both fail an If test, so code that saves False where Nothing was
            ''' will change the record.
            ''' </summary>
            Public ReadOnly Property Eltern_Adresse_Verwenden() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Eltern_Adresse_Verwenden), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Boolean)))
                End Get
            End Property

            ''' <summary>
            ''' Opens the block of e_ prefixed string accessors, which runs through e_Email. Its
            ''' related references, e_plzOrt and e_Land, are declared further down as reference
            ''' accessors, so this group is split between two wrapper kinds.
            ''' </summary>
            Public ReadOnly Property e_Anrede() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Anrede), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Titel() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Titel), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Briefanrede() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Briefanrede), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Vorname() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Vorname), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Paired with e_Vorname above. Each of the two has its own key and wrapper, and
            ''' nothing here joins or checks them together.
            ''' </summary>
            Public ReadOnly Property e_Name() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Name), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Adresse() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Adresse), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' A second address line with its own key, separate from e_Adresse. Both are free
            ''' strings, and no rule here requires one to be filled before the other.
            ''' </summary>
            Public ReadOnly Property e_Adresse1() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Adresse1), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The four contact fields from here to e_Email are independent String wrappers. None
            ''' of them is parsed or validated by this accessor.
            ''' </summary>
            Public ReadOnly Property e_Tel_Privat() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Tel_Privat), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Tel_Ges() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Tel_Ges), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Fax() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Fax), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Handy() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Handy), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property e_Email() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Email), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Nullable(Of Date) allows the date to be empty. The time accessor that follows is a
            ''' separate String, so date and time are stored apart, and nothing here combines them
            ''' or checks that the string forms a valid time.
            ''' </summary>
            Public ReadOnly Property Recall_Datum() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_Datum), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Date)))
                End Get
            End Property

            ''' <summary>
            ''' Stored as String rather than as a date or time type. Any arithmetic or comparison on
            ''' it needs parsing by the caller, and a value that does not parse is not rejected
            ''' here.
            ''' </summary>
            Public ReadOnly Property Recall_Zeit() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_Zeit), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Recall_Typ() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_Typ), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Nullable(Of Integer) keeps Nothing distinct from 0. A caller computing with it, for
            ''' example adding it as a count of days to Recall_letzter_Termin, must decide what an
            ''' unset value means. With 14 stored the sum moves the date by 14 days, but with
            ''' Nothing a VB nullable addition yields Nothing.
            ''' </summary>
            Public ReadOnly Property Recall_Periode_in_Tagen() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_Periode_in_Tagen), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Integer)))
                End Get
            End Property

            ''' <summary>
            ''' Another Nullable(Of Integer). Zero and an empty field are different stored states,
            ''' so a loop or counter built on this value must treat Nothing explicitly.
            ''' </summary>
            Public ReadOnly Property Recall_wie_oft() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_wie_oft), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Integer)))
                End Get
            End Property

            ''' <summary>
            ''' A second nullable date, kept under its own key apart from Recall_Datum. Nothing here
            ''' keeps the two in any order relative to each other.
            ''' </summary>
            Public ReadOnly Property Recall_letzter_Termin() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_letzter_Termin), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Date)))
                End Get
            End Property

            ''' <summary>
            ''' Typed Nullable(Of Integer), while Recall_Typ above is a String. Callers must not
            ''' assume the two hold the same kind of value.
            ''' </summary>
            Public ReadOnly Property Recall_wie() As EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Recall_wie), EntityStorageProperty(Of Patient, Patient.DetailsClass, Nullable(Of Integer)))
                End Get
            End Property

            ''' <summary>
            ''' Opens the block of ag_ prefixed string accessors, matching the e_ block in shape.
            ''' Its related references, Ag_PlzOrt and ag_Land, appear further down as reference
            ''' accessors.
            ''' </summary>
            Public ReadOnly Property ag_Anrede() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Anrede), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Titel() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Titel), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Briefanrede() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Briefanrede), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Name() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Name), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Visual Basic identifiers are case-insensitive, so ag_vorname can also be called as
            ''' ag_Vorname. The key member it passes must still exist under some casing of this
            ''' name.
            ''' </summary>
            Public ReadOnly Property ag_vorname() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_vorname), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Adresse() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Adresse), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' A second address line for this group, with its own key. It mirrors e_Adresse1, and
            ''' nothing here requires the first line to be filled first.
            ''' </summary>
            Public ReadOnly Property ag_Adresse1() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Adresse1), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Two numbered phone slots are used here, where the e_ block has separately named
            ''' private and office ones. Code that copies between the groups must map them by hand.
            ''' </summary>
            Public ReadOnly Property ag_Tel1() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Tel1), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Tel2() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Tel2), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Fax() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Fax), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Handy() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Handy), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property ag_Email() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Email), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Frei1 through Frei12 are twelve interchangeable String slots, each reached by its
            ''' own key. No type or rule here tells them apart.
            ''' </summary>
            Public ReadOnly Property Frei1() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei1), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei2() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei2), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei3() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei3), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei4() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei4), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei5() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei5), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei6() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei6), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei7() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei7), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei8() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei8), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei9() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei9), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Two-digit suffixes follow the same pattern. The key names are distinct members, so
            ''' Frei1 and Frei10 never collide even though one name begins with the other.
            ''' </summary>
            Public ReadOnly Property Frei10() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei10), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei11() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei11), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Frei12() As EntityStorageProperty(Of Patient, Patient.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Frei12), EntityStorageProperty(Of Patient, Patient.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The first reference accessor. It returns an EntityReferenceProperty over one related
            ''' ZipCode entity rather than a stored value, and the related ZipCode is reached
            ''' through this wrapper. A wrong type argument again yields Nothing from TryCast, not
            ''' an exception.
            ''' </summary>
            Public ReadOnly Property PlzOrt() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.PlzOrt), EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode))
                End Get
            End Property

            ''' <summary>
            ''' This is the second of three accessors typed over ZipCode. Each passes a different
            ''' key, so each returns the wrapper for its own relationship, and code must pick the
            ''' one that matches the address group it is working with.
            ''' </summary>
            Public ReadOnly Property e_plzOrt() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_plzOrt), EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode))
                End Get
            End Property

            ''' <summary>
            ''' This is the third ZipCode reference, used by the ag_ group. Case-insensitivity lets
            ''' it be called as ag_PlzOrt, in line with the other members of that group.
            ''' </summary>
            Public ReadOnly Property Ag_PlzOrt() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Ag_PlzOrt), EntityReferenceProperty(Of Patient, Patient.DetailsClass, ZipCode))
                End Get
            End Property

            ''' <summary>
            ''' The first of three references to Country, one per address group. Like the ZipCode
            ''' ones, each is found under its own key.
            ''' </summary>
            Public ReadOnly Property Land() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Land), EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country))
                End Get
            End Property

            ''' <summary>
            ''' Country reference for the e_ group. It sits beside e_plzOrt, but nothing here checks
            ''' that the two agree with each other.
            ''' </summary>
            Public ReadOnly Property e_Land() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.e_Land), EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country))
                End Get
            End Property

            ''' <summary>
            ''' Country reference for the ag_ group, with its own key and wrapper, independent of
            ''' Land and e_Land.
            ''' </summary>
            Public ReadOnly Property ag_Land() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ag_Land), EntityReferenceProperty(Of Patient, Patient.DetailsClass, Country))
                End Get
            End Property

            ''' <summary>
            ''' Inside this class the name Numbers refers to this property itself. The target type
            ''' must therefore be written as Global.LightSwitchApplication.Numbers, or the compiler
            ''' would resolve Numbers to the property instead of the entity type.
            ''' </summary>
            Public ReadOnly Property Numbers() As EntityReferenceProperty(Of Patient, Patient.DetailsClass, Global.LightSwitchApplication.Numbers)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.Numbers), EntityReferenceProperty(Of Patient, Patient.DetailsClass, Global.LightSwitchApplication.Numbers))
                End Get
            End Property

            ''' <summary>
            ''' The only collection accessor. It returns an EntityCollectionProperty over the
            ''' ReOffKopf entities related to this patient, which may hold none, one or many rows,
            ''' rather than a single value or reference.
            ''' </summary>
            Public ReadOnly Property ReOffKopfCollection() As EntityCollectionProperty(Of Patient, Patient.DetailsClass, ReOffKopf)
                Get
                    Return TryCast(MyBase.GetItem(Patient.DetailsClass.PropertySetProperties.ReOffKopfCollection), EntityCollectionProperty(Of Patient, Patient.DetailsClass, ReOffKopf))
                End Get
            End Property

        End Class

    End Class

End Class
