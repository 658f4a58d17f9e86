' Defines the ModusTarif entity together with the DetailsClass machinery that stores and describes
' its data. ModusTarif holds no fields of its own: each public property passes Me and a shared
' Entry from PropertySetProperties to DetailsClass.GetValue, SetValue or GetQuery. Each Entry
' bundles the property name with delegates to small shared methods, and its stub hands over the
' matching Data field of whichever DetailsClass instance it is given, so one entry serves every
' instance. Scalar entries copy values to and from ImplementationEntity through members that
' IImplementation declares, while the two collections and the ModusLabor reference go through
' relationship helpers on DetailsClass. Construction runs the base constructor before
' DetailsClass.Initialize, and the shared constructor of DetailsClass forces every Entry to exist
' before that class is first used.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Collections.Generic
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Internal

''' <summary>
''' NotInheritable, so extra behaviour cannot come from a subclass. The class passes itself and its
''' nested DetailsClass as the type arguments of EntityObject, and every member below depends on
''' that pairing, because all access goes through DetailsClass rather than through fields of this
''' class.
''' </summary>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
Public NotInheritable Class ModusTarif
    Inherits EntityObject(Of ModusTarif, ModusTarif.DetailsClass)

    ''' <summary>
    ''' Chains to the one-argument constructor with Nothing; the CType gives Nothing the parameter's
    ''' exact type so the call binds to that constructor. An instance made this way still runs
    ''' DetailsClass.Initialize, but the entity set handed to the base constructor is Nothing, which
    ''' matters for code that follows Details.EntitySet, as DataWorkspace does.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New()
        Me.New(CType(Nothing, EntitySet(Of ModusTarif)))
    End Sub

    ''' <summary>
    ''' VB requires MyBase.New as the first statement, so the EntityObject base is built with the
    ''' given set before DetailsClass.Initialize(Me) runs. Every property accessor of this class
    ''' goes through DetailsClass, so no property should be read or written before that second call;
    ''' __ModusTarif_CreateNew in DetailsClass builds entities through this constructor.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Sub New(entitySet As EntitySet(Of ModusTarif))
        MyBase.New(entitySet)
        ' Initialize receives the object only after its base part is complete; code placed between
        ' these two calls that touched a property would run before the details are initialized.
        DetailsClass.Initialize(Me)
    End Sub

    ''' <summary>
    ''' Private and reached only by name inside this class. The Global prefix is needed because
    ''' inside ModusTarif the bare name Application resolves to this very property, so
    ''' Application.Current without Global would not reach the application class.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Private ReadOnly Property Application As IApplication(Of DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Follows the chain Details, EntitySet, its Details, DataService, its Details, DataWorkspace,
    ''' then DirectCasts to this application's DataWorkspace type. DirectCast throws
    ''' InvalidCastException when the object is of another type and passes Nothing through
    ''' unchanged, so a Nothing at the end of the chain is returned as Nothing, while a Nothing
    ''' earlier in the chain fails with NullReferenceException on the next member access.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Private ReadOnly Property DataWorkspace As DataWorkspace
        Get
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Integer key read and written through the shared Id entry. As a value type it never returns
    ''' Nothing: under VB rules assigning Nothing stores 0. The matching _Id_ComputeIsReadOnly
    ''' returns False, so the entry itself never marks Id read-only.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Id As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(value As Integer)
            ' SetValue gets the same entry as the getter; getter and setter must name the same
            ' entry, or a write would land in a different property's storage from the one read
            ' back.
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' EditorBrowsable Advanced hides this property from IntelliSense unless advanced members are
    ''' shown; it stays public and callable. As a Byte array it can hold Nothing, unlike the Integer
    ''' properties, and Is only compares array references, so two values with equal bytes must be
    ''' compared element by element.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), EditorBrowsable(EditorBrowsableState.Advanced)>
    Public Property RowVersion As Byte()
        Get
            Return DetailsClass.GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(value As Byte())
            DetailsClass.SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' String passed straight through GetValue and SetValue; it may be Nothing or empty, and
    ''' _Bezeichnung_Validate adds no results, so this class enforces neither a required value nor a
    ''' length.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Bezeichnung As String
        Get
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set(value As String)
            DetailsClass.SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property

    ''' <summary>
    ''' Option Strict Off allows implicit narrowing into this Integer: assigning 2.5 rounds to even
    ''' and stores 2, 3.5 stores 4, and the String "12" stores 12, while "abc" compiles but throws
    ''' InvalidCastException at run time. The same holds for every Integer property in this class.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Laufzeit As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Laufzeit)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Laufzeit, value)
        End Set
    End Property

    ''' <summary>
    ''' First of four Integer properties with parallel names, each with its own entry and storage
    ''' field; writing one never changes the others, and none has validation here, so a value such
    ''' as -3 is accepted by this class.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Mahnung1 As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung1)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung1, value)
        End Set
    End Property

    ''' <summary>
    ''' Works like Mahnung1 but through the Mahnung2 entry; since the four accessors differ only in
    ''' the entry they pass, a copied accessor that kept the wrong entry would silently read another
    ''' property's storage.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Mahnung2 As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung2)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung2, value)
        End Set
    End Property

    ''' <summary>
    ''' Integer like its siblings, so Nothing assigned here becomes 0; code that must tell no value
    ''' apart from 0 cannot do so with this property, unlike the nullable Spesen properties.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Mahnung3 As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung3)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung3, value)
        End Set
    End Property

    ''' <summary>
    ''' Last of the four Mahnung properties; each is a separate property, so code treating them as a
    ''' series has to branch on the number, for example a Select Case whose Case 4 reads Mahnung4.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Mahnung4 As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung4)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Mahnung4, value)
        End Set
    End Property

    ''' <summary>
    ''' Nullable Decimal, so unlike the Integer properties it can report no value: HasValue is False
    ''' after assigning Nothing. VB lifts arithmetic over Nothing, so with Spesen1 = 2.50D and
    ''' Spesen2 = Nothing, Spesen1 + Spesen2 is Nothing rather than 2.50D; GetValueOrDefault() turns
    ''' a missing value into 0 first.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Spesen1 As Nullable(Of Decimal)
        Get
            Return DetailsClass.GetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen1)
        End Get
        Set(value As Nullable(Of Decimal))
            DetailsClass.SetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen1, value)
        End Set
    End Property

    ''' <summary>
    ''' Same nullable behaviour as Spesen1 through its own entry; comparisons are lifted too, so
    ''' Spesen2 &gt; 0D with Spesen2 Nothing yields Nothing, which an If statement treats as False.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Spesen2 As Nullable(Of Decimal)
        Get
            Return DetailsClass.GetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen2)
        End Get
        Set(value As Nullable(Of Decimal))
            DetailsClass.SetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen2, value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps exact decimal fractions, so 0.10D added three times gives exactly 0.30D, which
    ''' Double would not; the value may still be Nothing as with the other Spesen properties.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Spesen3 As Nullable(Of Decimal)
        Get
            Return DetailsClass.GetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen3)
        End Get
        Set(value As Nullable(Of Decimal))
            DetailsClass.SetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen3, value)
        End Set
    End Property

    ''' <summary>
    ''' Last of the four nullable amounts; summing 5D, Nothing, 1.5D and Nothing with
    ''' GetValueOrDefault gives 6.5D, while adding the four properties directly gives Nothing.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Spesen4 As Nullable(Of Decimal)
        Get
            Return DetailsClass.GetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen4)
        End Get
        Set(value As Nullable(Of Decimal))
            DetailsClass.SetValue(Of Nullable(Of Decimal))(Me, DetailsClass.PropertySetProperties.Spesen4, value)
        End Set
    End Property

    ''' <summary>
    ''' String that may be Nothing; VB's = operator treats Nothing and "" as equal, so Formular = ""
    ''' is True in both cases, whereas Formular Is Nothing is True only for the first.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Formular As String
        Get
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Formular)
        End Get
        Set(value As String)
            DetailsClass.SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Formular, value)
        End Set
    End Property

    ''' <summary>
    ''' Integer without validation in this class, so 0 or -1 are stored as given; callers using it
    ''' as a count need to check the range themselves.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property AnzahlKopien As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.AnzahlKopien)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.AnzahlKopien, value)
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer storage like Laufzeit, not an entity reference: it uses an
    ''' EntityStorageProperty entry, whereas ModusLabor below uses an EntityReferenceProperty and
    ''' returns an entity object.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Tarif As Integer
        Get
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Tarif)
        End Get
        Set(value As Integer)
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Tarif, value)
        End Set
    End Property

    ''' <summary>
    ''' Boolean stored through its own entry; assigning Nothing stores False, and under Option
    ''' Strict Off the String "True" converts to True while "yes" throws InvalidCastException.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Versicherung As Boolean
        Get
            Return DetailsClass.GetValue(Of Boolean)(Me, DetailsClass.PropertySetProperties.Versicherung)
        End Get
        Set(value As Boolean)
            DetailsClass.SetValue(Of Boolean)(Me, DetailsClass.PropertySetProperties.Versicherung, value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only: there is no setter, so the collection object can be obtained but not replaced
    ''' through this property. The getter calls GetValue with the element type ModusTarifChild and
    ''' the collection entry and returns the result as EntityCollection(Of ModusTarifChild).
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ModusTarifChildCollection As EntityCollection(Of ModusTarifChild)
        Get
            ' The type argument here is the element type, not the collection type, which selects
            ' the GetValue form used for collection entries rather than the scalar form the
            ' properties above use.
            Return DetailsClass.GetValue(Of ModusTarifChild)(Me, DetailsClass.PropertySetProperties.ModusTarifChildCollection)
        End Get
    End Property

    ''' <summary>
    ''' Uses GetQuery with the same ModusTarifChildCollection entry as the collection property, so
    ''' both describe one relationship; this one returns it as IDataServiceQueryable instead of
    ''' EntityCollection.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ModusTarifChildCollectionQuery As IDataServiceQueryable(Of ModusTarifChild)
        Get
            Return DetailsClass.GetQuery(Of ModusTarifChild)(Me, DetailsClass.PropertySetProperties.ModusTarifChildCollection)
        End Get
    End Property

    ''' <summary>
    ''' Single related entity rather than a value; as a reference type it can be Nothing. Reads and
    ''' writes pass through the EntityReferenceProperty entry, and the implementation side is
    ''' handled by _ModusLabor_GetImplementationValue and _ModusLabor_SetImplementationValue further
    ''' down.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ModusLabor As ModusLabor
        Get
            Return DetailsClass.GetValue(Of ModusLabor)(Me, DetailsClass.PropertySetProperties.ModusLabor)
        End Get
        Set(value As ModusLabor)
            DetailsClass.SetValue(Of ModusLabor)(Me, DetailsClass.PropertySetProperties.ModusLabor, value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only collection of ReOffKopf built like ModusTarifChildCollection: GetValue with the
    ''' element type and the ReOffKopfCollection entry.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ReOffKopfCollection As EntityCollection(Of ReOffKopf)
        Get
            Return DetailsClass.GetValue(Of ReOffKopf)(Me, DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    ''' <summary>
    ''' Query form of the same ReOffKopfCollection entry; the two properties differ only in calling
    ''' GetQuery instead of GetValue and in the type they return.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ReOffKopfCollectionQuery As IDataServiceQueryable(Of ReOffKopf)
        Get
            Return DetailsClass.GetQuery(Of ReOffKopf)(Me, DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    ''' <summary>
    ''' Hidden from IntelliSense by EditorBrowsable Never. Its six type arguments tie the base
    ''' EntityDetails to this entity, to itself, to IImplementation for the data behind it, to
    ''' PropertySet for property lookup, and to the command and method sets. Instances carry the
    ''' Data fields below, while all shared wiring lives in the nested PropertySetProperties.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), EditorBrowsable(EditorBrowsableState.Never)>
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of ModusTarif, ModusTarif.DetailsClass, ModusTarif.DetailsClass.IImplementation, ModusTarif.DetailsClass.PropertySet, EntityCommandSet(Of ModusTarif, ModusTarif.DetailsClass), EntityMethodSet(Of ModusTarif, ModusTarif.DetailsClass))

        ''' <summary>
        ''' One Data field per property, held per instance, while the matching Entry objects are
        ''' shared. The stub and relationship methods in PropertySetProperties can reach these
        ''' Private fields because nested types see their container's private members. A new
        ''' property needs a field here, an entry, an IImplementation member, a PropertySet accessor
        ''' and a public accessor, all kept in step.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Id As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _RowVersion As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte()).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Bezeichnung As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Laufzeit As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Mahnung1 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Mahnung2 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Mahnung3 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Mahnung4 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Spesen1 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Spesen2 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Spesen3 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Spesen4 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Formular As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _AnzahlKopien As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Tarif As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _Versicherung As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean).Data
        ''' <summary>
        ''' Collection state uses EntityCollectionProperty Data rather than storage Data, matching
        ''' the collection entry's type; it is handed with its entry to GetReferencedEntities.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _ModusTarifChildCollection As EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild).Data
        ''' <summary>
        ''' Reference state for ModusLabor uses EntityReferenceProperty Data;
        ''' _ModusLabor_GetImplementationValue, _ModusLabor_SetImplementationValue and
        ''' _ModusLabor_Refresh each pass this field together with the ModusLabor entry.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _ModusLabor As EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private _ReOffKopfCollection As EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf).Data

        #Region "ModusTarif"

        ''' <summary>
        ''' Shared entity-level entry built from three delegates: a function that constructs a
        ''' ModusTarif for a given set, a Sub taking an entity, and a function taking an entity and
        ''' returning Boolean. Being Shared ReadOnly with an inline initializer, it is created once,
        ''' as part of DetailsClass's shared initialization.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __ModusTarifEntry As EntityDetails(Of ModusTarif, ModusTarif.DetailsClass).Entry = New EntityDetails(Of ModusTarif, ModusTarif.DetailsClass).Entry( _
                    AddressOf __ModusTarif_CreateNew,
                    AddressOf __ModusTarif_Created,
                    AddressOf __ModusTarif_AllowSaveWithErrors)

        ''' <summary>
        ''' VB runs inline shared initializers such as __ModusTarifEntry first, then this body. The
        ''' body reads PropertySetProperties.Id, and that first access makes the runtime run
        ''' PropertySetProperties' own shared initialization, which builds every Entry declared
        ''' there, not just Id.
        ''' </summary>
        Shared Sub New()
            ' Only the read matters; the value kept in initializeEntry plays no further part.
            ' Without this line, entry creation would wait until some other code first touched
            ' PropertySetProperties.
            Dim initializeEntry As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = ModusTarif.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Constructs through the public constructor that takes the set, so an entity made through
        ''' this delegate gets the same base construction and DetailsClass.Initialize call as one
        ''' built by hand; es may be Nothing, as the parameterless constructor also allows.
        ''' </summary>
        Private Shared Function __ModusTarif_CreateNew(es As EntitySet(Of ModusTarif)) As ModusTarif
            Return New ModusTarif(es)
        End Function

        ''' <summary>
        ''' Empty body, so an entity passed here is left exactly as it arrived.
        ''' </summary>
        Private Shared Sub __ModusTarif_Created(e As ModusTarif)
        End Sub

        ''' <summary>
        ''' Returns False for every entity; e is not inspected, so no state of the entity can change
        ''' the answer.
        ''' </summary>
        Private Shared Function __ModusTarif_AllowSaveWithErrors(e As ModusTarif) As Boolean
            Dim result As Boolean = False
            Return result
        End Function

        #End Region

        ''' <summary>
        ''' All instance state sits in the Data fields above; this constructor itself sets none of
        ''' it.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows hides the base member of the same name rather than overriding it, so which one
        ''' runs depends on the static type of the reference; both hand back the same
        ''' MyBase.Commands object, here typed as the concrete command set.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As EntityCommandSet(Of ModusTarif, ModusTarif.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same Shadows pattern as Commands, exposing MyBase.Methods under its concrete method-set
        ''' type.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As EntityMethodSet(Of ModusTarif, ModusTarif.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns MyBase.Properties typed as this file's PropertySet, which gives callers the
        ''' per-property accessors below, such as Properties.Laufzeit, without a cast.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As ModusTarif.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed lookup over the entity's property objects. Each accessor asks MyBase.GetItem for
        ''' the item belonging to one shared entry and TryCasts it to that property's concrete type;
        ''' the constructor is empty, so all state lives in the base EntityPropertySet.
        ''' </summary>
        <DebuggerNonUserCode(), EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of ModusTarif, ModusTarif.DetailsClass)

            Public Sub New()
            End Sub

            Public ReadOnly Property Id As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing when the item is Nothing or not
                    ' an EntityStorageProperty of Integer, so callers must test for Nothing rather
                    ' than catch an exception.
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property RowVersion As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte()))
                End Get
            End Property

            Public ReadOnly Property Bezeichnung As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Bezeichnung), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Laufzeit As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Laufzeit), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Mahnung1 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Mahnung1), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Mahnung2 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Mahnung2), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Mahnung3 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Mahnung3), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Mahnung4 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Mahnung4), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Nullable(Of Decimal) must match exactly: an item typed with plain Decimal is a
            ''' different generic type and would make this TryCast return Nothing, so the entry, the
            ''' field and this accessor must use identical types.
            ''' </summary>
            Public ReadOnly Property Spesen1 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Spesen1), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)))
                End Get
            End Property

            Public ReadOnly Property Spesen2 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Spesen2), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)))
                End Get
            End Property

            Public ReadOnly Property Spesen3 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Spesen3), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)))
                End Get
            End Property

            Public ReadOnly Property Spesen4 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Spesen4), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)))
                End Get
            End Property

            Public ReadOnly Property Formular As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Formular), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property AnzahlKopien As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.AnzahlKopien), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Tarif As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Tarif), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Versicherung As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.Versicherung), EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean))
                End Get
            End Property

            ''' <summary>
            ''' Collection items are EntityCollectionProperty objects, not storage properties, so
            ''' the cast names that type; a mismatch would again give Nothing.
            ''' </summary>
            Public ReadOnly Property ModusTarifChildCollection As EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.ModusTarifChildCollection), EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for the ModusLabor entry, not the related entity that
            ''' ModusTarif.ModusLabor returns.
            ''' </summary>
            Public ReadOnly Property ModusLabor As EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.ModusLabor), EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor))
                End Get
            End Property

            ''' <summary>
            ''' Mirror of the ModusTarifChildCollection accessor for the ReOffKopfCollection entry.
            ''' </summary>
            Public ReadOnly Property ReOffKopfCollection As EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf)
                Get
                    Return TryCast(MyBase.GetItem(ModusTarif.DetailsClass.PropertySetProperties.ReOffKopfCollection), EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf))
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Friend, so visible only inside this assembly, and it holds no instance state. For each
        ''' property a region declares one Shared ReadOnly Entry plus the private shared methods
        ''' that entry points to, all built once when this class's shared initialization runs.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        Friend Class PropertySetProperties

            <DebuggerNonUserCode()>
            Public Sub New()
            End Sub

            #Region "Id"

            ''' <summary>
            ''' Builds the Id entry from its name string and six delegates in this order: stub,
            ''' read-only test, validation, get and set of the implementation value, and the
            ''' OnValueChanged hook. The string "Id" matches the public property name, and every
            ''' scalar region below repeats this shape with its own name and type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Id",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Id_Stub),
                        AddressOf _Id_ComputeIsReadOnly,
                        AddressOf _Id_Validate,
                        AddressOf _Id_GetImplementationValue,
                        AddressOf _Id_SetImplementationValue,
                        AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' c is a callback, d the details instance and sf an object forwarded unchanged;
            ''' calling c with d._Id is what lets a single shared entry reach the Id storage of
            ''' whichever instance it is working on.
            ''' </summary>
            Private Shared Sub _Id_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity; e is ignored, so this method never makes Id
            ''' read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' Adds nothing to r, so this class raises no validation results for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Id from d.ImplementationEntity; IImplementation declares Id as Integer,
            ''' matching the type this function returns, so no conversion takes place.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes v straight to ImplementationEntity.Id with no check, so any Integer,
            ''' including 0 or a negative, reaches the implementation as given.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Empty: a change to Id runs no extra code from this class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "RowVersion"

            ''' <summary>
            ''' Same six delegates as Id, typed with Byte(); ComputeIsReadOnly below also returns
            ''' False, so this entry does not lock the value against writes.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte()).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte()).Entry("RowVersion",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub),
                        AddressOf _RowVersion_ComputeIsReadOnly,
                        AddressOf _RowVersion_Validate,
                        AddressOf _RowVersion_GetImplementationValue,
                        AddressOf _RowVersion_SetImplementationValue,
                        AddressOf _RowVersion_OnValueChanged)

            Private Shared Sub _RowVersion_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Byte()).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._RowVersion, sf)
            End Sub

            Private Shared Function _RowVersion_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _RowVersion_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the array the implementation holds, exactly as
            ''' ImplementationEntity.RowVersion yields it.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(d As ModusTarif.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores the reference v as given; a Nothing v is passed on as Nothing.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(d As ModusTarif.DetailsClass, v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Bezeichnung"

            ''' <summary>
            ''' String is a reference type, so Nothing flows through both implementation methods of
            ''' this entry untouched.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Bezeichnung As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Entry("Bezeichnung",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Data)(AddressOf _Bezeichnung_Stub),
                        AddressOf _Bezeichnung_ComputeIsReadOnly,
                        AddressOf _Bezeichnung_Validate,
                        AddressOf _Bezeichnung_GetImplementationValue,
                        AddressOf _Bezeichnung_SetImplementationValue,
                        AddressOf _Bezeichnung_OnValueChanged)

            Private Shared Sub _Bezeichnung_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Bezeichnung, sf)
            End Sub

            Private Shared Function _Bezeichnung_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' A value of Nothing, "" or any length passes this method without adding anything to
            ''' r.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Bezeichnung_GetImplementationValue(d As ModusTarif.DetailsClass) As String
                Return d.ImplementationEntity.Bezeichnung
            End Function

            Private Shared Sub _Bezeichnung_SetImplementationValue(d As ModusTarif.DetailsClass, v As String)
                d.ImplementationEntity.Bezeichnung = v
            End Sub

            Private Shared Sub _Bezeichnung_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Laufzeit"

            ''' <summary>
            ''' The get and set methods of this entry use Integer, matching
            ''' IImplementation.Laufzeit, so values cross without conversion.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Laufzeit As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Laufzeit",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Laufzeit_Stub),
                        AddressOf _Laufzeit_ComputeIsReadOnly,
                        AddressOf _Laufzeit_Validate,
                        AddressOf _Laufzeit_GetImplementationValue,
                        AddressOf _Laufzeit_SetImplementationValue,
                        AddressOf _Laufzeit_OnValueChanged)

            Private Shared Sub _Laufzeit_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Laufzeit, sf)
            End Sub

            Private Shared Function _Laufzeit_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            ''' <summary>
            ''' No range check: 0 and negative numbers are not reported through r here.
            ''' </summary>
            Private Shared Sub _Laufzeit_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Laufzeit_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Laufzeit
            End Function

            Private Shared Sub _Laufzeit_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Laufzeit = v
            End Sub

            Private Shared Sub _Laufzeit_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Mahnung1"

            ''' <summary>
            ''' The four Mahnung regions are identical apart from their names, so a change to one
            ''' must be repeated in the others wherever they are meant to behave alike.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Mahnung1 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Mahnung1",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Mahnung1_Stub),
                        AddressOf _Mahnung1_ComputeIsReadOnly,
                        AddressOf _Mahnung1_Validate,
                        AddressOf _Mahnung1_GetImplementationValue,
                        AddressOf _Mahnung1_SetImplementationValue,
                        AddressOf _Mahnung1_OnValueChanged)

            ''' <summary>
            ''' Passes _Mahnung1 to c; a copied region that kept this field name would make another
            ''' entry read and write Mahnung1's storage.
            ''' </summary>
            Private Shared Sub _Mahnung1_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Mahnung1, sf)
            End Sub

            Private Shared Function _Mahnung1_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Mahnung1_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Mahnung1_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Mahnung1
            End Function

            Private Shared Sub _Mahnung1_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Mahnung1 = v
            End Sub

            Private Shared Sub _Mahnung1_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Mahnung2"

            ''' <summary>
            ''' Wired to the _Mahnung2 field and to the Mahnung2 members of ImplementationEntity and
            ''' nothing else.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Mahnung2 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Mahnung2",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Mahnung2_Stub),
                        AddressOf _Mahnung2_ComputeIsReadOnly,
                        AddressOf _Mahnung2_Validate,
                        AddressOf _Mahnung2_GetImplementationValue,
                        AddressOf _Mahnung2_SetImplementationValue,
                        AddressOf _Mahnung2_OnValueChanged)

            Private Shared Sub _Mahnung2_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Mahnung2, sf)
            End Sub

            Private Shared Function _Mahnung2_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Mahnung2_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Mahnung2_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Mahnung2
            End Function

            Private Shared Sub _Mahnung2_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Mahnung2 = v
            End Sub

            Private Shared Sub _Mahnung2_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Mahnung3"

            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Mahnung3 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Mahnung3",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Mahnung3_Stub),
                        AddressOf _Mahnung3_ComputeIsReadOnly,
                        AddressOf _Mahnung3_Validate,
                        AddressOf _Mahnung3_GetImplementationValue,
                        AddressOf _Mahnung3_SetImplementationValue,
                        AddressOf _Mahnung3_OnValueChanged)

            Private Shared Sub _Mahnung3_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Mahnung3, sf)
            End Sub

            Private Shared Function _Mahnung3_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Mahnung3_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Mahnung3_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Mahnung3
            End Function

            Private Shared Sub _Mahnung3_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Mahnung3 = v
            End Sub

            Private Shared Sub _Mahnung3_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Mahnung4"

            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Mahnung4 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Mahnung4",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Mahnung4_Stub),
                        AddressOf _Mahnung4_ComputeIsReadOnly,
                        AddressOf _Mahnung4_Validate,
                        AddressOf _Mahnung4_GetImplementationValue,
                        AddressOf _Mahnung4_SetImplementationValue,
                        AddressOf _Mahnung4_OnValueChanged)

            Private Shared Sub _Mahnung4_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Mahnung4, sf)
            End Sub

            Private Shared Function _Mahnung4_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Mahnung4_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Mahnung4_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Mahnung4
            End Function

            Private Shared Sub _Mahnung4_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Mahnung4 = v
            End Sub

            Private Shared Sub _Mahnung4_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Spesen1"

            ''' <summary>
            ''' Typed Nullable(Of Decimal) throughout: the stub's Data type, both implementation
            ''' methods and IImplementation.Spesen1 all use it, so Nothing travels from the public
            ''' property to the implementation without becoming 0.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Spesen1 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry("Spesen1",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data)(AddressOf _Spesen1_Stub),
                        AddressOf _Spesen1_ComputeIsReadOnly,
                        AddressOf _Spesen1_Validate,
                        AddressOf _Spesen1_GetImplementationValue,
                        AddressOf _Spesen1_SetImplementationValue,
                        AddressOf _Spesen1_OnValueChanged)

            Private Shared Sub _Spesen1_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Spesen1, sf)
            End Sub

            Private Shared Function _Spesen1_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Spesen1_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Spesen1_GetImplementationValue(d As ModusTarif.DetailsClass) As Nullable(Of Decimal)
                Return d.ImplementationEntity.Spesen1
            End Function

            ''' <summary>
            ''' A v of Nothing is written as Nothing, not 0D, so the implementation sees the same
            ''' missing value the caller set.
            ''' </summary>
            Private Shared Sub _Spesen1_SetImplementationValue(d As ModusTarif.DetailsClass, v As Nullable(Of Decimal))
                d.ImplementationEntity.Spesen1 = v
            End Sub

            Private Shared Sub _Spesen1_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Spesen2"

            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Spesen2 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry("Spesen2",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data)(AddressOf _Spesen2_Stub),
                        AddressOf _Spesen2_ComputeIsReadOnly,
                        AddressOf _Spesen2_Validate,
                        AddressOf _Spesen2_GetImplementationValue,
                        AddressOf _Spesen2_SetImplementationValue,
                        AddressOf _Spesen2_OnValueChanged)

            Private Shared Sub _Spesen2_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Spesen2, sf)
            End Sub

            Private Shared Function _Spesen2_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Spesen2_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Spesen2_GetImplementationValue(d As ModusTarif.DetailsClass) As Nullable(Of Decimal)
                Return d.ImplementationEntity.Spesen2
            End Function

            Private Shared Sub _Spesen2_SetImplementationValue(d As ModusTarif.DetailsClass, v As Nullable(Of Decimal))
                d.ImplementationEntity.Spesen2 = v
            End Sub

            Private Shared Sub _Spesen2_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Spesen3"

            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Spesen3 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry("Spesen3",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data)(AddressOf _Spesen3_Stub),
                        AddressOf _Spesen3_ComputeIsReadOnly,
                        AddressOf _Spesen3_Validate,
                        AddressOf _Spesen3_GetImplementationValue,
                        AddressOf _Spesen3_SetImplementationValue,
                        AddressOf _Spesen3_OnValueChanged)

            Private Shared Sub _Spesen3_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Spesen3, sf)
            End Sub

            Private Shared Function _Spesen3_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Spesen3_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Spesen3_GetImplementationValue(d As ModusTarif.DetailsClass) As Nullable(Of Decimal)
                Return d.ImplementationEntity.Spesen3
            End Function

            Private Shared Sub _Spesen3_SetImplementationValue(d As ModusTarif.DetailsClass, v As Nullable(Of Decimal))
                d.ImplementationEntity.Spesen3 = v
            End Sub

            Private Shared Sub _Spesen3_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Spesen4"

            ''' <summary>
            ''' Like the other Spesen entries its Validate adds nothing, so a negative amount such
            ''' as -1.5D passes this class.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Spesen4 As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Entry("Spesen4",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data)(AddressOf _Spesen4_Stub),
                        AddressOf _Spesen4_ComputeIsReadOnly,
                        AddressOf _Spesen4_Validate,
                        AddressOf _Spesen4_GetImplementationValue,
                        AddressOf _Spesen4_SetImplementationValue,
                        AddressOf _Spesen4_OnValueChanged)

            Private Shared Sub _Spesen4_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Nullable(Of Decimal)).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Spesen4, sf)
            End Sub

            Private Shared Function _Spesen4_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Spesen4_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Spesen4_GetImplementationValue(d As ModusTarif.DetailsClass) As Nullable(Of Decimal)
                Return d.ImplementationEntity.Spesen4
            End Function

            Private Shared Sub _Spesen4_SetImplementationValue(d As ModusTarif.DetailsClass, v As Nullable(Of Decimal))
                d.ImplementationEntity.Spesen4 = v
            End Sub

            Private Shared Sub _Spesen4_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Formular"

            ''' <summary>
            ''' String-typed entry; its ComputeIsReadOnly below returns False like that of every
            ''' other scalar here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Formular As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Entry("Formular",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Data)(AddressOf _Formular_Stub),
                        AddressOf _Formular_ComputeIsReadOnly,
                        AddressOf _Formular_Validate,
                        AddressOf _Formular_GetImplementationValue,
                        AddressOf _Formular_SetImplementationValue,
                        AddressOf _Formular_OnValueChanged)

            Private Shared Sub _Formular_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, String).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Formular, sf)
            End Sub

            Private Shared Function _Formular_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Formular_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Formular_GetImplementationValue(d As ModusTarif.DetailsClass) As String
                Return d.ImplementationEntity.Formular
            End Function

            Private Shared Sub _Formular_SetImplementationValue(d As ModusTarif.DetailsClass, v As String)
                d.ImplementationEntity.Formular = v
            End Sub

            Private Shared Sub _Formular_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "AnzahlKopien"

            ''' <summary>
            ''' The empty _AnzahlKopien_Validate means a count of 0 or -1 is not rejected here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly AnzahlKopien As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("AnzahlKopien",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _AnzahlKopien_Stub),
                        AddressOf _AnzahlKopien_ComputeIsReadOnly,
                        AddressOf _AnzahlKopien_Validate,
                        AddressOf _AnzahlKopien_GetImplementationValue,
                        AddressOf _AnzahlKopien_SetImplementationValue,
                        AddressOf _AnzahlKopien_OnValueChanged)

            Private Shared Sub _AnzahlKopien_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._AnzahlKopien, sf)
            End Sub

            Private Shared Function _AnzahlKopien_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _AnzahlKopien_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _AnzahlKopien_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.AnzahlKopien
            End Function

            Private Shared Sub _AnzahlKopien_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.AnzahlKopien = v
            End Sub

            Private Shared Sub _AnzahlKopien_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Tarif"

            ''' <summary>
            ''' An EntityStorageProperty of Integer, so Tarif is kept as a number and has no
            ''' navigation or refresh methods, unlike ModusLabor.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Tarif As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Entry("Tarif",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data)(AddressOf _Tarif_Stub),
                        AddressOf _Tarif_ComputeIsReadOnly,
                        AddressOf _Tarif_Validate,
                        AddressOf _Tarif_GetImplementationValue,
                        AddressOf _Tarif_SetImplementationValue,
                        AddressOf _Tarif_OnValueChanged)

            Private Shared Sub _Tarif_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Integer).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Tarif, sf)
            End Sub

            Private Shared Function _Tarif_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Tarif_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Tarif_GetImplementationValue(d As ModusTarif.DetailsClass) As Integer
                Return d.ImplementationEntity.Tarif
            End Function

            Private Shared Sub _Tarif_SetImplementationValue(d As ModusTarif.DetailsClass, v As Integer)
                d.ImplementationEntity.Tarif = v
            End Sub

            Private Shared Sub _Tarif_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "Versicherung"

            ''' <summary>
            ''' Typed Boolean; Get and Set move the value to and from
            ''' ImplementationEntity.Versicherung unchanged.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Versicherung As EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean).Entry = New EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean).Entry("Versicherung",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean).Data)(AddressOf _Versicherung_Stub),
                        AddressOf _Versicherung_ComputeIsReadOnly,
                        AddressOf _Versicherung_Validate,
                        AddressOf _Versicherung_GetImplementationValue,
                        AddressOf _Versicherung_SetImplementationValue,
                        AddressOf _Versicherung_OnValueChanged)

            Private Shared Sub _Versicherung_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityStorageProperty(Of ModusTarif, ModusTarif.DetailsClass, Boolean).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._Versicherung, sf)
            End Sub

            Private Shared Function _Versicherung_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _Versicherung_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Versicherung_GetImplementationValue(d As ModusTarif.DetailsClass) As Boolean
                Return d.ImplementationEntity.Versicherung
            End Function

            Private Shared Sub _Versicherung_SetImplementationValue(d As ModusTarif.DetailsClass, v As Boolean)
                d.ImplementationEntity.Versicherung = v
            End Sub

            Private Shared Sub _Versicherung_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "ModusTarifChildCollection"

            ''' <summary>
            ''' Collection entries take the name, the stub and two lookup functions only; there is
            ''' no read-only test, validation, setter or change hook for a collection here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusTarifChildCollection As EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild).Entry = New EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild).Entry("ModusTarifChildCollection",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild).Data)(AddressOf _ModusTarifChildCollection_Stub),
                        AddressOf _ModusTarifChildCollection_GetReferencedEntities,
                        AddressOf _ModusTarifChildCollection_GetEntityCollection)

            ''' <summary>
            ''' Same stub shape as the scalars, but the field handed to c holds collection Data.
            ''' </summary>
            Private Shared Sub _ModusTarifChildCollection_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusTarifChild).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._ModusTarifChildCollection, sf)
            End Sub

            ''' <summary>
            ''' Calls d.GetReferencedEntities with this shared entry and d's own
            ''' _ModusTarifChildCollection field, typed by ModusTarifChild and its DetailsClass;
            ''' inside this class the argument ModusTarifChildCollection names the shared entry
            ''' field, not the entity property.
            ''' </summary>
            Private Shared Function _ModusTarifChildCollection_GetReferencedEntities(d As ModusTarif.DetailsClass) As IEnumerable(Of ModusTarifChild)
                Return d.GetReferencedEntities(Of ModusTarifChild, ModusTarifChild.DetailsClass)(ModusTarifChildCollection, d._ModusTarifChildCollection)
            End Function

            ''' <summary>
            ''' Returns the implementation's collection untyped, as IImplementation declares it with
            ''' System.Collections.IEnumerable; callers needing ModusTarifChild elements must cast
            ''' each item.
            ''' </summary>
            Private Shared Function _ModusTarifChildCollection_GetEntityCollection(d As ModusTarif.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ModusTarifChildCollection
            End Function

            #End Region

            #Region "ModusLabor"

            ''' <summary>
            ''' Reference entries take more delegates than storage ones: after stub, read-only test
            ''' and validation come a core getter returning IEntityImplementation, a typed getter, a
            ''' setter, a refresh and the change hook, in this order.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModusLabor As EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor).Entry = New EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor).Entry("ModusLabor",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor).Data)(AddressOf _ModusLabor_Stub),
                        AddressOf _ModusLabor_ComputeIsReadOnly,
                        AddressOf _ModusLabor_Validate,
                        AddressOf _ModusLabor_GetCoreImplementationValue,
                        AddressOf _ModusLabor_GetImplementationValue,
                        AddressOf _ModusLabor_SetImplementationValue,
                        AddressOf _ModusLabor_Refresh,
                        AddressOf _ModusLabor_OnValueChanged)

            Private Shared Sub _ModusLabor_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityReferenceProperty(Of ModusTarif, ModusTarif.DetailsClass, ModusLabor).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._ModusLabor, sf)
            End Sub

            Private Shared Function _ModusLabor_ComputeIsReadOnly(e As ModusTarif) As Boolean
                Dim result As Boolean = False
                Return result
            End Function

            Private Shared Sub _ModusLabor_Validate(e As ModusTarif, r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw implementation object from ImplementationEntity.ModusLabor, typed
            ''' IEntityImplementation as the interface declares it, without turning it into a
            ''' ModusLabor.
            ''' </summary>
            Private Shared Function _ModusLabor_GetCoreImplementationValue(d As ModusTarif.DetailsClass) As IEntityImplementation
                Return d.ImplementationEntity.ModusLabor
            End Function

            ''' <summary>
            ''' Lets d.GetImplementationValue produce the ModusLabor entity from the entry and
            ''' d._ModusLabor. In the argument list ModusLabor is the shared entry field of this
            ''' class, while in the type arguments it names the entity type and its DetailsClass.
            ''' </summary>
            Private Shared Function _ModusLabor_GetImplementationValue(d As ModusTarif.DetailsClass) As ModusLabor
                Return d.GetImplementationValue(Of ModusLabor, ModusLabor.DetailsClass)(ModusLabor, d._ModusLabor)
            End Function

            ''' <summary>
            ''' Hands d.SetImplementationValue the entry, the _ModusLabor field, a lambda and v; the
            ''' lambda assigns its second argument to the ModusLabor member of its first, which is
            ''' how the write reaches the implementation, so it must name the member IImplementation
            ''' declares.
            ''' </summary>
            Private Shared Sub _ModusLabor_SetImplementationValue(d As ModusTarif.DetailsClass, v As ModusLabor)
                d.SetImplementationValue(Of ModusLabor, ModusLabor.DetailsClass)(ModusLabor, d._ModusLabor, Sub(i, ev) i.ModusLabor = ev, v)
            End Sub

            ''' <summary>
            ''' Passes the entry and d._ModusLabor to RefreshNavigationProperty; no scalar entry has
            ''' a counterpart, since they carry no navigation to refresh.
            ''' </summary>
            Private Shared Sub _ModusLabor_Refresh(d As ModusTarif.DetailsClass)
                d.RefreshNavigationProperty(Of ModusLabor)(ModusLabor, d._ModusLabor)
            End Sub

            Private Shared Sub _ModusLabor_OnValueChanged(e As ModusTarif)
            End Sub

            #End Region

            #Region "ReOffKopfCollection"

            ''' <summary>
            ''' Built the same way as the ModusTarifChildCollection entry, with ReOffKopf as element
            ''' type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ReOffKopfCollection As EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf).Entry = New EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf).Entry("ReOffKopfCollection",
                        New DetailsStub(Of ModusTarif.DetailsClass, EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf).Data)(AddressOf _ReOffKopfCollection_Stub),
                        AddressOf _ReOffKopfCollection_GetReferencedEntities,
                        AddressOf _ReOffKopfCollection_GetEntityCollection)

            Private Shared Sub _ReOffKopfCollection_Stub(c As DetailsCallback(Of ModusTarif.DetailsClass, EntityCollectionProperty(Of ModusTarif, ModusTarif.DetailsClass, ReOffKopf).Data), d As ModusTarif.DetailsClass, sf As Object)
                c(d, d._ReOffKopfCollection, sf)
            End Sub

            Private Shared Function _ReOffKopfCollection_GetReferencedEntities(d As ModusTarif.DetailsClass) As IEnumerable(Of ReOffKopf)
                ' Passes the ReOffKopfCollection entry and the _ReOffKopfCollection field, the
                ' same field the collection's stub hands to its callback.
                Return d.GetReferencedEntities(Of ReOffKopf, ReOffKopf.DetailsClass)(ReOffKopfCollection, d._ReOffKopfCollection)
            End Function

            Private Shared Function _ReOffKopfCollection_GetEntityCollection(d As ModusTarif.DetailsClass) As System.Collections.IEnumerable
                ' Untyped collection straight from ImplementationEntity, as declared by
                ' IImplementation.ReOffKopfCollection.
                Return d.ImplementationEntity.ReOffKopfCollection
            End Function

            #End Region
        End Class

        ''' <summary>
        ''' Contract for ImplementationEntity: it lists every member the get and set methods above
        ''' touch. Scalar members keep the public property types, collections are read-only
        ''' non-generic IEnumerable, and ModusLabor is an IEntityImplementation rather than the
        ''' entity type; changing a type here means changing the matching PropertySetProperties
        ''' methods too.
        ''' </summary>
        Public Interface IImplementation
            Inherits IEntityImplementation

            Property Id As Integer
            ''' <summary>
            ''' Array reference, so Nothing is a possible value.
            ''' </summary>
            Property RowVersion As Byte()
            Property Bezeichnung As String
            Property Laufzeit As Integer
            Property Mahnung1 As Integer
            Property Mahnung2 As Integer
            Property Mahnung3 As Integer
            Property Mahnung4 As Integer
            ''' <summary>
            ''' Nullable Decimal like the public Spesen properties, so a missing value survives the
            ''' round trip.
            ''' </summary>
            Property Spesen1 As Nullable(Of Decimal)
            Property Spesen2 As Nullable(Of Decimal)
            Property Spesen3 As Nullable(Of Decimal)
            Property Spesen4 As Nullable(Of Decimal)
            Property Formular As String
            Property AnzahlKopien As Integer
            Property Tarif As Integer
            Property Versicherung As Boolean
            ''' <summary>
            ''' ReadOnly: a collection can be read from the implementation but not replaced through
            ''' this interface.
            ''' </summary>
            ReadOnly Property ModusTarifChildCollection As System.Collections.IEnumerable
            ''' <summary>
            ''' Read and written as IEntityImplementation; the lambda in
            ''' _ModusLabor_SetImplementationValue writes here.
            ''' </summary>
            Property ModusLabor As IEntityImplementation
            ReadOnly Property ReOffKopfCollection As System.Collections.IEnumerable
        End Interface
    End Class
End Class
