' Entity Framework entity for a ModusTarif row. It holds Bezeichnung, Laufzeit, four integer
' Mahnung values, four optional decimal Spesen values, Formular, AnzahlKopien, Tarif, a
' Versicherung flag and the integer ModusTarif_ModusLabor. Through the relationship manager it
' reaches a ModusLabor parent over ModusTarif_ModusLabor and two child collections,
' ModusTarifChild and ReOffKopf. Scalar changes go through ReportPropertyChanging and
' ReportPropertyChanged into the OnPropertyChanged override, which repeats them to the LightSwitch
' host after Initialize. The IImp_ members serve the LightSwitch details interface by delegating
' to the public properties. A parent change, by integer or by reference through that interface,
' also raises "ModusLabor" on the host.
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ApplicationData.Implementation

    '*************************************************************************
    ' Entity ModusTarif
    <EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="ModusTarif"), _
     Serializable(), _
     System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DataContract(IsReference:=True)> _
    Public Class ModusTarif
        Inherits EntityObject
        Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation

#Region "Factory Method"

        ''' <summary>
        ''' Create a new ModusTarif object.
        ''' </summary>
        ''' <param name="id">Initial value of the Id property.</param>
        ''' <param name="rowVersion">Initial value of the RowVersion property.</param>
        ''' <param name="bezeichnung">Initial value of the Bezeichnung property.</param>
        ''' <param name="laufzeit">Initial value of the Laufzeit property.</param>
        ''' <param name="mahnung1">Initial value of the Mahnung1 property.</param>
        ''' <param name="mahnung2">Initial value of the Mahnung2 property.</param>
        ''' <param name="mahnung3">Initial value of the Mahnung3 property.</param>
        ''' <param name="mahnung4">Initial value of the Mahnung4 property.</param>
        ''' <param name="formular">Initial value of the Formular property.</param>
        ''' <param name="anzahlKopien">Initial value of the AnzahlKopien property.</param>
        ''' <param name="tarif">Initial value of the Tarif property.</param>
        ''' <param name="versicherung">Initial value of the Versicherung property.</param>
        ''' <param name="modusTarif_ModusLabor">Initial value of the ModusTarif_ModusLabor property.</param>
        Public Shared Function CreateModusTarif(id As Integer, rowVersion As Byte(), bezeichnung As String, laufzeit As Integer, mahnung1 As Integer, mahnung2 As Integer, mahnung3 As Integer, mahnung4 As Integer, formular As String, anzahlKopien As Integer, tarif As Integer, versicherung As Boolean, modusTarif_ModusLabor As Integer) As ModusTarif
            ' Takes all thirteen non-nullable scalars and assigns them through the setters in
            ' declaration order. Spesen1 to Spesen4 are nullable, are not parameters, and stay
            ' Nothing. Example: CreateModusTarif(0, rv, "T", 12, 1, 2, 3, 4, "F", 2, 1, True, 5)
            ' gives Laufzeit 12, Mahnung1 to Mahnung4 equal to 1 to 4, AnzahlKopien 2,
            ' Versicherung True and ModusTarif_ModusLabor 5, with every Spesen empty.
            Dim modusTarif As New ModusTarif()
            modusTarif.Id = id
            modusTarif.RowVersion = rowVersion
            modusTarif.Bezeichnung = bezeichnung
            modusTarif.Laufzeit = laufzeit
            modusTarif.Mahnung1 = mahnung1
            modusTarif.Mahnung2 = mahnung2
            modusTarif.Mahnung3 = mahnung3
            modusTarif.Mahnung4 = mahnung4
            modusTarif.Formular = formular
            modusTarif.AnzahlKopien = anzahlKopien
            modusTarif.Tarif = tarif
            modusTarif.Versicherung = versicherung
            ' Set last. Its setter calls OnModusTarif_ModusLaborChanged, which finds no host on
            ' this fresh object and raises nothing. The ModusLabor reference is not set by the
            ' factory.
            modusTarif.ModusTarif_ModusLabor = modusTarif_ModusLabor
            Return modusTarif
        End Function

#End Region

