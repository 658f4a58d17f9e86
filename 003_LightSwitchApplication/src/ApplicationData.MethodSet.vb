Partial Public Class ApplicationData
    Inherits Global.Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        ''' <summary>
        ''' Shared Sub New runs once, before the first DetailsClass instance is created and before
        ''' any shared member of DetailsClass is first used. The Patient reads inside it therefore
        ''' finish before the public constructor below starts. It reads only the Patient entries and
        ''' does not touch the entries for any other entity type.
        ''' </summary>
        Shared Sub New()
            ' Both locals are never read again. The statements only access the Patient entries of
            ' MethodSetProperties and PropertySetProperties once, when DetailsClass is first
            ' initialized. Deleting them changes when those shared entries are first touched.
            Dim methodEntry As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry = ApplicationData.DetailsClass.MethodSetProperties.PatientSet_Single
            ' The declared entity type Patient must agree with the entry stored for PatientSet, or
            ' the assignment will not hold.
            Dim propertyEntry As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Patient).Entry = ApplicationData.DetailsClass.PropertySetProperties.PatientSet
        End Sub

        ''' <summary>
        ''' DetailsClass is NotInheritable, so no subclass can extend this setup. Its typing comes
        ''' entirely from the generic arguments in the Inherits clause, which tie it to
        ''' ApplicationData, PropertySet and MethodSet.
        ''' </summary>
        Public Sub New()
            ' VB requires MyBase.New to be the first statement of a constructor, so any setup
            ' added to this body must come after the base DataServiceDetails initialization.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Shadows hides the base member and does not override it. Code holding a DetailsClass
        ''' reference gets the MethodSet type, but code holding a base-typed reference still reaches
        ''' the base member.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As ApplicationData.DetailsClass.MethodSet
            Get
                ' The base value is returned unchanged; only the type that callers see is
                ' narrowed.
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Shadows here also hides rather than overrides, so only a DetailsClass reference sees the
        ''' PropertySet type.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As ApplicationData.DetailsClass.PropertySet
            Get
                ' Like Methods, this getter keeps no copy of its own. Each read goes back to the
                ' base member, so a caller never sees a value that differs from what the base
                ' holds.
                Return MyBase.Properties
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
        Partial Public NotInheritable Class MethodSet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.DataServiceMethodSet(Of ApplicationData, ApplicationData.DetailsClass)

            ''' <summary>
            ''' The attributes on MethodSet hide it from IntelliSense and make the debugger step
            ''' over it. Its members are still reachable through Methods.
            ''' </summary>
            Public Sub New()
                ' MethodSet declares no fields, so every getter below reads through GetItem on
                ' each access instead of caching the result. Repeated reads of one property repeat
                ' both the lookup and the cast.
                MyBase.New()
            End Sub

            ''' <summary>
            ''' Properties with no access modifier are Public in VB. Each getter looks up the entry
            ''' stored under the MethodSetProperties key of the same name and casts it. CType throws
            ''' InvalidCastException when the stored entry has another type, and passes Nothing
            ''' through unchanged.
            ''' </summary>
            ReadOnly Property PatientSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Patient)
                Get
                    ' The key is the same shared MethodSetProperties.PatientSet_Single entry that
                    ' the DetailsClass shared constructor reads into methodEntry, and both places
                    ' name Patient as the third type argument. A change to the entity type has to
                    ' be made in both places together.
                    Return CType(Me.GetItem(MethodSetProperties.PatientSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Patient))
                End Get
            End Property
            ''' <summary>
            ''' The _SingleOrDefault entry has a key of its own, separate from the _Single one.
            ''' Swapping the key between the pair returns the other method with no error, because
            ''' both share the same cast type.
            ''' </summary>
            ReadOnly Property PatientSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Patient)
                Get
                    ' This getter looks its entry up afresh on each call and reuses nothing from
                    ' PatientSet_Single. The two share a cast type but never a key.
                    Return CType(Me.GetItem(MethodSetProperties.PatientSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Patient))
                End Get
            End Property


            ''' <summary>
            ''' ZipCodeSet_Single repeats the Patient pattern with ZipCode as the type argument.
            ''' When copying a getter for another entity, change four things together: the property
            ''' name, the MethodSetProperties key, and the type argument in both the declaration and
            ''' the CType.
            ''' </summary>
            ReadOnly Property ZipCodeSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ZipCode)
                Get
                    ' Example: if the entry stored under MethodSetProperties.ZipCodeSet_Single
                    ' were a CreateScalarQueryMethod for Country, this Return would throw
                    ' InvalidCastException. Generic instantiations with different type arguments
                    ' are unrelated types. CountrySet_Single would still return normally.
                    Return CType(Me.GetItem(MethodSetProperties.ZipCodeSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ZipCode))
                End Get
            End Property
            ''' <summary>
            ''' The return type is the same as that of ZipCodeSet_Single, so the compiler cannot
            ''' tell the two apart at a call site. The choice between the _Single and
            ''' _SingleOrDefault method rests only on which property name the caller writes.
            ''' </summary>
            ReadOnly Property ZipCodeSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ZipCode)
                Get
                    ' This property has a getter only, so MethodSet gives callers no way to assign
                    ' an entry under this key.
                    Return CType(Me.GetItem(MethodSetProperties.ZipCodeSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ZipCode))
                End Get
            End Property

            ''' <summary>
            ''' No Qry getter in MethodSet takes Country as its type argument. For Country, callers
            ''' get the two scalar lookups here and no search query.
            ''' </summary>
            ReadOnly Property CountrySet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Country)
                Get
                    ' The first two type arguments, ApplicationData and DetailsClass, are the same
                    ' in every cast of MethodSet; only the third, the entity type, changes from
                    ' getter to getter.
                    Return CType(Me.GetItem(MethodSetProperties.CountrySet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Country))
                End Get
            End Property

            ''' <summary>
            ''' The _SingleOrDefault key for Country is read independently of CountrySet_Single, so
            ''' a wrongly typed entry under one key leaves the other getter unaffected.
            ''' </summary>
            ReadOnly Property CountrySet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Country)
                Get
                    ' If GetItem hands back an entry of another type, the exception surfaces at
                    ' this Return inside the property getter, not at the caller's later use of the
                    ' method.
                    Return CType(Me.GetItem(MethodSetProperties.CountrySet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Country))
                End Get
            End Property

            ''' <summary>
            ''' Language follows the same two-getter pattern as Country, with no search query of its
            ''' own among these properties.
            ''' </summary>
            ReadOnly Property LanguageSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Language)
                Get
                    ' MethodSetProperties is named without qualification here and resolves to the
                    ' ApplicationData.DetailsClass.MethodSetProperties that the shared constructor
                    ' names in full.
                    Return CType(Me.GetItem(MethodSetProperties.LanguageSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Language))
                End Get
            End Property
            ReadOnly Property LanguageSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Language)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.LanguageSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Language))
                End Get
            End Property

            ''' <summary>
            ''' Search queries are cast to CreateQueryMethod, while the _Single lookups use
            ''' CreateScalarQueryMethod. The key and the cast type must stay in step, or the cast
            ''' fails on first access rather than at build time.
            ''' </summary>
            ReadOnly Property QryPatientSuchen() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Patient)
                Get
                    ' Patient has three getters in MethodSet: the two scalar lookups above and
                    ' this query, each read under its own key. No other Qry getter here yields
                    ' Patient.
                    Return CType(Me.GetItem(MethodSetProperties.QryPatientSuchen), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Patient))
                End Get
            End Property
            ''' <summary>
            ''' Numbers, like Patient, gets a scalar pair and a search query. The three getters
            ''' share the Numbers type argument but read three different keys.
            ''' </summary>
            ReadOnly Property NumbersSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Numbers)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.NumbersSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Numbers))
                End Get
            End Property

            ''' <summary>
            ''' The _SingleOrDefault getter for Numbers reads its own key, and only the name suffix
            ''' separates it from NumbersSet_Single at the call site.
            ''' </summary>
            ReadOnly Property NumbersSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Numbers)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.NumbersSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Numbers))
                End Get
            End Property

            ''' <summary>
            ''' QryNumbersSuchen yields Numbers records, the same entity type that NumbersSet_Single
            ''' and NumbersSet_SingleOrDefault return.
            ''' </summary>
            ReadOnly Property QryNumbersSuchen() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Numbers)
                Get
                    ' As for every getter here, the property name and the MethodSetProperties
                    ' member it reads are spelled alike. Renaming one does not carry over to the
                    ' other.
                    Return CType(Me.GetItem(MethodSetProperties.QryNumbersSuchen), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Numbers))
                End Get
            End Property

            ''' <summary>
            ''' FreifelderGruppe and FreifelderFelder each get two scalar getters here and one
            ''' search query below, so each type is reached through three keys.
            ''' </summary>
            ReadOnly Property FreifelderGruppeSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderGruppe)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.FreifelderGruppeSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderGruppe))
                End Get
            End Property

            ReadOnly Property FreifelderGruppeSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderGruppe)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.FreifelderGruppeSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderGruppe))
                End Get
            End Property

            ''' <summary>
            ''' FreifelderFelderSet_Single reads a key that differs from FreifelderGruppeSet_Single
            ''' only in its middle word, and the two cast to different entity types. A key copied
            ''' from the Gruppe getter would throw InvalidCastException on first read.
            ''' </summary>
            ReadOnly Property FreifelderFelderSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderFelder)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.FreifelderFelderSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderFelder))
                End Get
            End Property

            ''' <summary>
            ''' The _SingleOrDefault getter for FreifelderFelder has its own key, so the Gruppe and
            ''' Felder pairs use four separate keys in all.
            ''' </summary>
            ReadOnly Property FreifelderFelderSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderFelder)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.FreifelderFelderSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, FreifelderFelder))
                End Get
            End Property

            ''' <summary>
            ''' The query names use "FreiFeld" while the entity types use "Freifelder". A text
            ''' search for the entity name will not find these two queries.
            ''' </summary>
            ReadOnly Property QrySearchFreiFeldGruppe() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, FreifelderGruppe)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QrySearchFreiFeldGruppe), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, FreifelderGruppe))
                End Get
            End Property

            ''' <summary>
            ''' QrySearchFreiFeldFelder yields FreifelderFelder records, not FreifelderGruppe. Only
            ''' the last word of each name tells the two queries apart.
            ''' </summary>
            ReadOnly Property QrySearchFreiFeldFelder() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, FreifelderFelder)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QrySearchFreiFeldFelder), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, FreifelderFelder))
                End Get
            End Property

            ''' <summary>
            ''' Garant follows the Patient layout: two scalar lookups and QrySearchGarant, all three
            ''' with Garant as the type argument.
            ''' </summary>
            ReadOnly Property GarantSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Garant)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.GarantSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Garant))
                End Get
            End Property

            ReadOnly Property GarantSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Garant)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.GarantSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Garant))
                End Get
            End Property

            ''' <summary>
            ''' QrySearchGarant yields Garant records, the same type as GarantSet.
            ''' </summary>
            ReadOnly Property QrySearchGarant() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Garant)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QrySearchGarant), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Garant))
                End Get
            End Property
            ''' <summary>
            ''' Mitarbeiter also has the scalar pair and one search query, QryMitarbeiterSearch,
            ''' each read under its own key.
            ''' </summary>
            ReadOnly Property MitarbeiterSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MitarbeiterSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter))
                End Get
            End Property

            ReadOnly Property MitarbeiterSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MitarbeiterSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter))
                End Get
            End Property

            ''' <summary>
            ''' The word order here is Qry…Search, unlike QryPatientSuchen and QrySearchGarant.
            ''' Search by entity type rather than by a naming pattern.
            ''' </summary>
            ReadOnly Property QryMitarbeiterSearch() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QryMitarbeiterSearch), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter))
                End Get
            End Property

            ''' <summary>
            ''' MWST and MWSTDetail are two separate entity types, each with a scalar pair and its
            ''' own query. The MWST getters never return MWSTDetail records, and the reverse holds
            ''' too.
            ''' </summary>
            ReadOnly Property MWSTSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWST)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MWSTSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWST))
                End Get
            End Property

            ReadOnly Property MWSTSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWST)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MWSTSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWST))
                End Get
            End Property

            ''' <summary>
            ''' The key MWSTDetailSet_Single begins with the same letters as MWSTSet_Single. A key
            ''' taken from the MWST pair would fail the cast here, because the type argument is
            ''' MWSTDetail.
            ''' </summary>
            ReadOnly Property MWSTDetailSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWSTDetail)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MWSTDetailSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWSTDetail))
                End Get
            End Property

            ''' <summary>
            ''' The MWSTDetail pair and QryMwstDetail are the three getters here that name
            ''' MWSTDetail.
            ''' </summary>
            ReadOnly Property MWSTDetailSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWSTDetail)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MWSTDetailSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, MWSTDetail))
                End Get
            End Property

            ''' <summary>
            ''' QryMwstDetail works over MWSTDetail, while QryMwst below works over MWST. The names
            ''' differ only by their suffix, so check the type argument when using either one.
            ''' </summary>
            ReadOnly Property QryMwstDetail() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, MWSTDetail)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QryMwstDetail), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, MWSTDetail))
                End Get
            End Property

            ''' <summary>
            ''' QryMwst is the only Qry getter in MethodSet cast with MWST as its type argument.
            ''' </summary>
            ReadOnly Property QryMwst() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, MWST)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QryMwst), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, MWST))
                End Get
            End Property

            ''' <summary>
            ''' Medikamente has the scalar pair and QryMedikamenteSearch, three getters sharing one
            ''' type argument.
            ''' </summary>
            ReadOnly Property MedikamenteSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Medikamente)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MedikamenteSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Medikamente))
                End Get
            End Property

            ReadOnly Property MedikamenteSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Medikamente)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.MedikamenteSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Medikamente))
                End Get
            End Property

            ''' <summary>
            ''' QryMedikamenteSearch yields Medikamente records, the same type as MedikamenteSet.
            ''' </summary>
            ReadOnly Property QryMedikamenteSearch() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Medikamente)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.QryMedikamenteSearch), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Medikamente))
                End Get
            End Property
            ''' <summary>
            ''' Zahlungskonditionen has the scalar pair only; no Qry getter here takes it as its
            ''' type argument.
            ''' </summary>
            ReadOnly Property ZahlungskonditionenSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Zahlungskonditionen)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.ZahlungskonditionenSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Zahlungskonditionen))
                End Get
            End Property

            ReadOnly Property ZahlungskonditionenSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Zahlungskonditionen)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.ZahlungskonditionenSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Zahlungskonditionen))
                End Get
            End Property

            ''' <summary>
            ''' The entity type here is TarifSetItem, so the set name and the type name differ. The
            ''' same applies to TarifChildSet with TarifChildSetItem and to LaborChildSet with
            ''' LaborChildSetItem.
            ''' </summary>
            ReadOnly Property TarifSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifSetItem)
                Get
                    ' The key is named after the set, TarifSet_Single, while the cast names the
                    ' type TarifSetItem. A text search for TarifSetItem finds the casts but not
                    ' the key names.
                    Return CType(Me.GetItem(MethodSetProperties.TarifSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifSetItem))
                End Get
            End Property

            ''' <summary>
            ''' Both TarifSet getters name TarifSetItem in their casts, so a caller typing the
            ''' result must use TarifSetItem, not a type called TarifSet.
            ''' </summary>
            ReadOnly Property TarifSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifSetItem)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.TarifSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifSetItem))
                End Get
            End Property
            ''' <summary>
            ''' Subtotal, like Zahlungskonditionen, has only the scalar pair among these getters and
            ''' no search query.
            ''' </summary>
            ReadOnly Property SubtotalSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Subtotal)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.SubtotalSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Subtotal))
                End Get
            End Property

            ReadOnly Property SubtotalSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Subtotal)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.SubtotalSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Subtotal))
                End Get
            End Property
            ''' <summary>
            ''' TarifChildSetItem is a separate entity type from TarifSetItem. The two lookups
            ''' cannot be swapped even though their keys look alike.
            ''' </summary>
            ReadOnly Property TarifChildSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifChildSetItem)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.TarifChildSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifChildSetItem))
                End Get
            End Property

            ''' <summary>
            ''' The key TarifChildSet_SingleOrDefault differs from TarifSet_SingleOrDefault by one
            ''' word. Pairing this getter with the TarifSet key would fail the cast, since the type
            ''' argument here is TarifChildSetItem.
            ''' </summary>
            ReadOnly Property TarifChildSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifChildSetItem)
                Get
                    Return CType(Me.GetItem(MethodSetProperties.TarifChildSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifChildSetItem))
                End Get
            End Property

            ''' <summary>
            ''' QryTarifSearch yields TarifSetItem records, the type of TarifSet, and never
            ''' TarifChildSetItem.
            ''' </summary>
            ReadOnly Property QryTarifSearch() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, TarifSetItem)

                Get

                    ' No Qry getter in MethodSet takes TarifChildSetItem, so child records are
                    ' reached only through their scalar pair.
                    Return CType(Me.GetItem(MethodSetProperties.QryTarifSearch), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, TarifSetItem))

                End Get

            End Property


            ''' <summary>
            ''' Labor, LaborChildSetItem and Labor01 are three distinct entity types. Each getter
            ''' below names one of them, and an entry stored for one cannot be cast to another.
            ''' </summary>
            ReadOnly Property LaborSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Labor)

                Get

                    Return CType(Me.GetItem(MethodSetProperties.LaborSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Labor))

                End Get

            End Property

            ''' <summary>
            ''' LaborSet_SingleOrDefault reads its own key. Only its name separates it from
            ''' LaborSet_Single, since both return the same Labor-typed method.
            ''' </summary>
            ReadOnly Property LaborSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Labor)

                Get

                    Return CType(Me.GetItem(MethodSetProperties.LaborSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Labor))

                End Get

            End Property

            ''' <summary>
            ''' LaborChildSet follows the TarifChildSet layout: the set name differs from the type
            ''' name LaborChildSetItem, and there is a scalar pair with no search query.
            ''' </summary>
            ReadOnly Property LaborChildSet_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, LaborChildSetItem)

                Get

                    Return CType(Me.GetItem(MethodSetProperties.LaborChildSet_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, LaborChildSetItem))

                End Get

            End Property

            ''' <summary>
            ''' Both LaborChildSet getters cast to LaborChildSetItem, so an entry stored for Labor
            ''' under either key would make the read throw InvalidCastException.
            ''' </summary>
            ReadOnly Property LaborChildSet_SingleOrDefault() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, LaborChildSetItem)

                Get

                    Return CType(Me.GetItem(MethodSetProperties.LaborChildSet_SingleOrDefault), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, LaborChildSetItem))

                End Get

            End Property

            ''' <summary>
            ''' QryLaborSearch yields Labor records only. It returns neither LaborChildSetItem nor
            ''' Labor01 records.
            ''' </summary>
            ReadOnly Property QryLaborSearch() As Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Labor)

                Get

                    ' Labor is the only type in this group with a search query; the two
                    ' LaborChildSet getters and Labor01Set_Single have none.
                    Return CType(Me.GetItem(MethodSetProperties.QryLaborSearch), Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Labor))

                End Get

            End Property



            ''' <summary>
            ''' Labor01 is an entity type of its own, distinct from Labor, and it is looked up under
            ''' its own key, Labor01Set_Single.
            ''' </summary>
            ReadOnly Property Labor01Set_Single() As Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Labor01)

                Get

                    ' Labor01 is reached through this single key in MethodSet. Unlike the other
                    ' entity types here, it has no _SingleOrDefault getter beside it.
                    Return CType(Me.GetItem(MethodSetProperties.Labor01Set_Single), Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Labor01))

                End Get

            End Property

        End Class

    End Class

End Class
