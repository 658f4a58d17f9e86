' Defines the Garant entity, a tracked record with a person's name, address, phone, email and
' twelve free text fields, plus links to a ZipCode, a Country, a Numbers record and a collection
' of ReOffKopf records. Scalar setters report each change to the Entity Framework change tracker
' through ReportPropertyChanging and ReportPropertyChanged. The overridden OnPropertyChanged
' forwards every reported name to a LightSwitch host once Initialize has stored one. Private
' members implement the DetailsClass.IImplementation contract by delegating to the public
' properties, so host-driven reads and writes take the same tracked path. The three nullable
' integer link values also raise the matching navigation name on the host, so anything bound to
' ZipCode, Country or Numbers hears about a changed key value.
Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ApplicationData.Implementation
''' <summary>
''' IsReference:=True makes the data contract serializer keep object identity, so cycles such as
''' Garant to ReOffKopf and back serialize as references instead of recursing.
''' </summary>
<Serializable()> _
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
<System.Diagnostics.DebuggerNonUserCode()> _
<DataContractAttribute(IsReference:=True)> _
<EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Garant")> _
Public Class Garant
    Inherits EntityObject
    Implements LightSwitchApplication.Garant.DetailsClass.IImplementation

    ''' <summary>
    ''' Host set only by IEntityImplementation_Initialize; it stays Nothing until then, which is why
    ''' every notification to it below is guarded.
    ''' </summary>
    Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

    ''' <summary>
    ''' Parameterless constructor that leaves all fields at their defaults, so materialization and
    ''' deserialization can create an instance and fill properties afterwards.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Garant object.
    ''' </summary>
    ''' <param name="id">Initial value of the Id property.</param>
    ''' <param name="rowVersion">Initial value of the RowVersion property.</param>
    ''' <param name="nachname">Initial value of the Nachname property.</param>
    Public Shared Function CreateGarant(id As Integer, rowVersion As Byte(), nachname As String) As Garant
        ' Only the three properties whose attributes declare IsNullable:=false are set here; every
        ' other property keeps its default (Nothing for strings and nullable integers). Each
        ' assignment goes through the tracked setter. For example, CreateGarant(0, rv, "X") raises
        ' no Id change events because _Id already holds 0, but it still reports RowVersion and
        ' Nachname.
        Dim garant As New Garant()
        garant.Id = id
        garant.RowVersion = rowVersion
        garant.Nachname = nachname
        Return garant
    End Function

#End Region

#Region "Scalar Properties"

    ''' <summary>
    ''' Entity key of the record, marked by EntityKeyProperty:=true and required by
    ''' IsNullable:=false.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property Id() As Integer
        Get
            Return _Id
        End Get
        Set(value As Integer)
            ' Only the key setter compares first. Setting Id from 5 to 5 raises nothing, while 5
            ' to 6 reports both changing and changed. The other scalar setters report even when
            ' the value is unchanged.
            If _Id <> value Then
                ReportPropertyChanging("Id")
                _Id = value
                ReportPropertyChanged("Id")
            End If
        End Set
    End Property
    Private _Id As Integer

    ''' <summary>
    ''' Required byte array marked non-nullable; it is set on creation through CreateGarant and
    ''' passed back and forth by IImplementation_RowVersion.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property RowVersion() As Byte()
        Get
            ' The value is read through StructuralObject.GetValidValue rather than by returning
            ' the stored field directly.
            Return StructuralObject.GetValidValue(_RowVersion)
        End Get
        Set(value() As Byte)
            ' The array reference given by the caller is stored as is, with changing and changed
            ' reported around the assignment and no comparison with the old array.
            ReportPropertyChanging("RowVersion")
            _RowVersion = value
            ReportPropertyChanged("RowVersion")
        End Set
    End Property
    Private _RowVersion As Byte()

    ''' <summary>
    ''' Optional text column (IsNullable:=true). This setter and the string setters that follow
    ''' always report a change, even when the same string is assigned again.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Anrede() As String
        Get
            Return _Anrede
        End Get
        Set(value As String)
            ReportPropertyChanging("Anrede")
            _Anrede = value
            ReportPropertyChanged("Anrede")
        End Set
    End Property
    Private _Anrede As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Briefanrede() As String
        Get
            Return _Briefanrede
        End Get
        Set(value As String)
            ReportPropertyChanging("Briefanrede")
            _Briefanrede = value
            ReportPropertyChanged("Briefanrede")
        End Set
    End Property
    Private _Briefanrede As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Vorname() As String
        Get
            Return _Vorname
        End Get
        Set(value As String)
            ReportPropertyChanging("Vorname")
            _Vorname = value
            ReportPropertyChanged("Vorname")
        End Set
    End Property
    Private _Vorname As String

    ''' <summary>
    ''' Declared non-nullable for the model, yet the setter itself accepts any string including
    ''' Nothing; CreateGarant is the place where a value is supplied on creation.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property Nachname() As String
        Get
            Return _Nachname
        End Get
        Set(value As String)
            ReportPropertyChanging("Nachname")
            _Nachname = value
            ReportPropertyChanged("Nachname")
        End Set
    End Property
    Private _Nachname As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Adresse() As String
        Get
            Return _Adresse
        End Get
        Set(value As String)
            ReportPropertyChanging("Adresse")
            _Adresse = value
            ReportPropertyChanged("Adresse")
        End Set
    End Property
    Private _Adresse As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Adresse1() As String
        Get
            Return _Adresse1
        End Get
        Set(value As String)
            ReportPropertyChanging("Adresse1")
            _Adresse1 = value
            ReportPropertyChanged("Adresse1")
        End Set
    End Property
    Private _Adresse1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Telefon() As String
        Get
            Return _Telefon
        End Get
        Set(value As String)
            ReportPropertyChanging("Telefon")
            _Telefon = value
            ReportPropertyChanged("Telefon")
        End Set
    End Property
    Private _Telefon As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Telefon1() As String
        Get
            Return _Telefon1
        End Get
        Set(value As String)
            ReportPropertyChanging("Telefon1")
            _Telefon1 = value
            ReportPropertyChanged("Telefon1")
        End Set
    End Property
    Private _Telefon1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Fax() As String
        Get
            Return _Fax
        End Get
        Set(value As String)
            ReportPropertyChanging("Fax")
            _Fax = value
            ReportPropertyChanged("Fax")
        End Set
    End Property
    Private _Fax As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Handy() As String
        Get
            Return _Handy
        End Get
        Set(value As String)
            ReportPropertyChanging("Handy")
            _Handy = value
            ReportPropertyChanged("Handy")
        End Set
    End Property
    Private _Handy As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(value As String)
            ReportPropertyChanging("Email")
            _Email = value
            ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String

    ''' <summary>
    ''' Frei1 through Frei12 are twelve optional text columns with identical tracked setters. Each
    ''' one is exposed one-to-one through a matching IImplementation_FreiN member.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei1() As String
        Get
            Return _Frei1
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei1")
            _Frei1 = value
            ReportPropertyChanged("Frei1")
        End Set
    End Property
    Private _Frei1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei2() As String
        Get
            Return _Frei2
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei2")
            _Frei2 = value
            ReportPropertyChanged("Frei2")
        End Set
    End Property
    Private _Frei2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei3() As String
        Get
            Return _Frei3
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei3")
            _Frei3 = value
            ReportPropertyChanged("Frei3")
        End Set
    End Property
    Private _Frei3 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei4() As String
        Get
            Return _Frei4
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei4")
            _Frei4 = value
            ReportPropertyChanged("Frei4")
        End Set
    End Property
    Private _Frei4 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei5() As String
        Get
            Return _Frei5
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei5")
            _Frei5 = value
            ReportPropertyChanged("Frei5")
        End Set
    End Property
    Private _Frei5 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei6() As String
        Get
            Return _Frei6
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei6")
            _Frei6 = value
            ReportPropertyChanged("Frei6")
        End Set
    End Property
    Private _Frei6 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei7() As String
        Get
            Return _Frei7
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei7")
            _Frei7 = value
            ReportPropertyChanged("Frei7")
        End Set
    End Property
    Private _Frei7 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei8() As String
        Get
            Return _Frei8
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei8")
            _Frei8 = value
            ReportPropertyChanged("Frei8")
        End Set
    End Property
    Private _Frei8 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei9() As String
        Get
            Return _Frei9
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei9")
            _Frei9 = value
            ReportPropertyChanged("Frei9")
        End Set
    End Property
    Private _Frei9 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei10() As String
        Get
            Return _Frei10
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei10")
            _Frei10 = value
            ReportPropertyChanged("Frei10")
        End Set
    End Property
    Private _Frei10 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei11() As String
        Get
            Return _Frei11
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei11")
            _Frei11 = value
            ReportPropertyChanged("Frei11")
        End Set
    End Property
    Private _Frei11 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Frei12() As String
        Get
            Return _Frei12
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei12")
            _Frei12 = value
            ReportPropertyChanged("Frei12")
        End Set
    End Property
    Private _Frei12 As String

    ''' <summary>
    ''' Optional integer with no navigation property paired to it, so its setter raises only its own
    ''' name and never an extra host notification.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Garant_Nr() As Global.System.Nullable(Of Integer)
        Get
            Return _Garant_Nr
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Garant_Nr")
            _Garant_Nr = value
            ReportPropertyChanged("Garant_Nr")
        End Set
    End Property
    Private _Garant_Nr As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable integer holding the link value for the Garant_ZipCode relationship whose navigation
    ''' side is the ZipCode property below.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Garant_ZipCode() As Global.System.Nullable(Of Integer)
        Get
            Return _Garant_ZipCode
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Garant_ZipCode")
            _Garant_ZipCode = value
            ReportPropertyChanged("Garant_ZipCode")
            ' Runs after the change is reported, so the host hears "Garant_ZipCode" first through
            ' OnPropertyChanged and then "ZipCode". This lets views bound to the navigation
            ' property refresh when only the raw value changed.
            OnGarant_ZipCodeChanged()
        End Set
    End Property
    Private _Garant_ZipCode As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Garant_Country() As Global.System.Nullable(Of Integer)
        Get
            Return _Garant_Country
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Garant_Country")
            _Garant_Country = value
            ReportPropertyChanged("Garant_Country")
            ' Same pattern as Garant_ZipCode: after reporting, the host is told that the Country
            ' navigation may now resolve differently.
            OnGarant_CountryChanged()
        End Set
    End Property
    Private _Garant_Country As Global.System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Garant_Numbers() As Global.System.Nullable(Of Integer)
        Get
            Return _Garant_Numbers
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("Garant_Numbers")
            _Garant_Numbers = value
            ReportPropertyChanged("Garant_Numbers")
            ' Same pattern again: after reporting, the host is told that the Numbers navigation
            ' may now resolve differently.
            OnGarant_NumbersChanged()
        End Set
    End Property
    Private _Garant_Numbers As Global.System.Nullable(Of Integer)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking into the related
    ''' entity, while DataMember still includes it for data contract serialization.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Garant_ZipCode", "ZipCode")> _
    Public Property ZipCode() As ZipCode
        Get
            ' Reads through the EntityReference rather than a field, so the related ZipCode comes
            ' from the relationship manager and is Nothing when nothing is attached or loaded.
            Return Me.ZipCodeReference.Value
        End Get
        Set(value As ZipCode)
            Me.ZipCodeReference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from property browsers by Browsable(False). It exposes the raw EntityReference for
    ''' the Garant_ZipCode relationship, which the ZipCode property above reads and writes through.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ZipCodeReference() As EntityReference(Of ZipCode)
        Get
            ' Looks up the reference by the fully qualified relationship name
            ' "LightSwitchApplication.Garant_ZipCode" and the target role "ZipCode". Both strings
            ' must match the EdmRelationshipNavigationProperty attribute on ZipCode, or the lookup
            ' fails.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Garant_ZipCode", "ZipCode")
        End Get
        Set(value As EntityReference(Of ZipCode))
            ' A Nothing value is ignored, so assigning Nothing never detaches or clears the
            ' existing reference. Only a real EntityReference, such as one rebuilt by the data
            ' contract serializer, is attached with InitializeRelatedReference.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ZipCode)("LightSwitchApplication.Garant_ZipCode", "ZipCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation to the related Country through CountryReference, built like ZipCode: it is hidden
    ''' from XML and SOAP serialization and uses the "LightSwitchApplication.Garant_Country"
    ''' relationship with role "Country".
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Garant_Country", "Country")> _
    Public Property Country() As Country
        Get
            Return Me.CountryReference.Value
        End Get
        Set(value As Country)
            Me.CountryReference.Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property CountryReference() As EntityReference(Of Country)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Garant_Country", "Country")
        End Get
        Set(value As EntityReference(Of Country))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Country)("LightSwitchApplication.Garant_Country", "Country", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Navigation to the related Numbers record, built like ZipCode on the
    ''' "LightSwitchApplication.Garant_Numbers" relationship with role "Numbers".
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Garant_Numbers", "Numbers")> _
    Public Property Numbers() As Numbers
        Get
            Return Me.NumbersReference.Value
        End Get
        Set(value As Numbers)
            Me.NumbersReference.Value = value
        End Set
    End Property

    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property NumbersReference() As EntityReference(Of Numbers)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Garant_Numbers", "Numbers")
        End Get
        Set(value As EntityReference(Of Numbers))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Numbers)("LightSwitchApplication.Garant_Numbers", "Numbers", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Many side of the ReOffKopf_Garant relationship: all ReOffKopf records that point at this
    ''' Garant. It is fetched from the relationship manager on every read instead of being held in a
    ''' field.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffKopf_Garant", "ReOffKopf")> _
    Public Property ReOffKopfCollection() As EntityCollection(Of ReOffKopf)
        Get
            ' The role name here is "ReOffKopf", the far end of the relationship, not Garant; it
            ' must match the navigation attribute above.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_Garant", "ReOffKopf")
        End Get
        Set(value As EntityCollection(Of ReOffKopf))
            ' As with the single references, a Nothing collection is ignored, and only a supplied
            ' EntityCollection is attached, for instance after deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_Garant", "ReOffKopf", value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The explicit IImplementation members from here on are Private and delegate to the public
    ''' properties instead of the backing fields, so writes made by the host still go through change
    ''' reporting and OnPropertyChanged.
    ''' </summary>
    Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Id
        Get
            Return Id
        End Get
        Set(value As Integer)
            Id = value
        End Set
    End Property

    Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.RowVersion
        Get
            Return RowVersion
        End Get
        Set(value As Byte())
            RowVersion = value
        End Set
    End Property

    Private Property IImplementation_Anrede() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Anrede
        Get
            Return Anrede
        End Get
        Set(value As String)
            Anrede = value
        End Set
    End Property

    Private Property IImplementation_Briefanrede() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Briefanrede
        Get
            Return Briefanrede
        End Get
        Set(value As String)
            Briefanrede = value
        End Set
    End Property

    Private Property IImplementation_Vorname() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Vorname
        Get
            Return Vorname
        End Get
        Set(value As String)
            Vorname = value
        End Set
    End Property

    Private Property IImplementation_Nachname() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Nachname
        Get
            Return Nachname
        End Get
        Set(value As String)
            Nachname = value
        End Set
    End Property

    Private Property IImplementation_Adresse() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Adresse
        Get
            Return Adresse
        End Get
        Set(value As String)
            Adresse = value
        End Set
    End Property

    Private Property IImplementation_Adresse1() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Adresse1
        Get
            Return Adresse1
        End Get
        Set(value As String)
            Adresse1 = value
        End Set
    End Property

    Private Property IImplementation_Telefon() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Telefon
        Get
            Return Telefon
        End Get
        Set(value As String)
            Telefon = value
        End Set
    End Property

    Private Property IImplementation_Telefon1() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Telefon1
        Get
            Return Telefon1
        End Get
        Set(value As String)
            Telefon1 = value
        End Set
    End Property

    Private Property IImplementation_Fax() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Fax
        Get
            Return Fax
        End Get
        Set(value As String)
            Fax = value
        End Set
    End Property

    Private Property IImplementation_Handy() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Handy
        Get
            Return Handy
        End Get
        Set(value As String)
            Handy = value
        End Set
    End Property

    Private Property IImplementation_Email() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Email
        Get
            Return Email
        End Get
        Set(value As String)
            Email = value
        End Set
    End Property

    Private Property IImplementation_Frei1() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei1
        Get
            Return Frei1
        End Get
        Set(value As String)
            Frei1 = value
        End Set
    End Property

    Private Property IImplementation_Frei2() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei2
        Get
            Return Frei2
        End Get
        Set(value As String)
            Frei2 = value
        End Set
    End Property

    Private Property IImplementation_Frei3() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei3
        Get
            Return Frei3
        End Get
        Set(value As String)
            Frei3 = value
        End Set
    End Property

    Private Property IImplementation_Frei4() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei4
        Get
            Return Frei4
        End Get
        Set(value As String)
            Frei4 = value
        End Set
    End Property

    Private Property IImplementation_Frei5() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei5
        Get
            Return Frei5
        End Get
        Set(value As String)
            Frei5 = value
        End Set
    End Property

    Private Property IImplementation_Frei6() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei6
        Get
            Return Frei6
        End Get
        Set(value As String)
            Frei6 = value
        End Set
    End Property

    Private Property IImplementation_Frei7() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei7
        Get
            Return Frei7
        End Get
        Set(value As String)
            Frei7 = value
        End Set
    End Property

    Private Property IImplementation_Frei8() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei8
        Get
            Return Frei8
        End Get
        Set(value As String)
            Frei8 = value
        End Set
    End Property

    Private Property IImplementation_Frei9() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei9
        Get
            Return Frei9
        End Get
        Set(value As String)
            Frei9 = value
        End Set
    End Property

    Private Property IImplementation_Frei10() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei10
        Get
            Return Frei10
        End Get
        Set(value As String)
            Frei10 = value
        End Set
    End Property

    Private Property IImplementation_Frei11() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei11
        Get
            Return Frei11
        End Get
        Set(value As String)
            Frei11 = value
        End Set
    End Property

    Private Property IImplementation_Frei12() As String Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Frei12
        Get
            Return Frei12
        End Get
        Set(value As String)
            Frei12 = value
        End Set
    End Property

    Private Property IImplementation_Garant_Nr() As Global.System.Nullable(Of Integer) Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Garant_Nr
        Get
            Return Garant_Nr
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Garant_Nr = value
        End Set
    End Property

    ''' <summary>
    ''' The interface types the link as IEntityImplementation, so the getter returns the concrete
    ''' ZipCode through that interface and the setter converts it back.
    ''' </summary>
    Private Property IImplementation_ZipCode() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.ZipCode
        Get
            Return Me.ZipCode
        End Get
        Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' DirectCast throws InvalidCastException when the value is an entity of another type;
            ' Nothing passes through and clears the related ZipCode through
            ' ZipCodeReference.Value.
            Me.ZipCode = DirectCast(value, ZipCode)
            ' The host is told explicitly because assigning through an EntityReference does not go
            ' through one of the ReportPropertyChanged calls in this class.
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("ZipCode")
            End If
        End Set
    End Property

    Private Property IImplementation_Country() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Country
        Get
            Return Me.Country
        End Get
        Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' Same cast as for ZipCode: only a Country or Nothing is accepted, and the host is
            ' then told about "Country".
            Me.Country = DirectCast(value, Country)
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("Country")
            End If
        End Set
    End Property

    Private Property IImplementation_Numbers() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.Numbers
        Get
            Return Me.Numbers
        End Get
        Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' Same cast as for ZipCode: only a Numbers instance or Nothing is accepted, and the
            ' host is then told about "Numbers".
            Me.Numbers = DirectCast(value, Numbers)
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("Numbers")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read-only on the interface and typed as a plain IEnumerable. The host can enumerate the
    ''' related ReOffKopf records but cannot swap the collection through this member.
    ''' </summary>
    Private ReadOnly Property IImplementation_ReOffKopfCollection() As System.Collections.IEnumerable Implements LightSwitchApplication.Garant.DetailsClass.IImplementation.ReOffKopfCollection
        Get
            Return ReOffKopfCollection
        End Get
    End Property

    ''' <summary>
    ''' Called only from the Garant_ZipCode setter. It turns a change of the raw link value into a
    ''' notification for the ZipCode navigation name, and does nothing before a host is set.
    ''' </summary>
    Private Sub OnGarant_ZipCodeChanged()
        If __host IsNot Nothing Then
            __host.RaisePropertyChanged("ZipCode")
        End If
    End Sub

    ''' <summary>
    ''' Called only from the Garant_Country setter; it raises "Country" on the host when one is
    ''' present.
    ''' </summary>
    Private Sub OnGarant_CountryChanged()
        If __host IsNot Nothing Then
            __host.RaisePropertyChanged("Country")
        End If
    End Sub

    ''' <summary>
    ''' Called only from the Garant_Numbers setter; it raises "Numbers" on the host when one is
    ''' present.
    ''' </summary>
    Private Sub OnGarant_NumbersChanged()
        If __host IsNot Nothing Then
            __host.RaisePropertyChanged("Numbers")
        End If
    End Sub

    ''' <summary>
    ''' Returns the host stored by Initialize, or Nothing before Initialize has run.
    ''' </summary>
    Private ReadOnly Property IEntityImplementation_Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
        Get
            Return __host
        End Get
    End Property

    ''' <summary>
    ''' Stores the host that receives every later notification. Property changes made before this
    ''' call are not replayed, so the host sees only changes made afterwards.
    ''' </summary>
    Private Sub IEntityImplementation_Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
        __host = host
    End Sub

    ''' <summary>
    ''' ReportPropertyChanged in each setter ends in this method, so the override is the single
    ''' point where every scalar change is forwarded to the host under the same property name.
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(propertyName As String)
        ' The base call runs first, so ordinary PropertyChanged subscribers are notified before
        ' the host; no notification goes to the host while __host is Nothing.
        MyBase.OnPropertyChanged(propertyName)
        If __host IsNot Nothing Then
            __host.RaisePropertyChanged(propertyName)
        End If
    End Sub

End Class
End Namespace
