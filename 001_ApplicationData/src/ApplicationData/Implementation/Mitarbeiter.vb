' Defines an Entity Framework entity object for the Mitarbeiter type, which LightSwitch reaches
' through a host object. Each scalar property keeps a private field and reports changes to the
' Entity Framework change tracker. The overridden OnPropertyChanged forwards each of those
' notifications to the host once Initialize has supplied one. Three nullable integer columns are
' paired with the reference navigations ZipCode, Country and Numbers, and a collection navigation
' lists ReOffPos rows; all four resolve through the RelationshipManager by relationship and role
' name. Explicit private interface members give LightSwitch the same values and route every call
' back through the public properties, so both paths share one notification route.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports LightSwitchApplication

Namespace ApplicationData.Implementation
''' <summary>
''' The EdmEntityType namespace and name must match the conceptual model so the mapping can find
''' this class. IsReference on the data contract makes the serializer write an instance once and
''' refer back to it when the same instance is reached again in one graph.
''' </summary>
<Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"),  _
 DataContractAttribute(IsReference:=True),  _
 EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Mitarbeiter"),  _
 Global.System.Diagnostics.DebuggerNonUserCode()>  _
Public Class Mitarbeiter
    Inherits EntityObject
    Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation

    ''' <summary>
    ''' The constructor sets nothing, so every field starts at its type default: Id is 0, strings
    ''' and RowVersion are Nothing, nullable columns have no value, and there is no host until
    ''' Initialize is called.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>  _
    Public Sub New()
    End Sub

#Region "Primitive Properties"

    ''' <summary>
    ''' Id is the entity key and the only property whose setter checks whether the value actually
    ''' changes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            ' Assigning the current value does nothing, so no changing or changed events fire. For
            ' example, CreateMitarbeiter(0, ...) leaves Id at 0 with no notification, while every
            ' other setter here reports even when the value is unchanged.
            If (Me._Id <> value) Then
                Me.ReportPropertyChanging("Id")
                Me._Id = value
                Me.ReportPropertyChanged("Id")
            End If
        End Set
    End Property
    Private _Id As Integer

    ''' <summary>
    ''' RowVersion is declared non-nullable and is filled by the factory; its setter reports every
    ''' time and stores the array reference exactly as it was passed.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property RowVersion() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._RowVersion)
        End Get
        Set
            ' The order changing, assign, changed matters: the tracker takes note on the first
            ' call and records the change on the second. Writing the field outside this pair would
            ' go unnoticed by change tracking.
            Me.ReportPropertyChanging("RowVersion")
            Me._RowVersion = value
            Me.ReportPropertyChanged("RowVersion")
        End Set
    End Property
    Private _RowVersion As Byte()

    ''' <summary>
    ''' This nullable string accepts Nothing. Every plain scalar below follows the same pattern
    ''' (report changing, store, report changed) with no validation, trimming or equality check.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Anrede() As String
        Get
            Return Me._Anrede
        End Get
        Set
            ' ReportPropertyChanged ends in OnPropertyChanged, which this class overrides further
            ' down, so an attached host also receives the name "Anrede".
            Me.ReportPropertyChanging("Anrede")
            Me._Anrede = value
            Me.ReportPropertyChanged("Anrede")
        End Set
    End Property
    Private _Anrede As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Brief_Anrede() As String
        Get
            Return Me._Brief_Anrede
        End Get
        Set
            Me.ReportPropertyChanging("Brief_Anrede")
            Me._Brief_Anrede = value
            Me.ReportPropertyChanged("Brief_Anrede")
        End Set
    End Property
    Private _Brief_Anrede As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Vorname() As String
        Get
            Return Me._Vorname
        End Get
        Set
            Me.ReportPropertyChanging("Vorname")
            Me._Vorname = value
            Me.ReportPropertyChanged("Vorname")
        End Set
    End Property
    Private _Vorname As String

    ''' <summary>
    ''' Nachname is marked non-nullable in the model attribute, but the setter stores whatever it is
    ''' given, including Nothing. The rule only takes effect where the model metadata is checked.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),  _
     DataMemberAttribute()>  _
    Public Property Nachname() As String
        Get
            Return Me._Nachname
        End Get
        Set
            Me.ReportPropertyChanging("Nachname")
            Me._Nachname = value
            Me.ReportPropertyChanged("Nachname")
        End Set
    End Property
    Private _Nachname As String

    ''' <summary>
    ''' Adresse and Adresse1 are two independent nullable strings; nothing here ties them to the
    ''' ZipCode or Country navigations.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Adresse() As String
        Get
            Return Me._Adresse
        End Get
        Set
            Me.ReportPropertyChanging("Adresse")
            Me._Adresse = value
            Me.ReportPropertyChanged("Adresse")
        End Set
    End Property
    Private _Adresse As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Adresse1() As String
        Get
            Return Me._Adresse1
        End Get
        Set
            Me.ReportPropertyChanging("Adresse1")
            Me._Adresse1 = value
            Me.ReportPropertyChanged("Adresse1")
        End Set
    End Property
    Private _Adresse1 As String

    ''' <summary>
    ''' Date columns use Nullable(Of Date), so "not set" is a separate state from Date.MinValue, and
    ''' it is the state a new instance starts in.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Geb_Datum() As Global.System.Nullable(Of Date)
        Get
            Return Me._Geb_Datum
        End Get
        Set
            Me.ReportPropertyChanging("Geb_Datum")
            Me._Geb_Datum = value
            Me.ReportPropertyChanged("Geb_Datum")
        End Set
    End Property
    Private _Geb_Datum As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Funktion() As String
        Get
            Return Me._Funktion
        End Get
        Set
            Me.ReportPropertyChanging("Funktion")
            Me._Funktion = value
            Me.ReportPropertyChanged("Funktion")
        End Set
    End Property
    Private _Funktion As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Tel_Privat() As String
        Get
            Return Me._Tel_Privat
        End Get
        Set
            Me.ReportPropertyChanging("Tel_Privat")
            Me._Tel_Privat = value
            Me.ReportPropertyChanged("Tel_Privat")
        End Set
    End Property
    Private _Tel_Privat As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Tel_Ges() As String
        Get
            Return Me._Tel_Ges
        End Get
        Set
            Me.ReportPropertyChanging("Tel_Ges")
            Me._Tel_Ges = value
            Me.ReportPropertyChanged("Tel_Ges")
        End Set
    End Property
    Private _Tel_Ges As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Handy() As String
        Get
            Return Me._Handy
        End Get
        Set
            Me.ReportPropertyChanging("Handy")
            Me._Handy = value
            Me.ReportPropertyChanged("Handy")
        End Set
    End Property
    Private _Handy As String

    ''' <summary>
    ''' Eintritt and Austritt are separate nullable dates; no code here relates one to the other, so
    ''' either may be set alone or in any order.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Eintritt() As Global.System.Nullable(Of Date)
        Get
            Return Me._Eintritt
        End Get
        Set
            Me.ReportPropertyChanging("Eintritt")
            Me._Eintritt = value
            Me.ReportPropertyChanged("Eintritt")
        End Set
    End Property
    Private _Eintritt As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Austritt() As Global.System.Nullable(Of Date)
        Get
            Return Me._Austritt
        End Get
        Set
            Me.ReportPropertyChanging("Austritt")
            Me._Austritt = value
            Me.ReportPropertyChanged("Austritt")
        End Set
    End Property
    Private _Austritt As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This is a three-state value: True, False or no value. Reading .Value while it holds no value
    ''' throws, so callers must handle the empty case.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Behandelt_Patienten() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Behandelt_Patienten
        End Get
        Set
            Me.ReportPropertyChanging("Behandelt_Patienten")
            Me._Behandelt_Patienten = value
            Me.ReportPropertyChanged("Behandelt_Patienten")
        End Set
    End Property
    Private _Behandelt_Patienten As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' Frei1 through Frei12 are twelve nullable string columns with identical bodies. Each reports
    ''' under its own name as a string literal, so renaming a property means changing its literals
    ''' too.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei1() As String
        Get
            Return Me._Frei1
        End Get
        Set
            Me.ReportPropertyChanging("Frei1")
            Me._Frei1 = value
            Me.ReportPropertyChanged("Frei1")
        End Set
    End Property
    Private _Frei1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei2() As String
        Get
            Return Me._Frei2
        End Get
        Set
            Me.ReportPropertyChanging("Frei2")
            Me._Frei2 = value
            Me.ReportPropertyChanged("Frei2")
        End Set
    End Property
    Private _Frei2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei3() As String
        Get
            Return Me._Frei3
        End Get
        Set
            Me.ReportPropertyChanging("Frei3")
            Me._Frei3 = value
            Me.ReportPropertyChanged("Frei3")
        End Set
    End Property
    Private _Frei3 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei4() As String
        Get
            Return Me._Frei4
        End Get
        Set
            Me.ReportPropertyChanging("Frei4")
            Me._Frei4 = value
            Me.ReportPropertyChanged("Frei4")
        End Set
    End Property
    Private _Frei4 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei5() As String
        Get
            Return Me._Frei5
        End Get
        Set
            Me.ReportPropertyChanging("Frei5")
            Me._Frei5 = value
            Me.ReportPropertyChanged("Frei5")
        End Set
    End Property
    Private _Frei5 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei6() As String
        Get
            Return Me._Frei6
        End Get
        Set
            Me.ReportPropertyChanging("Frei6")
            Me._Frei6 = value
            Me.ReportPropertyChanged("Frei6")
        End Set
    End Property
    Private _Frei6 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei7() As String
        Get
            Return Me._Frei7
        End Get
        Set
            Me.ReportPropertyChanging("Frei7")
            Me._Frei7 = value
            Me.ReportPropertyChanged("Frei7")
        End Set
    End Property
    Private _Frei7 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei8() As String
        Get
            Return Me._Frei8
        End Get
        Set
            Me.ReportPropertyChanging("Frei8")
            Me._Frei8 = value
            Me.ReportPropertyChanged("Frei8")
        End Set
    End Property
    Private _Frei8 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei9() As String
        Get
            Return Me._Frei9
        End Get
        Set
            Me.ReportPropertyChanging("Frei9")
            Me._Frei9 = value
            Me.ReportPropertyChanged("Frei9")
        End Set
    End Property
    Private _Frei9 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei10() As String
        Get
            Return Me._Frei10
        End Get
        Set
            Me.ReportPropertyChanging("Frei10")
            Me._Frei10 = value
            Me.ReportPropertyChanged("Frei10")
        End Set
    End Property
    Private _Frei10 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei11() As String
        Get
            Return Me._Frei11
        End Get
        Set
            Me.ReportPropertyChanging("Frei11")
            Me._Frei11 = value
            Me.ReportPropertyChanged("Frei11")
        End Set
    End Property
    Private _Frei11 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Frei12() As String
        Get
            Return Me._Frei12
        End Get
        Set
            Me.ReportPropertyChanging("Frei12")
            Me._Frei12 = value
            Me.ReportPropertyChanged("Frei12")
        End Set
    End Property
    Private _Frei12 As String

    ''' <summary>
    ''' A nullable integer with no paired navigation. Unlike the three Mitarbeiter_ columns below,
    ''' its setter raises only the standard pair.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Mitarbeiter_Nr() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Mitarbeiter_Nr
        End Get
        Set
            Me.ReportPropertyChanging("Mitarbeiter_Nr")
            Me._Mitarbeiter_Nr = value
            Me.ReportPropertyChanged("Mitarbeiter_Nr")
        End Set
    End Property
    Private _Mitarbeiter_Nr As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Mitarbeiter_ZipCode is paired with the ZipCode navigation property. After the standard pair,
    ''' its setter adds one step so the host also hears about the navigation name.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Mitarbeiter_ZipCode() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Mitarbeiter_ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("Mitarbeiter_ZipCode")
            Me._Mitarbeiter_ZipCode = value
            Me.ReportPropertyChanged("Mitarbeiter_ZipCode")
            ' This runs after ReportPropertyChanged, so the host sees the scalar name first and
            ' the navigation name second. Example: setting 42 on a hosted entity raises
            ' "Mitarbeiter_ZipCode" through the OnPropertyChanged override, then "ZipCode" from
            ' here.
            Me.OnMitarbeiter_ZipCodeChanged()
        End Set
    End Property
    Private _Mitarbeiter_ZipCode As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' Tells the host that the ZipCode navigation may now resolve differently; on an entity that
    ''' has not been initialized it does nothing.
    ''' </summary>
    Private Sub OnMitarbeiter_ZipCodeChanged()
        ' __host stays Nothing until IEntityImplementation_Initialize runs, for example while the
        ' factory or a deserializer fills fields, so this check prevents a NullReferenceException.
        If (Me.__host Is Nothing) Then
            Return
        End If
        Me.__host.RaisePropertyChanged("ZipCode")
    End Sub

    ''' <summary>
    ''' Same scheme as Mitarbeiter_ZipCode, paired with the Country navigation.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Mitarbeiter_Country() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Mitarbeiter_Country
        End Get
        Set
            Me.ReportPropertyChanging("Mitarbeiter_Country")
            Me._Mitarbeiter_Country = value
            Me.ReportPropertyChanged("Mitarbeiter_Country")
            ' Raises "Country" for the host after the scalar name has already been reported.
            Me.OnMitarbeiter_CountryChanged()
        End Set
    End Property
    Private _Mitarbeiter_Country As Global.System.Nullable(Of Integer)
    Private Sub OnMitarbeiter_CountryChanged()
        If (Me.__host Is Nothing) Then
            Return
        End If
        Me.__host.RaisePropertyChanged("Country")
    End Sub

    ''' <summary>
    ''' Same scheme again, paired with Numbers. The three handlers differ only in the name they
    ''' raise, so any new paired column needs its own handler and literal.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),  _
     DataMemberAttribute()>  _
    Public Property Mitarbeiter_Numbers() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Mitarbeiter_Numbers
        End Get
        Set
            Me.ReportPropertyChanging("Mitarbeiter_Numbers")
            Me._Mitarbeiter_Numbers = value
            Me.ReportPropertyChanged("Mitarbeiter_Numbers")
            Me.OnMitarbeiter_NumbersChanged()
        End Set
    End Property
    Private _Mitarbeiter_Numbers As Global.System.Nullable(Of Integer)
    Private Sub OnMitarbeiter_NumbersChanged()
        If (Me.__host Is Nothing) Then
            Return
        End If
        Me.__host.RaisePropertyChanged("Numbers")
    End Sub

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Reference navigation to one ZipCode. It is excluded from XML and SOAP serialization but kept
    ''' as a data contract member. The namespace, relationship and role in the attribute must agree
    ''' with the string passed below, which joins them as
    ''' "LightSwitchApplication.Mitarbeiter_ZipCode" with role "ZipCode".
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Mitarbeiter_ZipCode", "ZipCode")>  _
    Public Property ZipCode() As ZipCode
        Get
            ' Returns the Value of the EntityReference, which is Nothing when no related entity is
            ' assigned or loaded. Nothing in this getter triggers a load.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Mitarbeiter_ZipCode", "ZipCode").Value
        End Get
        Set
            ' Assigning Value lets the relationship manager change which ZipCode this entity
            ' points to; assigning Nothing clears the relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Mitarbeiter_ZipCode", "ZipCode").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference object itself, hidden from designers by Browsable(False), so
    ''' callers can call Load or inspect the relationship without going through Value.
    ''' </summary>
    <BrowsableAttribute(False),  _
     DataMemberAttribute()>  _
    Public Property ZipCodeReference() As EntityReference(Of ZipCode)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Mitarbeiter_ZipCode", "ZipCode")
        End Get
        Set
            ' Nothing is ignored and leaves the current reference in place. Any other reference
            ' object, such as one rebuilt from the serialized data member, is attached with
            ' InitializeRelatedReference rather than assigned through Value.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ZipCode)("LightSwitchApplication.Mitarbeiter_ZipCode", "ZipCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Country follows the ZipCode pattern exactly, with relationship Mitarbeiter_Country and role
    ''' Country; these strings must stay in step with the attribute.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Mitarbeiter_Country", "Country")>  _
    Public Property Country() As Country
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Mitarbeiter_Country", "Country").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Mitarbeiter_Country", "Country").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Same guard as ZipCodeReference: Nothing leaves the current reference untouched.
    ''' </summary>
    <BrowsableAttribute(False),  _
     DataMemberAttribute()>  _
    Public Property CountryReference() As EntityReference(Of Country)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Mitarbeiter_Country", "Country")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Country)("LightSwitchApplication.Mitarbeiter_Country", "Country", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Numbers navigation, laid out the same way as ZipCode and Country, over relationship
    ''' Mitarbeiter_Numbers.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Mitarbeiter_Numbers", "Numbers")>  _
    Public Property Numbers() As Numbers
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Mitarbeiter_Numbers", "Numbers").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Mitarbeiter_Numbers", "Numbers").Value = value
        End Set
    End Property

    <BrowsableAttribute(False),  _
     DataMemberAttribute()>  _
    Public Property NumbersReference() As EntityReference(Of Numbers)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Mitarbeiter_Numbers", "Numbers")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Numbers)("LightSwitchApplication.Mitarbeiter_Numbers", "Numbers", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the collection side of the ReOffPos_Mitarbeiter relationship. Its name puts ReOffPos
    ''' first, so the strings below must use that order, not the Mitarbeiter_ prefix the reference
    ''' relationships use.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffPos_Mitarbeiter", "ReOffPos")>  _
    Public Property ReOffPosCollection() As EntityCollection(Of ReOffPos)
        Get
            ' Adding or removing items on the returned EntityCollection changes relationships that
            ' the RelationshipManager tracks for this entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_Mitarbeiter", "ReOffPos")
        End Get
        Set
            ' As with the references, Nothing is ignored and any other collection is attached
            ' through InitializeRelatedCollection.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_Mitarbeiter", "ReOffPos", value)
            End If
        End Set
    End Property