#Region "Primitive Properties"

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), _
         DataMember()> _
        Public Property Id() As Integer
            Get
                Return _Id
            End Get
            Set(ByVal value As Integer)
                ' Only a differing key is reported, so assigning the current Id again never
                ' reaches ReportPropertyChanging. Entity Framework rejects key edits on tracked
                ' entities.
                If (_Id <> value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property RowVersion() As Byte()
            Get
                ' Read through StructuralObject.GetValidValue rather than straight from the field.
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(ByVal value As Byte())
                ' Unlike Id, this setter and every later scalar setter report even when the new
                ' value equals the old one. Reassigning a value therefore still passes through
                ' change tracking and, with a host, reaches the host.
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Bezeichnung() As String
            Get
                Return _Bezeichnung
            End Get
            Set(ByVal value As String)
                ' Stores whatever string it receives, including Nothing. IsNullable:=False is
                ' declared in the attribute, and this setter performs no check of its own.
                ReportPropertyChanging("Bezeichnung")
                _Bezeichnung = value
                ReportPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private _Bezeichnung As String

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Laufzeit() As Integer
            Get
                Return _Laufzeit
            End Get
            Set(ByVal value As Integer)
                ' Any Integer is stored as given, zero and negatives included. No range is imposed
                ' here.
                ReportPropertyChanging("Laufzeit")
                _Laufzeit = value
                ReportPropertyChanged("Laufzeit")
            End Set
        End Property
        Private _Laufzeit As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Mahnung1() As Integer
            Get
                Return _Mahnung1
            End Get
            Set(ByVal value As Integer)
                ' Mahnung1 to Mahnung4 are independent integers with identical setters. Nothing
                ' here relates them to each other or to Laufzeit.
                ReportPropertyChanging("Mahnung1")
                _Mahnung1 = value
                ReportPropertyChanged("Mahnung1")
            End Set
        End Property
        Private _Mahnung1 As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Mahnung2() As Integer
            Get
                Return _Mahnung2
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("Mahnung2")
                _Mahnung2 = value
                ReportPropertyChanged("Mahnung2")
            End Set
        End Property
        Private _Mahnung2 As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Mahnung3() As Integer
            Get
                Return _Mahnung3
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("Mahnung3")
                _Mahnung3 = value
                ReportPropertyChanged("Mahnung3")
            End Set
        End Property
        Private _Mahnung3 As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Mahnung4() As Integer
            Get
                Return _Mahnung4
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("Mahnung4")
                _Mahnung4 = value
                ReportPropertyChanged("Mahnung4")
            End Set
        End Property
        Private _Mahnung4 As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Spesen1() As Nullable(Of Decimal)
            Get
                Return _Spesen1
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' Spesen1 to Spesen4 are the nullable scalars of this entity (IsNullable:=True).
                ' Nothing and 0D are distinct stored states, and Nothing is what a new or
                ' factory-built instance holds.
                ReportPropertyChanging("Spesen1")
                _Spesen1 = value
                ReportPropertyChanged("Spesen1")
            End Set
        End Property
        Private _Spesen1 As Nullable(Of Decimal)

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Spesen2() As Nullable(Of Decimal)
            Get
                Return _Spesen2
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ReportPropertyChanging("Spesen2")
                _Spesen2 = value
                ReportPropertyChanged("Spesen2")
            End Set
        End Property
        Private _Spesen2 As Nullable(Of Decimal)

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Spesen3() As Nullable(Of Decimal)
            Get
                Return _Spesen3
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ReportPropertyChanging("Spesen3")
                _Spesen3 = value
                ReportPropertyChanged("Spesen3")
            End Set
        End Property
        Private _Spesen3 As Nullable(Of Decimal)

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Spesen4() As Nullable(Of Decimal)
            Get
                Return _Spesen4
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ReportPropertyChanging("Spesen4")
                _Spesen4 = value
                ReportPropertyChanged("Spesen4")
            End Set
        End Property
        Private _Spesen4 As Nullable(Of Decimal)

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Formular() As String
            Get
                Return _Formular
            End Get
            Set(ByVal value As String)
                ' Like Bezeichnung, this setter stores the string as given.
                ReportPropertyChanging("Formular")
                _Formular = value
                ReportPropertyChanged("Formular")
            End Set
        End Property
        Private _Formular As String

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property AnzahlKopien() As Integer
            Get
                Return _AnzahlKopien
            End Get
            Set(ByVal value As Integer)
                ' The copy count is stored without range checks, so 0 or a negative number is kept
                ' as is.
                ReportPropertyChanging("AnzahlKopien")
                _AnzahlKopien = value
                ReportPropertyChanged("AnzahlKopien")
            End Set
        End Property
        Private _AnzahlKopien As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tarif() As Integer
            Get
                Return _Tarif
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("Tarif")
                _Tarif = value
                ReportPropertyChanged("Tarif")
            End Set
        End Property
        Private _Tarif As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Versicherung() As Boolean
            Get
                ' A plain Boolean here, while ModusLabor.Versicherung is Nullable(Of Boolean). A
                ' new instance holds False until set.
                Return _Versicherung
            End Get
            Set(ByVal value As Boolean)
                ReportPropertyChanging("Versicherung")
                _Versicherung = value
                ReportPropertyChanged("Versicherung")
            End Set
        End Property
        Private _Versicherung As Boolean

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property ModusTarif_ModusLabor() As Integer
            Get
                Return _ModusTarif_ModusLabor
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ModusTarif_ModusLabor")
                _ModusTarif_ModusLabor = value
                ReportPropertyChanged("ModusTarif_ModusLabor")
                ' Runs after ReportPropertyChanged. With a host, one assignment raises
                ' "ModusTarif_ModusLabor" and then "ModusLabor", both after the new integer is
                ' stored.
                OnModusTarif_ModusLaborChanged()
            End Set
        End Property
        Private _ModusTarif_ModusLabor As Integer

#End Region

#Region "Navigation Properties"

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ModusTarifChild_ModusTarif", "ModusTarifChild"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ModusTarifChildCollection() As EntityCollection(Of ModusTarifChild)
            Get
                ' No field backs this collection; each read asks the relationship manager for the
                ' ModusTarifChild end of ModusTarifChild_ModusTarif. XmlIgnore and SoapIgnore
                ' leave it out of XML and SOAP serialization, while DataMember keeps it in
                ' data-contract serialization.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ModusTarifChild)("LightSwitchApplication.ModusTarifChild_ModusTarif", "ModusTarifChild")
            End Get
            Set(ByVal value As EntityCollection(Of ModusTarifChild))
                ' Assigning Nothing is ignored. A non-null collection goes to
                ' InitializeRelatedCollection.
                If value IsNot Nothing Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ModusTarifChild)("LightSwitchApplication.ModusTarifChild_ModusTarif", "ModusTarifChild", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ModusTarif_ModusLabor", "ModusLabor"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ModusLabor() As ModusLabor
            Get
                ' This is the ModusLabor end of ModusTarif_ModusLabor, whose other end is
                ' ModusLabor.ModusTarifCollection. Value is Nothing when no parent is related or
                ' loaded, and this setter notifies neither the change tracker's scalar path nor
                ' the host.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusTarif_ModusLabor", "ModusLabor").Value
            End Get
            Set(ByVal value As ModusLabor)
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusTarif_ModusLabor", "ModusLabor").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference object itself. It is hidden from designers by
        ''' BrowsableAttribute(False), and a Nothing assignment is ignored.
        ''' </summary>
        <BrowsableAttribute(False), _
         DataMemberAttribute()> _
        Public Property ModusLaborReference() As EntityReference(Of ModusLabor)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusTarif_ModusLabor", "ModusLabor")
            End Get
            Set(ByVal value As EntityReference(Of ModusLabor))
                If value IsNot Nothing Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusTarif_ModusLabor", "ModusLabor", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_ModusTarif", "ReOffKopf"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ReOffKopfCollection() As EntityCollection(Of ReOffKopf)
            Get
                ' Same pattern for ReOffKopf rows over the ReOffKopf_ModusTarif association, with
                ' the same ignoring of Nothing in the setter.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_ModusTarif", "ReOffKopf")
            End Get
            Set(ByVal value As EntityCollection(Of ReOffKopf))
                If value IsNot Nothing Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_ModusTarif", "ReOffKopf", value)
                End If
            End Set
        End Property

#End Region

#Region "Details Impl"

        ''' <summary>
        ''' Every IImp_ property forwards to the public property. Values written through the details
        ''' interface therefore get the Id guard and the same reporting as direct writes.
        ''' </summary>
        Private Property IImp_Id() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(value As Integer)
                Id = value
            End Set
        End Property

        Private Property IImp_RowVersion() As Byte() Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(value As Byte())
                RowVersion = value
            End Set
        End Property

        Private Property IImp_Bezeichnung() As String Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Bezeichnung
            End Get
            Set(value As String)
                Bezeichnung = value
            End Set
        End Property

        Private Property IImp_Laufzeit() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Laufzeit
            Get
                Return Laufzeit
            End Get
            Set(value As Integer)
                Laufzeit = value
            End Set
        End Property

        Private Property IImp_Mahnung1() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung1
            Get
                Return Mahnung1
            End Get
            Set(value As Integer)
                Mahnung1 = value
            End Set
        End Property

        Private Property IImp_Mahnung2() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung2
            Get
                Return Mahnung2
            End Get
            Set(value As Integer)
                Mahnung2 = value
            End Set
        End Property

        Private Property IImp_Mahnung3() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung3
            Get
                Return Mahnung3
            End Get
            Set(value As Integer)
                Mahnung3 = value
            End Set
        End Property

        Private Property IImp_Mahnung4() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Mahnung4
            Get
                Return Mahnung4
            End Get
            Set(value As Integer)
                Mahnung4 = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable values pass straight through, so Nothing written through the interface is
        ''' stored as Nothing, not as zero.
        ''' </summary>
        Private Property IImp_Spesen1() As Nullable(Of Decimal) Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen1
            Get
                Return Spesen1
            End Get
            Set(value As Nullable(Of Decimal))
                Spesen1 = value
            End Set
        End Property

        Private Property IImp_Spesen2() As Nullable(Of Decimal) Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen2
            Get
                Return Spesen2
            End Get
            Set(value As Nullable(Of Decimal))
                Spesen2 = value
            End Set
        End Property

        Private Property IImp_Spesen3() As Nullable(Of Decimal) Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen3
            Get
                Return Spesen3
            End Get
            Set(value As Nullable(Of Decimal))
                Spesen3 = value
            End Set
        End Property

        Private Property IImp_Spesen4() As Nullable(Of Decimal) Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Spesen4
            Get
                Return Spesen4
            End Get
            Set(value As Nullable(Of Decimal))
                Spesen4 = value
            End Set
        End Property

        Private Property IImp_Formular() As String Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Formular
            Get
                Return Formular
            End Get
            Set(value As String)
                Formular = value
            End Set
        End Property

        Private Property IImp_AnzahlKopien() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.AnzahlKopien
            Get
                Return AnzahlKopien
            End Get
            Set(value As Integer)
                AnzahlKopien = value
            End Set
        End Property

        Private Property IImp_Tarif() As Integer Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Tarif
            Get
                Return Tarif
            End Get
            Set(value As Integer)
                Tarif = value
            End Set
        End Property

        Private Property IImp_Versicherung() As Boolean Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.Versicherung
            Get
                Return Versicherung
            End Get
            Set(value As Boolean)
                Versicherung = value
            End Set
        End Property

        ''' <summary>
        ''' Child collections reach the interface only as read-only, non-generic IEnumerable. They
        ''' can be enumerated there but not replaced.
        ''' </summary>
        Private ReadOnly Property IImp_ModusTarifChildCollection() As System.Collections.IEnumerable Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.ModusTarifChildCollection
            Get
                Return ModusTarifChildCollection
            End Get
        End Property

        Private Property IImp_ModusLabor() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.ModusLabor
            Get
                Return Me.ModusLabor
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' DirectCast accepts a ModusLabor or Nothing. Nothing clears the parent, and any
                ' other IEntityImplementation throws InvalidCastException before anything changes.
                Me.ModusLabor = DirectCast(value, ModusLabor)
                ' The public ModusLabor setter raises nothing to the host, so this explicit raise
                ' is what tells the host about a parent changed through the interface.
                If __host IsNot Nothing Then
                    __host.RaisePropertyChanged("ModusLabor")
                End If
            End Set
        End Property

        Private ReadOnly Property IImp_ReOffKopfCollection() As System.Collections.IEnumerable Implements LightSwitchApplication.ModusTarif.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return ReOffKopfCollection
            End Get
        End Property

        ''' <summary>
        ''' Called only by the ModusTarif_ModusLabor setter. It turns a change of the integer into
        ''' the "ModusLabor" name the host uses for the navigation.
        ''' </summary>
        Private Sub OnModusTarif_ModusLaborChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("ModusLabor")
            End If
        End Sub

#End Region

#Region "IEntityImplementation"

        ''' <summary>
        ''' Nothing until Initialize runs. Every raise in this class checks it first.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

        Private ReadOnly Property IEntityImplementation_Host As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host. A later call replaces it, and passing Nothing stops all forwarding.
        ''' </summary>
        Private Sub IEntityImplementation_Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' The base runs first, so PropertyChanged subscribers see the change before the host
        ''' receives the same name. Before Initialize only the base runs.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

    End Class

End Namespace
