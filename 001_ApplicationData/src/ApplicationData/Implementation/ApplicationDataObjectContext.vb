' Gives typed access to the application's entity sets through an Entity Framework ObjectContext,
' so callers can query and insert Patient, ZipCode, Tarif, Labor and the other records. Each
' constructor binds the context to the container named ApplicationDataObjectContext, and every set
' name string below is resolved against that container. Each read-only property creates its
' ObjectSet on first access and caches it in the private field declared right after it. Each AddTo
' method registers a new entity under the same set name string, and the entity is inserted on the
' next SaveChanges call. These strings are the only link to the model and must match its entity
' set names exactly.
Imports System.Data.Objects
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace ApplicationData.Implementation
    ''' <summary>
    ''' Derives from ObjectContext, so change tracking, SaveChanges and connection handling come
    ''' from the base class; this class only adds typed, named access to the container's entity
    ''' sets.
    ''' </summary>
    Public Class ApplicationDataObjectContext
        Inherits ObjectContext


        ''' <summary>
        ''' The "name=ApplicationDataObjectContext" form makes Entity Framework look up a connection
        ''' string of that name in the application configuration file, and construction fails if
        ''' there is none. The second argument becomes DefaultContainerName, which lets
        ''' CreateObjectSet and AddObject take bare set names such as "PatientSet" without a
        ''' container prefix.
        ''' </summary>
        Public Sub New()
            MyBase.New("name=ApplicationDataObjectContext", "ApplicationDataObjectContext")
        End Sub

        ''' <summary>
        ''' Takes either a full entity connection string or a "name=..." reference. The container
        ''' name stays fixed whatever is passed, so the model the string points to must define a
        ''' container called ApplicationDataObjectContext.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            MyBase.New(connectionString, "ApplicationDataObjectContext")
        End Sub

        ''' <summary>
        ''' Reuses an EntityConnection the caller has already built, so the caller decides which
        ''' model and store it points to. The container name is still forced to
        ''' ApplicationDataObjectContext.
        ''' </summary>
        Public Sub New(ByVal connection As EntityConnection)
            MyBase.New(connection, "ApplicationDataObjectContext")
        End Sub


        ''' <summary>
        ''' The set is created on the first read and cached, so later reads return the same
        ''' ObjectSet instance and every query built from it shares this context's change tracking.
        ''' CreateObjectSet throws if "PatientSet" does not name a set of Patient entities in the
        ''' default container.
        ''' </summary>
        Public ReadOnly Property PatientSet() As ObjectSet(Of Patient)
            Get
                ' Nothing means the set has not been created yet. Once assigned, the field is
                ' never reset for the life of the context, so the check runs CreateObjectSet at
                ' most once per property.
                If (_PatientSet Is Nothing) Then
                    _PatientSet = MyBase.CreateObjectSet(Of Patient)("PatientSet")
                End If
                Return _PatientSet
            End Get
        End Property
        ''' <summary>
        ''' Backing cache for PatientSet; it stays Nothing until the property is first read.
        ''' </summary>
        Private _PatientSet As ObjectSet(Of Patient)

        ''' <summary>
        ''' Uses the same lazy pattern as PatientSet. The string "ZipCodeSet" must stay identical to
        ''' the one in AddToZipCodeSet so that queries and inserts target the same set.
        ''' </summary>
        Public ReadOnly Property ZipCodeSet() As ObjectSet(Of ZipCode)
            Get
                If (_ZipCodeSet Is Nothing) Then
                    _ZipCodeSet = MyBase.CreateObjectSet(Of ZipCode)("ZipCodeSet")
                End If
                Return _ZipCodeSet
            End Get
        End Property
        Private _ZipCodeSet As ObjectSet(Of ZipCode)

        ''' <summary>
        ''' Each remaining property repeats this create-once-then-cache pattern. Only the entity
        ''' type and the set name string change between them.
        ''' </summary>
        Public ReadOnly Property CountrySet() As ObjectSet(Of Country)
            Get
                If (_CountrySet Is Nothing) Then
                    _CountrySet = MyBase.CreateObjectSet(Of Country)("CountrySet")
                End If
                Return _CountrySet
            End Get
        End Property
        Private _CountrySet As ObjectSet(Of Country)

        Public ReadOnly Property LanguageSet() As ObjectSet(Of Language)
            Get
                If (_LanguageSet Is Nothing) Then
                    _LanguageSet = MyBase.CreateObjectSet(Of Language)("LanguageSet")
                End If
                Return _LanguageSet
            End Get
        End Property
        Private _LanguageSet As ObjectSet(Of Language)

        ''' <summary>
        ''' The set name "NumbersSet" and the entity type Numbers are matched to the model only by
        ''' this string. Renaming the property alone changes nothing in the mapping.
        ''' </summary>
        Public ReadOnly Property NumbersSet() As ObjectSet(Of Numbers)
            Get
                If (_NumbersSet Is Nothing) Then
                    _NumbersSet = MyBase.CreateObjectSet(Of Numbers)("NumbersSet")
                End If
                Return _NumbersSet
            End Get
        End Property
        Private _NumbersSet As ObjectSet(Of Numbers)

        Public ReadOnly Property FreifelderGruppeSet() As ObjectSet(Of FreifelderGruppe)
            Get
                If (_FreifelderGruppeSet Is Nothing) Then
                    _FreifelderGruppeSet = MyBase.CreateObjectSet(Of FreifelderGruppe)("FreifelderGruppeSet")
                End If
                Return _FreifelderGruppeSet
            End Get
        End Property
        Private _FreifelderGruppeSet As ObjectSet(Of FreifelderGruppe)

        Public ReadOnly Property FreifelderFelderSet() As ObjectSet(Of FreifelderFelder)
            Get
                If (_FreifelderFelderSet Is Nothing) Then
                    _FreifelderFelderSet = MyBase.CreateObjectSet(Of FreifelderFelder)("FreifelderFelderSet")
                End If
                Return _FreifelderFelderSet
            End Get
        End Property
        Private _FreifelderFelderSet As ObjectSet(Of FreifelderFelder)

        ''' <summary>
        ''' Reading GarantSet before any data access is not required, because AddToGarantSet goes
        ''' through AddObject with the set name and never touches this cached field.
        ''' </summary>
        Public ReadOnly Property GarantSet() As ObjectSet(Of Garant)
            Get
                If (_GarantSet Is Nothing) Then
                    _GarantSet = MyBase.CreateObjectSet(Of Garant)("GarantSet")
                End If
                Return _GarantSet
            End Get
        End Property
        Private _GarantSet As ObjectSet(Of Garant)

        Public ReadOnly Property MitarbeiterSet() As ObjectSet(Of Mitarbeiter)
            Get
                If (_MitarbeiterSet Is Nothing) Then
                    _MitarbeiterSet = MyBase.CreateObjectSet(Of Mitarbeiter)("MitarbeiterSet")
                End If
                Return _MitarbeiterSet
            End Get
        End Property
        Private _MitarbeiterSet As ObjectSet(Of Mitarbeiter)

        ''' <summary>
        ''' The backing field for MWSTSet and the one for MWSTDetailSet are separate caches, so
        ''' reading one property does not create the other set.
        ''' </summary>
        Public ReadOnly Property MWSTSet() As ObjectSet(Of MWST)
            Get
                If (_MWSTSet Is Nothing) Then
                    _MWSTSet = MyBase.CreateObjectSet(Of MWST)("MWSTSet")
                End If
                Return _MWSTSet
            End Get
        End Property
        Private _MWSTSet As ObjectSet(Of MWST)

        Public ReadOnly Property MWSTDetailSet() As ObjectSet(Of MWSTDetail)
            Get
                If (_MWSTDetailSet Is Nothing) Then
                    _MWSTDetailSet = MyBase.CreateObjectSet(Of MWSTDetail)("MWSTDetailSet")
                End If
                Return _MWSTDetailSet
            End Get
        End Property
        Private _MWSTDetailSet As ObjectSet(Of MWSTDetail)

        Public ReadOnly Property MedikamenteSet() As ObjectSet(Of Medikamente)
            Get
                If (_MedikamenteSet Is Nothing) Then
                    _MedikamenteSet = MyBase.CreateObjectSet(Of Medikamente)("MedikamenteSet")
                End If
                Return _MedikamenteSet
            End Get
        End Property
        Private _MedikamenteSet As ObjectSet(Of Medikamente)

        Public ReadOnly Property ZahlungskonditionenSet() As ObjectSet(Of Zahlungskonditionen)
            Get
                If (_ZahlungskonditionenSet Is Nothing) Then
                    _ZahlungskonditionenSet = MyBase.CreateObjectSet(Of Zahlungskonditionen)("ZahlungskonditionenSet")
                End If
                Return _ZahlungskonditionenSet
            End Get
        End Property
        Private _ZahlungskonditionenSet As ObjectSet(Of Zahlungskonditionen)

        ''' <summary>
        ''' The property and the set are both called "TarifSet", but the entity type is
        ''' TarifSetItem. The string names the model's entity set and the type parameter names the
        ''' entity, so renaming either one without the model breaks the mapping.
        ''' </summary>
        Public ReadOnly Property TarifSet() As ObjectSet(Of TarifSetItem)
            Get
                If (_TarifSet Is Nothing) Then
                    _TarifSet = MyBase.CreateObjectSet(Of TarifSetItem)("TarifSet")
                End If
                Return _TarifSet
            End Get
        End Property
        Private _TarifSet As ObjectSet(Of TarifSetItem)

        Public ReadOnly Property SubtotalSet() As ObjectSet(Of Subtotal)
            Get
                If (_SubtotalSet Is Nothing) Then
                    _SubtotalSet = MyBase.CreateObjectSet(Of Subtotal)("SubtotalSet")
                End If
                Return _SubtotalSet
            End Get
        End Property
        Private _SubtotalSet As ObjectSet(Of Subtotal)

        ''' <summary>
        ''' Follows the same split as TarifSet: the model set is "TarifChildSet" and it holds
        ''' TarifChildSetItem entities.
        ''' </summary>
        Public ReadOnly Property TarifChildSet() As ObjectSet(Of TarifChildSetItem)
            Get
                If (_TarifChildSet Is Nothing) Then
                    _TarifChildSet = MyBase.CreateObjectSet(Of TarifChildSetItem)("TarifChildSet")
                End If
                Return _TarifChildSet
            End Get
        End Property
        Private _TarifChildSet As ObjectSet(Of TarifChildSetItem)

        Public ReadOnly Property LaborSet() As ObjectSet(Of Labor)
            Get
                If (_LaborSet Is Nothing) Then
                    _LaborSet = MyBase.CreateObjectSet(Of Labor)("LaborSet")
                End If
                Return _LaborSet
            End Get
        End Property
        Private _LaborSet As ObjectSet(Of Labor)

        ''' <summary>
        ''' The set "LaborChildSet" holds LaborChildSetItem entities, matching the naming split used
        ''' for TarifSet and TarifChildSet.
        ''' </summary>
        Public ReadOnly Property LaborChildSet() As ObjectSet(Of LaborChildSetItem)
            Get
                If (_LaborChildSet Is Nothing) Then
                    _LaborChildSet = MyBase.CreateObjectSet(Of LaborChildSetItem)("LaborChildSet")
                End If
                Return _LaborChildSet
            End Get
        End Property
        Private _LaborChildSet As ObjectSet(Of LaborChildSetItem)

        ''' <summary>
        ''' Labor01Set is a separate set from LaborSet, with its own entity type Labor01 and its own
        ''' cache field, so entities added to one never show up in the other.
        ''' </summary>
        Public ReadOnly Property Labor01Set() As ObjectSet(Of Labor01)
            Get
                If (_Labor01Set Is Nothing) Then
                    _Labor01Set = MyBase.CreateObjectSet(Of Labor01)("Labor01Set")
                End If
                Return _Labor01Set
            End Get
        End Property
        Private _Labor01Set As ObjectSet(Of Labor01)

        Public ReadOnly Property LaborChild01Set() As ObjectSet(Of LaborChild01)
            Get
                If (_LaborChild01Set Is Nothing) Then
                    _LaborChild01Set = MyBase.CreateObjectSet(Of LaborChild01)("LaborChild01Set")
                End If
                Return _LaborChild01Set
            End Get
        End Property
        Private _LaborChild01Set As ObjectSet(Of LaborChild01)

        Public ReadOnly Property Tarif01Set() As ObjectSet(Of Tarif01)
            Get
                If (_Tarif01Set Is Nothing) Then
                    _Tarif01Set = MyBase.CreateObjectSet(Of Tarif01)("Tarif01Set")
                End If
                Return _Tarif01Set
            End Get
        End Property
        Private _Tarif01Set As ObjectSet(Of Tarif01)

        Public ReadOnly Property TarifChild01Set() As ObjectSet(Of TarifChild01)
            Get
                If (_TarifChild01Set Is Nothing) Then
                    _TarifChild01Set = MyBase.CreateObjectSet(Of TarifChild01)("TarifChild01Set")
                End If
                Return _TarifChild01Set
            End Get
        End Property
        Private _TarifChild01Set As ObjectSet(Of TarifChild01)

        Public ReadOnly Property ModusTarifSet() As ObjectSet(Of ModusTarif)
            Get
                If (_ModusTarifSet Is Nothing) Then
                    _ModusTarifSet = MyBase.CreateObjectSet(Of ModusTarif)("ModusTarifSet")
                End If
                Return _ModusTarifSet
            End Get
        End Property
        Private _ModusTarifSet As ObjectSet(Of ModusTarif)


        ''' <summary>
        ''' Uses the same lazy pattern. The string "ModusTarifChildSet" must match
        ''' AddToModusTarifChildSet, which passes the same literal.
        ''' </summary>
        Public ReadOnly Property ModusTarifChildSet() As ObjectSet(Of ModusTarifChild)
            Get
                If (_ModusTarifChildSet Is Nothing) Then
                    _ModusTarifChildSet = MyBase.CreateObjectSet(Of ModusTarifChild)("ModusTarifChildSet")
                End If
                Return _ModusTarifChildSet
            End Get
        End Property
        Private _ModusTarifChildSet As ObjectSet(Of ModusTarifChild)

        Public ReadOnly Property ModusLaborSet() As ObjectSet(Of ModusLabor)
            Get
                If (_ModusLaborSet Is Nothing) Then
                    _ModusLaborSet = MyBase.CreateObjectSet(Of ModusLabor)("ModusLaborSet")
                End If
                Return _ModusLaborSet
            End Get
        End Property
        Private _ModusLaborSet As ObjectSet(Of ModusLabor)

        Public ReadOnly Property ModusLaborChildSet() As ObjectSet(Of ModusLaborChild)
            Get
                If (_ModusLaborChildSet Is Nothing) Then
                    _ModusLaborChildSet = MyBase.CreateObjectSet(Of ModusLaborChild)("ModusLaborChildSet")
                End If
                Return _ModusLaborChildSet
            End Get
        End Property
        Private _ModusLaborChildSet As ObjectSet(Of ModusLaborChild)

        ''' <summary>
        ''' ReOffKopfSet and ReOffPosSet are independent sets. Nothing in this class links a
        ''' ReOffPos to its ReOffKopf, so any such relationship comes from the entity types and the
        ''' model.
        ''' </summary>
        Public ReadOnly Property ReOffKopfSet() As ObjectSet(Of ReOffKopf)
            Get
                If (_ReOffKopfSet Is Nothing) Then
                    _ReOffKopfSet = MyBase.CreateObjectSet(Of ReOffKopf)("ReOffKopfSet")
                End If
                Return _ReOffKopfSet
            End Get
        End Property
        Private _ReOffKopfSet As ObjectSet(Of ReOffKopf)

        Public ReadOnly Property ReOffPosSet() As ObjectSet(Of ReOffPos)
            Get
                If (_ReOffPosSet Is Nothing) Then
                    _ReOffPosSet = MyBase.CreateObjectSet(Of ReOffPos)("ReOffPosSet")
                End If
                Return _ReOffPosSet
            End Get
        End Property
        Private _ReOffPosSet As ObjectSet(Of ReOffPos)

        Public ReadOnly Property ParameterSet() As ObjectSet(Of Parameter)
            Get
                If (_ParameterSet Is Nothing) Then
                    _ParameterSet = MyBase.CreateObjectSet(Of Parameter)("ParameterSet")
                End If
                Return _ParameterSet
            End Get
        End Property
        Private _ParameterSet As ObjectSet(Of Parameter)

        Public ReadOnly Property TarifBlockSet() As ObjectSet(Of TarifBlock)
            Get
                If (_TarifBlockSet Is Nothing) Then
                    _TarifBlockSet = MyBase.CreateObjectSet(Of TarifBlock)("TarifBlockSet")
                End If
                Return _TarifBlockSet
            End Get
        End Property
        Private _TarifBlockSet As ObjectSet(Of TarifBlock)

        Public ReadOnly Property TarifBlockDetailSet() As ObjectSet(Of TarifBlockDetail)
            Get
                If (_TarifBlockDetailSet Is Nothing) Then
                    _TarifBlockDetailSet = MyBase.CreateObjectSet(Of TarifBlockDetail)("TarifBlockDetailSet")
                End If
                Return _TarifBlockDetailSet
            End Get
        End Property
        Private _TarifBlockDetailSet As ObjectSet(Of TarifBlockDetail)

        ''' <summary>
        ''' This is the last of the cached sets. Each property here has a matching AddTo method
        ''' below that uses the identical set name string.
        ''' </summary>
        Public ReadOnly Property Table1ItemSet() As ObjectSet(Of Table1Item)
            Get
                If (_Table1ItemSet Is Nothing) Then
                    _Table1ItemSet = MyBase.CreateObjectSet(Of Table1Item)("Table1ItemSet")
                End If
                Return _Table1ItemSet
            End Get
        End Property
        Private _Table1ItemSet As ObjectSet(Of Table1Item)


        ''' <summary>
        ''' Puts the patient into the Added state under "PatientSet". Nothing reaches the database
        ''' until SaveChanges is called on this same context. The set is identified only by string,
        ''' so the argument must be the entity type that set holds.
        ''' </summary>
        Public Sub AddToPatientSet(ByVal patient As Patient)
            MyBase.AddObject("PatientSet", patient)
        End Sub

        ''' <summary>
        ''' Calls AddObject directly with the set name, so it works even if ZipCodeSet has never
        ''' been read. After SaveChanges, the entity can be seen through that property's queries.
        ''' </summary>
        Public Sub AddToZipCodeSet(ByVal zipCode As ZipCode)
            MyBase.AddObject("ZipCodeSet", zipCode)
        End Sub

        Public Sub AddToCountrySet(ByVal country As Country)
            MyBase.AddObject("CountrySet", country)
        End Sub

        Public Sub AddToLanguageSet(ByVal language As Language)
            MyBase.AddObject("LanguageSet", language)
        End Sub

        Public Sub AddToNumbersSet(ByVal numbers As Numbers)
            MyBase.AddObject("NumbersSet", numbers)
        End Sub

        Public Sub AddToFreifelderGruppeSet(ByVal freifelderGruppe As FreifelderGruppe)
            MyBase.AddObject("FreifelderGruppeSet", freifelderGruppe)
        End Sub

        Public Sub AddToFreifelderFelderSet(ByVal freifelderFelder As FreifelderFelder)
            MyBase.AddObject("FreifelderFelderSet", freifelderFelder)
        End Sub

        Public Sub AddToGarantSet(ByVal garant As Garant)
            MyBase.AddObject("GarantSet", garant)
        End Sub

        Public Sub AddToMitarbeiterSet(ByVal mitarbeiter As Mitarbeiter)
            MyBase.AddObject("MitarbeiterSet", mitarbeiter)
        End Sub

        Public Sub AddToMWSTSet(ByVal mWST As MWST)
            MyBase.AddObject("MWSTSet", mWST)
        End Sub

        Public Sub AddToMWSTDetailSet(ByVal mWSTDetail As MWSTDetail)
            MyBase.AddObject("MWSTDetailSet", mWSTDetail)
        End Sub

        Public Sub AddToMedikamenteSet(ByVal medikamente As Medikamente)
            MyBase.AddObject("MedikamenteSet", medikamente)
        End Sub

        Public Sub AddToZahlungskonditionenSet(ByVal zahlungskonditionen As Zahlungskonditionen)
            MyBase.AddObject("ZahlungskonditionenSet", zahlungskonditionen)
        End Sub

        ''' <summary>
        ''' Adds to the set named "TarifSet", the same literal the TarifSet property uses, even
        ''' though the entity type is TarifSetItem.
        ''' </summary>
        Public Sub AddToTarifSet(ByVal tarifSetItem As TarifSetItem)
            MyBase.AddObject("TarifSet", tarifSetItem)
        End Sub

        Public Sub AddToSubtotalSet(ByVal subtotal As Subtotal)
            MyBase.AddObject("SubtotalSet", subtotal)
        End Sub

        ''' <summary>
        ''' The set "TarifChildSet" takes TarifChildSetItem entities, consistent with the
        ''' TarifChildSet property.
        ''' </summary>
        Public Sub AddToTarifChildSet(ByVal tarifChildSetItem As TarifChildSetItem)
            MyBase.AddObject("TarifChildSet", tarifChildSetItem)
        End Sub

        Public Sub AddToLaborSet(ByVal labor As Labor)
            MyBase.AddObject("LaborSet", labor)
        End Sub

        ''' <summary>
        ''' The set "LaborChildSet" takes LaborChildSetItem entities, consistent with the
        ''' LaborChildSet property.
        ''' </summary>
        Public Sub AddToLaborChildSet(ByVal laborChildSetItem As LaborChildSetItem)
            MyBase.AddObject("LaborChildSet", laborChildSetItem)
        End Sub

        Public Sub AddToLabor01Set(ByVal labor01 As Labor01)
            MyBase.AddObject("Labor01Set", labor01)
        End Sub

        Public Sub AddToLaborChild01Set(ByVal laborChild01 As LaborChild01)
            MyBase.AddObject("LaborChild01Set", laborChild01)
        End Sub

        Public Sub AddToTarif01Set(ByVal tarif01 As Tarif01)
            MyBase.AddObject("Tarif01Set", tarif01)
        End Sub

        Public Sub AddToTarifChild01Set(ByVal tarifChild01 As TarifChild01)
            MyBase.AddObject("TarifChild01Set", tarifChild01)
        End Sub

        Public Sub AddToModusTarifSet(ByVal modusTarif As ModusTarif)
            MyBase.AddObject("ModusTarifSet", modusTarif)
        End Sub

        Public Sub AddToModusTarifChildSet(ByVal modusTarifChild As ModusTarifChild)
            MyBase.AddObject("ModusTarifChildSet", modusTarifChild)
        End Sub

        Public Sub AddToModusLaborSet(ByVal modusLabor As ModusLabor)
            MyBase.AddObject("ModusLaborSet", modusLabor)
        End Sub

        Public Sub AddToModusLaborChildSet(ByVal modusLaborChild As ModusLaborChild)
            MyBase.AddObject("ModusLaborChildSet", modusLaborChild)
        End Sub

        ''' <summary>
        ''' Inserting ReOffKopf and ReOffPos entities through their separate AddTo calls still
        ''' commits them together in one SaveChanges on this context.
        ''' </summary>
        Public Sub AddToReOffKopfSet(ByVal reOffKopf As ReOffKopf)
            MyBase.AddObject("ReOffKopfSet", reOffKopf)
        End Sub

        Public Sub AddToReOffPosSet(ByVal reOffPos As ReOffPos)
            MyBase.AddObject("ReOffPosSet", reOffPos)
        End Sub

        Public Sub AddToParameterSet(ByVal parameter As Parameter)
            MyBase.AddObject("ParameterSet", parameter)
        End Sub

        Public Sub AddToTarifBlockSet(ByVal tarifBlock As TarifBlock)
            MyBase.AddObject("TarifBlockSet", tarifBlock)
        End Sub

        Public Sub AddToTarifBlockDetailSet(ByVal tarifBlockDetail As TarifBlockDetail)
            MyBase.AddObject("TarifBlockDetailSet", tarifBlockDetail)
        End Sub

        ''' <summary>
        ''' This is the last insert helper. Like the others, it only stages the entity, and a later
        ''' SaveChanges performs the insert.
        ''' </summary>
        Public Sub AddToTable1ItemSet(ByVal table1Item As Table1Item)
            MyBase.AddObject("Table1ItemSet", table1Item)
        End Sub

    End Class

End Namespace