#End Region

#Region "Entity Factory"

    ''' <summary>
    ''' Builds a detached entity with the three non-nullable columns filled; every other column
    ''' keeps its default. The new object has no host, so its setters raise only the Entity
    ''' Framework notifications, and Initialize must be called later before a host sees anything.
    ''' </summary>
    Public Shared Function CreateMitarbeiter(ByVal id As Integer, ByVal rowVersion() As Byte, ByVal nachname As String) As Mitarbeiter
        Dim mitarbeiter As Mitarbeiter = New Mitarbeiter()
        ' With id 0 this assignment raises nothing, because the Id setter skips equal values.
        mitarbeiter.Id = id
        mitarbeiter.RowVersion = rowVersion
        ' The factory does not check its arguments, so Nothing is stored here as well.
        mitarbeiter.Nachname = nachname
        Return mitarbeiter
    End Function

#End Region

#Region "IImplementation Implementation"
    ''' <summary>
    ''' Explicit interface implementation: these members are private and reachable only through an
    ''' IImplementation reference. Each one delegates to the matching public property, so the same
    ''' change reporting and host forwarding apply.
    ''' </summary>
    Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Id
        Get
            Return Id
        End Get
        Set(ByVal value As Integer)
            Id = value
        End Set
    End Property

    ''' <summary>
    ''' Passes the array through in both directions; reads go through the public getter and
    ''' therefore through GetValidValue.
    ''' </summary>
    Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.RowVersion
        Get
            Return RowVersion
        End Get
        Set(ByVal value() As Byte)
            RowVersion = value
        End Set
    End Property

    Private Property IImplementation_Anrede() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Anrede
        Get
            Return Anrede
        End Get
        Set(ByVal value As String)
            Anrede = value
        End Set
    End Property

    Private Property IImplementation_Brief_Anrede() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Brief_Anrede
        Get
            Return Brief_Anrede
        End Get
        Set(ByVal value As String)
            Brief_Anrede = value
        End Set
    End Property

    Private Property IImplementation_Vorname() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Vorname
        Get
            Return Vorname
        End Get
        Set(ByVal value As String)
            Vorname = value
        End Set
    End Property

    ''' <summary>
    ''' Writes from the LightSwitch side land in the same setter, so Nachname is not checked for
    ''' Nothing on this path either.
    ''' </summary>
    Private Property IImplementation_Nachname() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Nachname
        Get
            Return Nachname
        End Get
        Set(ByVal value As String)
            Nachname = value
        End Set
    End Property

    Private Property IImplementation_Adresse() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Adresse
        Get
            Return Adresse
        End Get
        Set(ByVal value As String)
            Adresse = value
        End Set
    End Property

    Private Property IImplementation_Adresse1() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Adresse1
        Get
            Return Adresse1
        End Get
        Set(ByVal value As String)
            Adresse1 = value
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Date) here is the same type as the Global.System.Nullable used by the public
    ''' property; the two spellings differ only in how they are qualified.
    ''' </summary>
    Private Property IImplementation_Geb_Datum() As Nullable(Of Date) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Geb_Datum
        Get
            Return Geb_Datum
        End Get
        Set(ByVal value As Nullable(Of Date))
            Geb_Datum = value
        End Set
    End Property

    Private Property IImplementation_Funktion() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Funktion
        Get
            Return Funktion
        End Get
        Set(ByVal value As String)
            Funktion = value
        End Set
    End Property

    Private Property IImplementation_Tel_Privat() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Tel_Privat
        Get
            Return Tel_Privat
        End Get
        Set(ByVal value As String)
            Tel_Privat = value
        End Set
    End Property

    Private Property IImplementation_Tel_Ges() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Tel_Ges
        Get
            Return Tel_Ges
        End Get
        Set(ByVal value As String)
            Tel_Ges = value
        End Set
    End Property

    Private Property IImplementation_Handy() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Handy
        Get
            Return Handy
        End Get
        Set(ByVal value As String)
            Handy = value
        End Set
    End Property

    Private Property IImplementation_Eintritt() As Nullable(Of Date) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Eintritt
        Get
            Return Eintritt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Eintritt = value
        End Set
    End Property

    Private Property IImplementation_Austritt() As Nullable(Of Date) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Austritt
        Get
            Return Austritt
        End Get
        Set(ByVal value As Nullable(Of Date))
            Austritt = value
        End Set
    End Property

    Private Property IImplementation_Behandelt_Patienten() As Nullable(Of Boolean) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Behandelt_Patienten
        Get
            Return Behandelt_Patienten
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            Behandelt_Patienten = value
        End Set
    End Property

    Private Property IImplementation_Frei1() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei1
        Get
            Return Frei1
        End Get
        Set(ByVal value As String)
            Frei1 = value
        End Set
    End Property

    Private Property IImplementation_Frei2() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei2
        Get
            Return Frei2
        End Get
        Set(ByVal value As String)
            Frei2 = value
        End Set
    End Property

    Private Property IImplementation_Frei3() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei3
        Get
            Return Frei3
        End Get
        Set(ByVal value As String)
            Frei3 = value
        End Set
    End Property

    Private Property IImplementation_Frei4() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei4
        Get
            Return Frei4
        End Get
        Set(ByVal value As String)
            Frei4 = value
        End Set
    End Property

    Private Property IImplementation_Frei5() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei5
        Get
            Return Frei5
        End Get
        Set(ByVal value As String)
            Frei5 = value
        End Set
    End Property

    Private Property IImplementation_Frei6() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei6
        Get
            Return Frei6
        End Get
        Set(ByVal value As String)
            Frei6 = value
        End Set
    End Property

    Private Property IImplementation_Frei7() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei7
        Get
            Return Frei7
        End Get
        Set(ByVal value As String)
            Frei7 = value
        End Set
    End Property

    Private Property IImplementation_Frei8() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei8
        Get
            Return Frei8
        End Get
        Set(ByVal value As String)
            Frei8 = value
        End Set
    End Property

    Private Property IImplementation_Frei9() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei9
        Get
            Return Frei9
        End Get
        Set(ByVal value As String)
            Frei9 = value
        End Set
    End Property

    Private Property IImplementation_Frei10() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei10
        Get
            Return Frei10
        End Get
        Set(ByVal value As String)
            Frei10 = value
        End Set
    End Property

    Private Property IImplementation_Frei11() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei11
        Get
            Return Frei11
        End Get
        Set(ByVal value As String)
            Frei11 = value
        End Set
    End Property

    Private Property IImplementation_Frei12() As String Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Frei12
        Get
            Return Frei12
        End Get
        Set(ByVal value As String)
            Frei12 = value
        End Set
    End Property

    ''' <summary>
    ''' Mitarbeiter_Nr is the last scalar the interface exposes. The three paired columns
    ''' Mitarbeiter_ZipCode, Mitarbeiter_Country and Mitarbeiter_Numbers have no interface members
    ''' and are reached through their navigations below.
    ''' </summary>
    Private Property IImplementation_Mitarbeiter_Nr() As Nullable(Of Integer) Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Mitarbeiter_Nr
        Get
            Return Mitarbeiter_Nr
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Mitarbeiter_Nr = value
        End Set
    End Property

    ''' <summary>
    ''' The interface types the navigation as IEntityImplementation, so the getter hands back the
    ''' concrete ZipCode as that interface and the setter must cast it back.
    ''' </summary>
    Private Property IImplementation_ZipCode() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.ZipCode
        Get
            Return Me.ZipCode
        End Get
        Set(ByVal value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
            ' CType throws InvalidCastException when the value implements some other entity type;
            ' Nothing passes through and clears the reference.
            Me.ZipCode = CType(value, ZipCode)
            ' This reads as (Me.__host Is Nothing) = False, meaning a host is present. The
            ' explicit raise follows the assignment because only the relationship changed here, so
            ' no scalar setter has reported the navigation name.
            If (Me.__host Is Nothing = False) Then
                Me.__host.RaisePropertyChanged("ZipCode")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same cast-then-notify sequence as IImplementation_ZipCode, for Country.
    ''' </summary>
    Private Property IImplementation_Country() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Country
        Get
            Return Me.Country
        End Get
        Set(ByVal value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
            Me.Country = CType(value, Country)
            If (Me.__host Is Nothing = False) Then
                Me.__host.RaisePropertyChanged("Country")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same cast-then-notify sequence again, for Numbers; a wrongly typed value throws at the CType
    ''' before any notification is sent.
    ''' </summary>
    Private Property IImplementation_Numbers() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.Numbers
        Get
            Return Me.Numbers
        End Get
        Set(ByVal value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
            Me.Numbers = CType(value, Numbers)
            If (Me.__host Is Nothing = False) Then
                Me.__host.RaisePropertyChanged("Numbers")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Read-only and untyped: the host receives the EntityCollection as a plain IEnumerable and
    ''' cannot replace it through this member.
    ''' </summary>
    Private ReadOnly Property IImplementation_ReOffPosCollection() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.Mitarbeiter.DetailsClass.IImplementation.ReOffPosCollection
        Get
            Return Me.ReOffPosCollection
        End Get
    End Property

#End Region

#Region "IEntityImplementation Implementation"
    ''' <summary>
    ''' Returns Nothing until Initialize has run.
    ''' </summary>
    Private ReadOnly Property IEntityImplementation_Host() As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
        Get
            Return Me.__host
        End Get
    End Property

    ''' <summary>
    ''' Called by the host to attach itself. From then on, setters, navigation changes and the
    ''' OnPropertyChanged forward all reach it. A second call replaces the previous host without
    ''' telling it.
    ''' </summary>
    Private Sub IEntityImplementation_Initialize(ByVal host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
        Me.__host = host
    End Sub

    ''' <summary>
    ''' Declared with Dim at class level, which makes it a private field. All forwarding paths in
    ''' this class read it and test it for Nothing first.
    ''' </summary>
    Dim __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost

    ''' <summary>
    ''' Every ReportPropertyChanged call reaches this hook, so all scalar setters pass through here
    ''' with their own property name.
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
        ' The base call comes first, so ordinary PropertyChanged subscribers on the EntityObject
        ' are notified before the host.
        MyBase.OnPropertyChanged(propertyName)
        ' Without a host, the name is raised only on the EntityObject itself.
        If (Me.__host Is Nothing = False) Then
            Me.__host.RaisePropertyChanged(propertyName)
        End If
    End Sub
#End Region
End Class
End Namespace
