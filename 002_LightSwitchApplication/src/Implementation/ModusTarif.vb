' Holds one ModusTarif record on the client as a data-service entity: scalar values, a key to its
' ModusLabor and two child collections. Every scalar setter takes the same path: it compares the
' new value with the current one, stores it, reports the change through ___OnPropertyChanged on
' EntityBase, and then raises the public PropertyChanged event. Navigation members are backed by
' EntityRef and EntityRefCollection helpers that are built lazily and consulted on each read. For
' ModusLabor, the setter also keeps the ModusTarif_ModusLabor key and the ModusLabor side's
' collection in step. The IImplementation members forward to the public properties, so writes
' through the DetailsClass interface get the same checks and notifications.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.Runtime.Serialization
Imports Microsoft.LightSwitch.ClientGenerated.Implementation

Namespace Implementation

    ''' <summary>
    ''' The DataServiceKey attribute makes Id the identity the data service uses to tell entities
    ''' apart, and EntitySet names the set that instances belong to. The DataContract namespace must
    ''' match the one the service side serializes with, or the members will not map.
    ''' </summary>
    <EntitySet("ModusTarifSet")>
    <DataContract(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>
    <GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DebuggerNonUserCode()>
    <DataServiceKey("Id")>
    Public Class ModusTarif
        Inherits EntityBase
        Implements INotifyPropertyChanged, Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation

        ''' <summary>
        ''' Key value named by DataServiceKey. It starts at 0 until the creation helper or a caller
        ''' assigns it, and the child predicates compare against it.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Id As Integer
        ''' <summary>
        ''' Row version bytes are only ever handed out as copies by the RowVersion getter, so
        ''' changing a returned array does not alter this field.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _RowVersion As Byte()
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Bezeichnung As String
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Laufzeit As Integer
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Mahnung1 As Integer
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Mahnung2 As Integer
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Mahnung3 As Integer
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Mahnung4 As Integer
        ''' <summary>
        ''' Spesen1 to Spesen4 are nullable, so Nothing is a distinct state from 0 and is the
        ''' starting value of a new instance.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Spesen1 As Nullable(Of Decimal)
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Spesen2 As Nullable(Of Decimal)
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Spesen3 As Nullable(Of Decimal)
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Spesen4 As Nullable(Of Decimal)
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Formular As String
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _AnzahlKopien As Integer
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Tarif As Integer
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _Versicherung As Boolean
        ''' <summary>
        ''' Foreign key of the related ModusLabor. The __ModusLabor helper matches on it, and the
        ''' ModusLabor setter rewrites it when a host is present. A value of 0 is what the setter
        ''' writes when the reference is cleared.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _ModusTarif_ModusLabor As Integer
        ''' <summary>
        ''' Created empty in the constructor, so this field is never Nothing on a fresh instance
        ''' unless the property setter assigns Nothing.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _ModusTarifChildCollection As DataServiceCollection(Of ModusTarifChild)
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _ModusLabor As ModusLabor
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Private _ReOffKopfCollection As DataServiceCollection(Of ReOffKopf)

        ''' <summary>
        ''' The three ___ helpers stay Nothing until their __ accessors first run. After that they
        ''' are reused for the lifetime of the instance.
        ''' </summary>
        Private ___ModusTarifChildCollection As EntityRefCollection(Of ModusTarifChild)
        Private ___ModusLabor As EntityRef(Of ModusLabor)
        Private ___ReOffKopfCollection As EntityRefCollection(Of ReOffKopf)

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Both collections start empty with TrackingMode.None, so DataServiceCollection does not
        ''' itself send their changes to a data context. Relationship bookkeeping is left to the
        ''' EntityRefCollection helpers.
        ''' </summary>
        Public Sub New()
            ' CType(Nothing, IEnumerable(Of ...)) gives the Nothing argument a type, so the
            ' constructor overload taking items and a tracking mode is chosen.
            Me._ModusTarifChildCollection = New DataServiceCollection(Of ModusTarifChild)(CType(Nothing, IEnumerable(Of ModusTarifChild)), TrackingMode.None)
            Me._ReOffKopfCollection = New DataServiceCollection(Of ReOffKopf)(CType(Nothing, IEnumerable(Of ReOffKopf)), TrackingMode.None)
        End Sub

        ''' <summary>
        ''' Only the required values are parameters. Spesen1 to Spesen4 stay Nothing, and the
        ''' navigation properties are left as the constructor made them.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateModusTarif(ByVal ID As Integer, ByVal rowVersion As Byte(), ByVal bezeichnung As String, ByVal laufzeit As Integer, ByVal mahnung1 As Integer, ByVal mahnung2 As Integer, ByVal mahnung3 As Integer, ByVal mahnung4 As Integer, ByVal formular As String, ByVal anzahlKopien As Integer, ByVal tarif As Integer, ByVal versicherung As Boolean, ByVal modusTarif_ModusLabor As Integer) As ModusTarif
            ' Values are assigned through the property setters rather than the fields, so each one
            ' goes through the equality check. For example, passing ID 0 raises no Id
            ' notification, because the new instance already holds 0.
            Dim entity As ModusTarif = New ModusTarif()
            entity.Id = ID
            entity.RowVersion = rowVersion
            entity.Bezeichnung = bezeichnung
            entity.Laufzeit = laufzeit
            entity.Mahnung1 = mahnung1
            entity.Mahnung2 = mahnung2
            entity.Mahnung3 = mahnung3
            entity.Mahnung4 = mahnung4
            entity.Formular = formular
            entity.AnzahlKopien = anzahlKopien
            entity.Tarif = tarif
            entity.Versicherung = versicherung
            ' Assigning the key through its setter also calls OnModusTarif_ModusLaborChanged, so
            ' listeners on the base notification hear about both the key and ModusLabor.
            entity.ModusTarif_ModusLabor = modusTarif_ModusLabor
            Return entity
        End Function

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Object.Equals boxes both integers and compares their values, so assigning the
                ' same number again is a no-op with no notifications.
                If Not Object.Equals(Me.Id, value) Then
                    Me._Id = value
                    ' The base notification in OnIdChanged runs before the public PropertyChanged
                    ' event, and every setter below keeps this same order.
                    Me.OnIdChanged()
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property RowVersion() As Byte()
            Get
                If Me._RowVersion IsNot Nothing Then
                    Return CType(Me._RowVersion.Clone(), Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If Not StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Me._RowVersion = value
                    Me.OnRowVersionChanged()
                    Me.OnPropertyChanged("RowVersion")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set(ByVal value As String)
                If Not Object.Equals(Me.Bezeichnung, value) Then
                    Me._Bezeichnung = value
                    Me.OnBezeichnungChanged()
                    Me.OnPropertyChanged("Bezeichnung")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Laufzeit() As Integer
            Get
                Return Me._Laufzeit
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.Laufzeit, value) Then
                    Me._Laufzeit = value
                    Me.OnLaufzeitChanged()
                    Me.OnPropertyChanged("Laufzeit")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Mahnung1() As Integer
            Get
                Return Me._Mahnung1
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.Mahnung1, value) Then
                    Me._Mahnung1 = value
                    Me.OnMahnung1Changed()
                    Me.OnPropertyChanged("Mahnung1")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Mahnung2() As Integer
            Get
                Return Me._Mahnung2
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.Mahnung2, value) Then
                    Me._Mahnung2 = value
                    Me.OnMahnung2Changed()
                    Me.OnPropertyChanged("Mahnung2")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Mahnung3() As Integer
            Get
                Return Me._Mahnung3
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.Mahnung3, value) Then
                    Me._Mahnung3 = value
                    Me.OnMahnung3Changed()
                    Me.OnPropertyChanged("Mahnung3")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Mahnung4() As Integer
            Get
                Return Me._Mahnung4
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.Mahnung4, value) Then
                    Me._Mahnung4 = value
                    Me.OnMahnung4Changed()
                    Me.OnPropertyChanged("Mahnung4")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Spesen1() As Nullable(Of Decimal)
            Get
                Return Me._Spesen1
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' With Nullable(Of Decimal), Object.Equals treats Nothing and Nothing as equal but
                ' Nothing and 0 as different. Clearing a value of 0 therefore raises both
                ' notifications.
                If Not Object.Equals(Me.Spesen1, value) Then
                    Me._Spesen1 = value
                    Me.OnSpesen1Changed()
                    Me.OnPropertyChanged("Spesen1")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Spesen2() As Nullable(Of Decimal)
            Get
                Return Me._Spesen2
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If Not Object.Equals(Me.Spesen2, value) Then
                    Me._Spesen2 = value
                    Me.OnSpesen2Changed()
                    Me.OnPropertyChanged("Spesen2")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Spesen3() As Nullable(Of Decimal)
            Get
                Return Me._Spesen3
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If Not Object.Equals(Me.Spesen3, value) Then
                    Me._Spesen3 = value
                    Me.OnSpesen3Changed()
                    Me.OnPropertyChanged("Spesen3")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Spesen4() As Nullable(Of Decimal)
            Get
                Return Me._Spesen4
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                If Not Object.Equals(Me.Spesen4, value) Then
                    Me._Spesen4 = value
                    Me.OnSpesen4Changed()
                    Me.OnPropertyChanged("Spesen4")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Formular() As String
            Get
                Return Me._Formular
            End Get
            Set(ByVal value As String)
                If Not Object.Equals(Me.Formular, value) Then
                    Me._Formular = value
                    Me.OnFormularChanged()
                    Me.OnPropertyChanged("Formular")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property AnzahlKopien() As Integer
            Get
                Return Me._AnzahlKopien
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.AnzahlKopien, value) Then
                    Me._AnzahlKopien = value
                    Me.OnAnzahlKopienChanged()
                    Me.OnPropertyChanged("AnzahlKopien")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Tarif() As Integer
            Get
                Return Me._Tarif
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.Tarif, value) Then
                    Me._Tarif = value
                    Me.OnTarifChanged()
                    Me.OnPropertyChanged("Tarif")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property Versicherung() As Boolean
            Get
                Return Me._Versicherung
            End Get
            Set(ByVal value As Boolean)
                If Not Object.Equals(Me.Versicherung, value) Then
                    Me._Versicherung = value
                    Me.OnVersicherungChanged()
                    Me.OnPropertyChanged("Versicherung")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property ModusTarif_ModusLabor() As Integer
            Get
                Return Me._ModusTarif_ModusLabor
            End Get
            Set(ByVal value As Integer)
                If Not Object.Equals(Me.ModusTarif_ModusLabor, value) Then
                    Me._ModusTarif_ModusLabor = value
                    Me.OnModusTarif_ModusLaborChanged()
                    Me.OnPropertyChanged("ModusTarif_ModusLabor")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property ModusTarifChildCollection() As DataServiceCollection(Of ModusTarifChild)
            Get
                ' EnsureValueInitialized runs on every read, before the backing field is returned,
                ' so whatever preparation the helper does happens ahead of the caller seeing the
                ' collection.
                Me.__ModusTarifChildCollection.EnsureValueInitialized()
                Return Me._ModusTarifChildCollection
            End Get
            Set(ByVal value As DataServiceCollection(Of ModusTarifChild))
                ' Replacing the collection skips the equality check and the helper. Only the
                ' public PropertyChanged event is raised, not ___OnPropertyChanged.
                Me._ModusTarifChildCollection = value
                Me.OnPropertyChanged("ModusTarifChildCollection")
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property ModusLabor() As ModusLabor
            Get
                Me.__ModusLabor.EnsureValueInitialized()
                Return Me._ModusLabor
            End Get
            Set(ByVal value As ModusLabor)
                ' Reading through the getter, not the field, calls EnsureValueInitialized first.
                ' The comparison that follows is by reference, so assigning the same ModusLabor
                ' object does nothing.
                Dim previous As ModusLabor = Me.ModusLabor
                If previous IsNot value Then
                    If previous IsNot Nothing Then
                        ' The field is cleared and reported to the helper before the entity is
                        ' removed from previous.ModusTarifCollection. As a result, during that
                        ' removal this entity no longer points at the old ModusLabor.
                        Me._ModusLabor = Nothing
                        Me.__ModusLabor.OnValueSet()
                        previous.ModusTarifCollection.Remove(Me)
                    End If
                    ' The key is rewritten only when ___Host is set. Without a host, only the
                    ' reference changes and ModusTarif_ModusLabor keeps its old value. For
                    ' example, with a host, moving from a ModusLabor with Id 3 to one with Id 7
                    ' changes the key from 3 to 7, and setting Nothing writes 0.
                    If Me.___Host IsNot Nothing Then
                        If value IsNot Nothing Then
                            ' This goes through the key's setter, so a differing Id also triggers
                            ' OnModusTarif_ModusLaborChanged. That happens before _ModusLabor is
                            ' assigned below.
                            Me.ModusTarif_ModusLabor = value.Id
                        Else
                            Me.ModusTarif_ModusLabor = 0
                        End If
                    End If
                    Me._ModusLabor = value
                    ' OnValueSet is called again after the new value is stored, so the helper sees
                    ' both the cleared state and the final one.
                    Me.__ModusLabor.OnValueSet()
                    If value IsNot Nothing Then
                        ' The entity is added through the ModusLabor's Friend
                        ' __ModusTarifCollection helper, while removal above goes through the
                        ' public ModusTarifCollection. Both sides are updated inside this one
                        ' setter.
                        value.__ModusTarifCollection.Add(Me)
                    End If
                    ' Both the base notification and the public event are raised for ModusLabor.
                    ' When the key also changed, the base notification for ModusLabor has already
                    ' fired once from OnModusTarif_ModusLaborChanged.
                    Me.___OnPropertyChanged("ModusLabor")
                    Me.OnPropertyChanged("ModusLabor")
                End If
            End Set
        End Property

        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Public Property ReOffKopfCollection() As DataServiceCollection(Of ReOffKopf)
            Get
                ' As with the child collection, the helper is consulted before the field is
                ' returned. The setter below likewise raises only the public event.
                Me.__ReOffKopfCollection.EnsureValueInitialized()
                Return Me._ReOffKopfCollection
            End Get
            Set(ByVal value As DataServiceCollection(Of ReOffKopf))
                Me._ReOffKopfCollection = value
                Me.OnPropertyChanged("ReOffKopfCollection")
            End Set
        End Property

        ''' <summary>
        ''' Every setter ends here. In Visual Basic, RaiseEvent with no subscribed handlers does
        ''' nothing, so calling it without listeners is harmless.
        ''' </summary>
        <GeneratedCode("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End Sub

        ''' <summary>
        ''' The ModusLabor reference is looked up by matching this key, so a key change also reports
        ''' ModusLabor as changed even when the reference field was not touched.
        ''' </summary>
        Private Sub OnModusTarif_ModusLaborChanged()
            Me.___OnPropertyChanged("ModusTarif_ModusLabor")
            Me.___OnPropertyChanged("ModusLabor")
        End Sub

        ''' <summary>
        ''' Each explicit interface member reads and writes through the matching public property, so
        ''' interface callers get the same equality checks and notifications as direct callers.
        ''' </summary>
        Private Property IImplementation_Id() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(ByVal value As Integer)
                Me.Id = value
            End Set
        End Property

        ''' <summary>
        ''' Each On...Changed method passes exactly its own property name to the base notification.
        ''' ModusTarif_ModusLabor is the only one that also reports a second name.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub

        ''' <summary>
        ''' The getter returns a clone through the public property, so interface readers also
        ''' receive a copy rather than the stored array.
        ''' </summary>
        Private Property IImplementation_RowVersion() As Byte() Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(ByVal value As Byte())
                Me.RowVersion = value
            End Set
        End Property

        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        Private Property IImplementation_Bezeichnung() As String Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set(ByVal value As String)
                Me.Bezeichnung = value
            End Set
        End Property

        Private Sub OnBezeichnungChanged()
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub

        Private Property IImplementation_Laufzeit() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Laufzeit
            Get
                Return Me.Laufzeit
            End Get
            Set(ByVal value As Integer)
                Me.Laufzeit = value
            End Set
        End Property

        Private Sub OnLaufzeitChanged()
            Me.___OnPropertyChanged("Laufzeit")
        End Sub

        Private Property IImplementation_Mahnung1() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung1
            Get
                Return Me.Mahnung1
            End Get
            Set(ByVal value As Integer)
                Me.Mahnung1 = value
            End Set
        End Property

        Private Sub OnMahnung1Changed()
            Me.___OnPropertyChanged("Mahnung1")
        End Sub

        Private Property IImplementation_Mahnung2() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung2
            Get
                Return Me.Mahnung2
            End Get
            Set(ByVal value As Integer)
                Me.Mahnung2 = value
            End Set
        End Property

        Private Sub OnMahnung2Changed()
            Me.___OnPropertyChanged("Mahnung2")
        End Sub

        Private Property IImplementation_Mahnung3() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung3
            Get
                Return Me.Mahnung3
            End Get
            Set(ByVal value As Integer)
                Me.Mahnung3 = value
            End Set
        End Property

        Private Sub OnMahnung3Changed()
            Me.___OnPropertyChanged("Mahnung3")
        End Sub

        Private Property IImplementation_Mahnung4() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung4
            Get
                Return Me.Mahnung4
            End Get
            Set(ByVal value As Integer)
                Me.Mahnung4 = value
            End Set
        End Property

        Private Sub OnMahnung4Changed()
            Me.___OnPropertyChanged("Mahnung4")
        End Sub

        Private Property IImplementation_Spesen1() As Nullable(Of Decimal) Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen1
            Get
                Return Me.Spesen1
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                Me.Spesen1 = value
            End Set
        End Property

        Private Sub OnSpesen1Changed()
            Me.___OnPropertyChanged("Spesen1")
        End Sub

        Private Property IImplementation_Spesen2() As Nullable(Of Decimal) Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen2
            Get
                Return Me.Spesen2
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                Me.Spesen2 = value
            End Set
        End Property

        Private Sub OnSpesen2Changed()
            Me.___OnPropertyChanged("Spesen2")
        End Sub

        Private Property IImplementation_Spesen3() As Nullable(Of Decimal) Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen3
            Get
                Return Me.Spesen3
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                Me.Spesen3 = value
            End Set
        End Property

        Private Sub OnSpesen3Changed()
            Me.___OnPropertyChanged("Spesen3")
        End Sub

        Private Property IImplementation_Spesen4() As Nullable(Of Decimal) Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen4
            Get
                Return Me.Spesen4
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                Me.Spesen4 = value
            End Set
        End Property

        Private Sub OnSpesen4Changed()
            Me.___OnPropertyChanged("Spesen4")
        End Sub

        Private Property IImplementation_Formular() As String Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Formular
            Get
                Return Me.Formular
            End Get
            Set(ByVal value As String)
                Me.Formular = value
            End Set
        End Property

        Private Sub OnFormularChanged()
            Me.___OnPropertyChanged("Formular")
        End Sub

        Private Property IImplementation_AnzahlKopien() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.AnzahlKopien
            Get
                Return Me.AnzahlKopien
            End Get
            Set(ByVal value As Integer)
                Me.AnzahlKopien = value
            End Set
        End Property

        Private Sub OnAnzahlKopienChanged()
            Me.___OnPropertyChanged("AnzahlKopien")
        End Sub

        Private Property IImplementation_Tarif() As Integer Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Tarif
            Get
                Return Me.Tarif
            End Get
            Set(ByVal value As Integer)
                Me.Tarif = value
            End Set
        End Property

        Private Sub OnTarifChanged()
            Me.___OnPropertyChanged("Tarif")
        End Sub

        Private Property IImplementation_Versicherung() As Boolean Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Versicherung
            Get
                Return Me.Versicherung
            End Get
            Set(ByVal value As Boolean)
                Me.Versicherung = value
            End Set
        End Property

        Private Sub OnVersicherungChanged()
            Me.___OnPropertyChanged("Versicherung")
        End Sub

        ''' <summary>
        ''' The collection is returned as a non-generic IEnumerable, and the read goes through the
        ''' public getter, so EnsureValueInitialized still runs.
        ''' </summary>
        Private ReadOnly Property IImplementation_ModusTarifChildCollection() As IEnumerable Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.ModusTarifChildCollection
            Get
                Return Me.ModusTarifChildCollection
            End Get
        End Property

        ''' <summary>
        ''' Friend rather than Private, so related entity classes in the same assembly can reach
        ''' this helper, as the ModusLabor setter does with the ModusLabor side's helper. It is
        ''' built on first access.
        ''' </summary>
        Friend ReadOnly Property __ModusTarifChildCollection() As EntityRefCollection(Of ModusTarifChild)
            Get
                If Me.___ModusTarifChildCollection Is Nothing Then
                    ' The lambdas capture Me and read Me.Id when they run, not when the helper is
                    ' built. A child belongs here when its ModusTarifChild_ModusTarif equals the
                    ' current Id: with Id 5, only children whose key is 5 match.
                    Me.___ModusTarifChildCollection = New EntityRefCollection(Of ModusTarifChild)(Me, "ModusTarifChildCollection", Function() Me._ModusTarifChildCollection, Function(e) Object.Equals(e.ModusTarifChild_ModusTarif, Me.Id))
                End If
                Return Me.___ModusTarifChildCollection
            End Get
        End Property

        ''' <summary>
        ''' The setter casts the incoming implementation to ModusLabor, so an object of any other
        ''' entity type throws InvalidCastException. Nothing passes through the cast and clears the
        ''' reference.
        ''' </summary>
        Private Property IImplementation_ModusLabor() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.ModusLabor
            Get
                Return Me.ModusLabor
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.ModusLabor = CType(value, ModusLabor)
            End Set
        End Property

        Private ReadOnly Property __ModusLabor() As EntityRef(Of ModusLabor)
            Get
                If Me.___ModusLabor Is Nothing Then
                    ' The helper is given the dependent key name, a predicate matching a
                    ' ModusLabor whose Id equals the current ModusTarif_ModusLabor, and get and
                    ' set lambdas on _ModusLabor. These lambdas let it read or fill the field
                    ' directly without running the property setter and its collection bookkeeping.
                    Me.___ModusLabor = New EntityRef(Of ModusLabor)(Me, "ModusLabor", New String() {"ModusTarif_ModusLabor"}, Function(e) Object.Equals(e.Id, Me.ModusTarif_ModusLabor), Function() Me._ModusLabor, Sub(e) Me._ModusLabor = e)
                End If
                Return Me.___ModusLabor
            End Get
        End Property

        Private ReadOnly Property IImplementation_ReOffKopfCollection() As IEnumerable Implements Global.LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return Me.ReOffKopfCollection
            End Get
        End Property

        ''' <summary>
        ''' Like the child-collection helper, this one is created on first access and is Friend so
        ''' the related entity type can reach it.
        ''' </summary>
        Friend ReadOnly Property __ReOffKopfCollection() As EntityRefCollection(Of ReOffKopf)
            Get
                If Me.___ReOffKopfCollection Is Nothing Then
                    ' Matching uses ReOffKopf_ModusTarif against this entity's current Id.
                    ' Changing Id later therefore changes which ReOffKopf records the predicate
                    ' accepts.
                    Me.___ReOffKopfCollection = New EntityRefCollection(Of ReOffKopf)(Me, "ReOffKopfCollection", Function() Me._ReOffKopfCollection, Function(e) Object.Equals(e.ReOffKopf_ModusTarif, Me.Id))
                End If
                Return Me.___ReOffKopfCollection
            End Get
        End Property
    End Class
End Namespace
