' Represents one Medikamente record for Entity Framework's object tracking and for LightSwitch's
' entity interface. Each scalar property keeps its value in a private field. Each setter wraps the
' assignment in ReportPropertyChanging and ReportPropertyChanged, so the change tracker sees it,
' and the OnPropertyChanged override then passes the property name on to the host supplied through
' Initialize. Two navigation properties reach MWST and Numbers through the RelationshipManager.
' Changing Medikamente_MWST or Medikamente_Numbers also announces the matching navigation property
' to the host. The private interface members forward to the public properties, and the host stays
' Nothing until Initialize runs, so every host call is guarded by a null check.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation
''' <summary>
''' Serializable and DataContract let the entity pass through binary and data-contract
''' serialization. IsReference True makes the serializer keep object identity, so an entity reached
''' twice through navigation properties is written once and then referenced. EdmEntityType binds the
''' class to the conceptual type Medikamente in namespace LightSwitchApplication, and these names
''' must match the model for the mapping to find it.
''' </summary>
<Serializable()>
<DebuggerNonUserCode()>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Medikamente")>
Public Class Medikamente
    Inherits EntityObject
    Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation

    ''' <summary>
    ''' Backing fields, one per scalar property. Write them only through the property setters: a
    ''' direct assignment skips ReportPropertyChanging and ReportPropertyChanged, so neither the
    ''' change tracker nor the host hears of it. Value-type fields without ? belong to properties
    ''' marked IsNullable False.
    ''' </summary>
    Private _Id As Integer
    Private _RowVersion As Byte()
    Private _Medi_Nr As Integer?
    Private _Erfassungscode As String
    Private _Bezeichnung As String
    Private _Ean_Code As String
    Private _Iks_Code As String
    Private _Pharma_Code As String
    Private _Anbruch As Boolean?
    Private _EP_Exkl As Decimal?
    Private _Ep_Exkl_Neu As Decimal?
    Private _Ep_Exkl_Date As Date?
    Private _Vp_Exkl As Decimal?
    Private _Vp_Exkl_Neu As Decimal?
    Private _Vp_Exkl_Date As Date?
    Private _Vp_Inkl As Decimal
    Private _Frei1 As String
    Private _Frei2 As String
    Private _Frei3 As String
    Private _Frei4 As String
    Private _Frei5 As String
    Private _Frei6 As String
    Private _Frei7 As String
    Private _Frei8 As String
    Private _Frei9 As String
    Private _Frei10 As String
    Private _Frei11 As String
    Private _Frei12 As String
    Private _Bemerkung As String
    Private _Nr_Mde_LB As Integer?
    Private _VP_inkl_Neu As Decimal?
    Private _VP_inkl_Date As Date?
    ''' <summary>
    ''' The setters of these two integers also announce a change of MWSTCollection and Numbers
    ''' respectively, besides their own names.
    ''' </summary>
    Private _Medikamente_MWST As Integer
    Private _Medikamente_Numbers As Integer?
    ''' <summary>
    ''' The LightSwitch host that receives property-change notices. It is Nothing until Initialize
    ''' is called, which is why every use checks IsNot Nothing first.
    ''' </summary>
    Private __host As IEntityImplementationHost

#Region " boilerplate constructor and handlers"

    ''' <summary>
    ''' Leaves every field at its default: Nothing for strings, the byte array and the nullable
    ''' values, 0 for Id, Vp_Inkl and Medikamente_MWST, and no host. Entity Framework needs a
    ''' parameterless constructor to materialise rows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Builds a new entity with exactly the six properties marked IsNullable False filled in; every
    ''' nullable property stays Nothing. The object is not added to any context here. No argument is
    ''' checked, so null strings or a null rowVersion are stored as given.
    ''' </summary>
    Public Shared Function CreateMedikamente(id As Integer, rowVersion As Byte(), erfassungscode As String, bezeichnung As String, vp_Inkl As Decimal, medikamente_MWST As Integer) As Medikamente
        Dim entity As Medikamente = New Medikamente()
        ' Values go through the public setters, so each one reports a change. With no host yet,
        ' the host forwarding in OnPropertyChanged and OnMedikamente_MWSTChanged does nothing at
        ' this point.
        entity.Id = id
        entity.RowVersion = rowVersion
        entity.Erfassungscode = erfassungscode
        entity.Bezeichnung = bezeichnung
        entity.Vp_Inkl = vp_Inkl
        entity.Medikamente_MWST = medikamente_MWST
        Return entity
    End Function

#Region " Entity properties "

    ''' <summary>
    ''' Id is the entity key. Unlike every other scalar setter, this one compares first, so
    ''' assigning the current value raises no notices. For example, setting Id to 5 when it is
    ''' already 5 does nothing, while assigning Bezeichnung its current text still reports a change.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property Id As Integer
        Get
            Return _Id
        End Get
        Set(value As Integer)
            If Not (_Id = value) Then
                ' Changing must come before the assignment and Changed after it, so the tracker
                ' can record the original value before the field is overwritten.
                ' ReportPropertyChanged then leads to OnPropertyChanged, where the host is told.
                ReportPropertyChanging("Id")
                _Id = value
                ReportPropertyChanged("Id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' RowVersion is required in the model, but the setter takes whatever it is given, Nothing
    ''' included. The getter returns through the library helper StructuralObject.GetValidValue
    ''' rather than the raw field.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property RowVersion As Byte()
        Get
            Return StructuralObject.GetValidValue(_RowVersion)
        End Get
        Set(value As Byte())
            ' There is no comparison here, so assigning the same array again still goes through
            ' both change reports.
            ReportPropertyChanging("RowVersion")
            _RowVersion = value
            ReportPropertyChanged("RowVersion")
        End Set
    End Property

    ''' <summary>
    ''' Nullable integer with no range check; Nothing is stored and reported like any other value.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Medi_Nr As Integer?
        Get
            Return _Medi_Nr
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("Medi_Nr")
            _Medi_Nr = value
            ReportPropertyChanged("Medi_Nr")
        End Set
    End Property

    ''' <summary>
    ''' Erfassungscode and Bezeichnung are marked IsNullable False, yet their setters accept
    ''' Nothing. Within this class, the attribute is the only place that requirement is stated.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Erfassungscode As String
        Get
            Return _Erfassungscode
        End Get
        Set(value As String)
            ReportPropertyChanging("Erfassungscode")
            _Erfassungscode = value
            ReportPropertyChanged("Erfassungscode")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Bezeichnung As String
        Get
            Return _Bezeichnung
        End Get
        Set(value As String)
            ReportPropertyChanging("Bezeichnung")
            _Bezeichnung = value
            ReportPropertyChanged("Bezeichnung")
        End Set
    End Property

    ''' <summary>
    ''' Ean_Code, Iks_Code and Pharma_Code are plain strings. No length, format or check-digit test
    ''' happens here, so any text, including an empty string or Nothing, is kept as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Ean_Code As String
        Get
            Return _Ean_Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Ean_Code")
            _Ean_Code = value
            ReportPropertyChanged("Ean_Code")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Iks_Code As String
        Get
            Return _Iks_Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Iks_Code")
            _Iks_Code = value
            ReportPropertyChanged("Iks_Code")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Pharma_Code As String
        Get
            Return _Pharma_Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Pharma_Code")
            _Pharma_Code = value
            ReportPropertyChanged("Pharma_Code")
        End Set
    End Property

    ''' <summary>
    ''' Three-state value: True, False and Nothing are all distinct stored values, so callers must
    ''' handle Nothing rather than read it as False.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Anbruch As Boolean?
        Get
            Return _Anbruch
        End Get
        Set(value As Boolean?)
            ReportPropertyChanging("Anbruch")
            _Anbruch = value
            ReportPropertyChanged("Anbruch")
        End Set
    End Property

    ''' <summary>
    ''' EP_Exkl, Ep_Exkl_Neu and Ep_Exkl_Date are independent nullable properties. Nothing in this
    ''' class derives one from another or keeps them consistent; for example, setting Ep_Exkl_Neu
    ''' leaves Ep_Exkl_Date untouched.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property EP_Exkl As Decimal?
        Get
            Return _EP_Exkl
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("EP_Exkl")
            _EP_Exkl = value
            ReportPropertyChanged("EP_Exkl")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Ep_Exkl_Neu As Decimal?
        Get
            Return _Ep_Exkl_Neu
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("Ep_Exkl_Neu")
            _Ep_Exkl_Neu = value
            ReportPropertyChanged("Ep_Exkl_Neu")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Ep_Exkl_Date As Date?
        Get
            Return _Ep_Exkl_Date
        End Get
        Set(value As Date?)
            ReportPropertyChanging("Ep_Exkl_Date")
            _Ep_Exkl_Date = value
            ReportPropertyChanged("Ep_Exkl_Date")
        End Set
    End Property

    ''' <summary>
    ''' Vp_Exkl, Vp_Exkl_Neu and Vp_Exkl_Date follow the same rule: each is stored and reported on
    ''' its own, with no value derived from the others.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Vp_Exkl As Decimal?
        Get
            Return _Vp_Exkl
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("Vp_Exkl")
            _Vp_Exkl = value
            ReportPropertyChanged("Vp_Exkl")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Vp_Exkl_Neu As Decimal?
        Get
            Return _Vp_Exkl_Neu
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("Vp_Exkl_Neu")
            _Vp_Exkl_Neu = value
            ReportPropertyChanged("Vp_Exkl_Neu")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Vp_Exkl_Date As Date?
        Get
            Return _Vp_Exkl_Date
        End Get
        Set(value As Date?)
            ReportPropertyChanging("Vp_Exkl_Date")
            _Vp_Exkl_Date = value
            ReportPropertyChanged("Vp_Exkl_Date")
        End Set
    End Property

    ''' <summary>
    ''' Vp_Inkl is the only non-nullable Decimal. An entity built with New and never assigned holds
    ''' 0 here, not Nothing, which is why CreateMedikamente takes it as an argument. This class
    ''' computes no relation between it and Vp_Exkl or Medikamente_MWST.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Vp_Inkl As Decimal
        Get
            Return _Vp_Inkl
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Vp_Inkl")
            _Vp_Inkl = value
            ReportPropertyChanged("Vp_Inkl")
        End Set
    End Property

    ''' <summary>
    ''' Frei1 through Frei12 repeat one pattern: nullable strings stored as given, each reported
    ''' under its own name. That string must equal the property name so tracking and bindings match
    ''' it; check it when copying this block.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Frei1 As String
        Get
            Return _Frei1
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei1")
            _Frei1 = value
            ReportPropertyChanged("Frei1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Frei2 As String
        Get
            Return _Frei2
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei2")
            _Frei2 = value
            ReportPropertyChanged("Frei2")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Frei3 As String
        Get
            Return _Frei3
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei3")
            _Frei3 = value
            ReportPropertyChanged("Frei3")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Frei4 As String
        Get
            Return _Frei4
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei4")
            _Frei4 = value
            ReportPropertyChanged("Frei4")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Frei5 As String
        Get
            Return _Frei5
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei5")
            _Frei5 = value
            ReportPropertyChanged("Frei5")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Frei6 As String
        Get
            Return _Frei6
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei6")
            _Frei6 = value
            ReportPropertyChanged("Frei6")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Frei7 As String
        Get
            Return _Frei7
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei7")
            _Frei7 = value
            ReportPropertyChanged("Frei7")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Frei8 As String
        Get
            Return _Frei8
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei8")
            _Frei8 = value
            ReportPropertyChanged("Frei8")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Frei9 As String
        Get
            Return _Frei9
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei9")
            _Frei9 = value
            ReportPropertyChanged("Frei9")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Frei10 As String
        Get
            Return _Frei10
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei10")
            _Frei10 = value
            ReportPropertyChanged("Frei10")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Frei11 As String
        Get
            Return _Frei11
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei11")
            _Frei11 = value
            ReportPropertyChanged("Frei11")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Frei12 As String
        Get
            Return _Frei12
        End Get
        Set(value As String)
            ReportPropertyChanging("Frei12")
            _Frei12 = value
            ReportPropertyChanged("Frei12")
        End Set
    End Property

    ''' <summary>
    ''' Optional text; no length limit or trimming is enforced in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Bemerkung As String
        Get
            Return _Bemerkung
        End Get
        Set(value As String)
            ReportPropertyChanging("Bemerkung")
            _Bemerkung = value
            ReportPropertyChanged("Bemerkung")
        End Set
    End Property

    ''' <summary>
    ''' Nullable integer stored without any check.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Nr_Mde_LB As Integer?
        Get
            Return _Nr_Mde_LB
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("Nr_Mde_LB")
            _Nr_Mde_LB = value
            ReportPropertyChanged("Nr_Mde_LB")
        End Set
    End Property

    ''' <summary>
    ''' VP_inkl_Neu and VP_inkl_Date are also independent: setting one does not change the other or
    ''' Vp_Inkl.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property VP_inkl_Neu As Decimal?
        Get
            Return _VP_inkl_Neu
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("VP_inkl_Neu")
            _VP_inkl_Neu = value
            ReportPropertyChanged("VP_inkl_Neu")
        End Set
    End Property

    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property VP_inkl_Date As Date?
        Get
            Return _VP_inkl_Date
        End Get
        Set(value As Date?)
            ReportPropertyChanging("VP_inkl_Date")
            _VP_inkl_Date = value
            ReportPropertyChanged("VP_inkl_Date")
        End Set
    End Property

    ''' <summary>
    ''' After the usual change reports, this setter calls OnMedikamente_MWSTChanged. For example,
    ''' assigning 3 raises "Medikamente_MWST" on the host through OnPropertyChanged and then
    ''' "MWSTCollection". The setter does not itself load or replace the related MWST reference.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Medikamente_MWST As Integer
        Get
            Return _Medikamente_MWST
        End Get
        Set(value As Integer)
            ReportPropertyChanging("Medikamente_MWST")
            _Medikamente_MWST = value
            ReportPropertyChanged("Medikamente_MWST")
            ' Runs after ReportPropertyChanged, so the host already sees the stored value when it
            ' reacts to the navigation notice.
            OnMedikamente_MWSTChanged()
        End Set
    End Property

    ''' <summary>
    ''' Same scheme as Medikamente_MWST, but nullable: assigning Nothing also raises "Numbers" on
    ''' the host.
    ''' </summary>
    <DataMember()>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Medikamente_Numbers As Integer?
        Get
            Return _Medikamente_Numbers
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("Medikamente_Numbers")
            _Medikamente_Numbers = value
            ReportPropertyChanged("Medikamente_Numbers")
            OnMedikamente_NumbersChanged()
        End Set
    End Property

    ''' <summary>
    ''' Looks up the reference through the RelationshipManager on every access, using relationship
    ''' "LightSwitchApplication.Medikamente_MWST" and role "MWST". These strings must match the
    ''' EdmRelationshipNavigationProperty attribute. Despite its name, the property holds a single
    ''' MWST. XmlIgnore and SoapIgnore keep it out of XML and SOAP output, while DataMember keeps it
    ''' in data-contract serialization.
    ''' </summary>
    <DataMember()>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Medikamente_MWST", "MWST")>
    <SoapIgnore()>
    <XmlIgnore()>
    Public Property MWSTCollection As MWST
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Medikamente_MWST", "MWST").Value
        End Get
        Set(value As MWST)
            ' Assigning Nothing clears the relationship. This path makes no ReportPropertyChanged
            ' call, so the host is not told from here; ImplMWSTCollection adds that notice.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Medikamente_MWST", "MWST").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference object itself, hidden from designers by Browsable(False). The
    ''' setter only initialises the reference from a non-Nothing value; Nothing is ignored rather
    ''' than clearing the link.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property MWSTCollectionReference As EntityReference(Of MWST)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Medikamente_MWST", "MWST")
        End Get
        Set(value As EntityReference(Of MWST))
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.Medikamente_MWST", "MWST", value)
        End Set
    End Property

    ''' <summary>
    ''' Same lookup scheme as MWSTCollection, with relationship
    ''' "LightSwitchApplication.Medikamente_Numbers" and role "Numbers"; assigning Nothing clears
    ''' it.
    ''' </summary>
    <XmlIgnore()>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Medikamente_Numbers", "Numbers")>
    <SoapIgnore()>
    <DataMember()>
    Public Property Numbers As Numbers
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Medikamente_Numbers", "Numbers").Value
        End Get
        Set(value As Numbers)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Medikamente_Numbers", "Numbers").Value = value
        End Set
    End Property

    ''' <summary>
    ''' As with MWSTCollectionReference, a Nothing value passed to the setter is silently ignored.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property NumbersReference As EntityReference(Of Numbers)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Medikamente_Numbers", "Numbers")
        End Get
        Set(value As EntityReference(Of Numbers))
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Numbers)("LightSwitchApplication.Medikamente_Numbers", "Numbers", value)
        End Set
    End Property

#End Region

#Region " IImplementation "

    ' boilerplate pass through property declarations
    Private Property IId As Integer Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Id
        Get
            ' These members are private and reachable only through the IImplementation interface.
            ' Delegating to the public property means interface callers get the same change
            ' reports and host notices as direct callers.
            Return Me.Id
        End Get
        Set(value As Integer)
            Me.Id = value
        End Set
    End Property

    Private Property IRowVersion As Byte() Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set(value As Byte())
            Me.RowVersion = value
        End Set
    End Property

    Private Property IMedi_Nr As Integer? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Medi_Nr
        Get
            Return Me.Medi_Nr
        End Get
        Set(value As Integer?)
            Me.Medi_Nr = value
        End Set
    End Property

    Private Property IErfassungscode As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Erfassungscode
        Get
            Return Me.Erfassungscode
        End Get
        Set(value As String)
            Me.Erfassungscode = value
        End Set
    End Property

    Private Property IBezeichnung As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(value As String)
            Me.Bezeichnung = value
        End Set
    End Property

    Private Property IEan_Code As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Ean_Code
        Get
            Return Me.Ean_Code
        End Get
        Set(value As String)
            Me.Ean_Code = value
        End Set
    End Property

    Private Property IIks_Code As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Iks_Code
        Get
            Return Me.Iks_Code
        End Get
        Set(value As String)
            Me.Iks_Code = value
        End Set
    End Property

    Private Property IPharma_Code As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Pharma_Code
        Get
            Return Me.Pharma_Code
        End Get
        Set(value As String)
            Me.Pharma_Code = value
        End Set
    End Property

    Private Property IAnbruch As Boolean? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Anbruch
        Get
            Return Me.Anbruch
        End Get
        Set(value As Boolean?)
            Me.Anbruch = value
        End Set
    End Property

    Private Property IEP_Exkl As Decimal? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.EP_Exkl
        Get
            Return Me.EP_Exkl
        End Get
        Set(value As Decimal?)
            Me.EP_Exkl = value
        End Set
    End Property

    Private Property IEp_Exkl_Neu As Decimal? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Ep_Exkl_Neu
        Get
            Return Me.Ep_Exkl_Neu
        End Get
        Set(value As Decimal?)
            Me.Ep_Exkl_Neu = value
        End Set
    End Property

    Private Property IEp_Exkl_Date As Date? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Ep_Exkl_Date
        Get
            Return Me.Ep_Exkl_Date
        End Get
        Set(value As Date?)
            Me.Ep_Exkl_Date = value
        End Set
    End Property

    Private Property IVp_Exkl As Decimal? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Exkl
        Get
            Return Me.Vp_Exkl
        End Get
        Set(value As Decimal?)
            Me.Vp_Exkl = value
        End Set
    End Property

    Private Property IVp_Exkl_Neu As Decimal? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Exkl_Neu
        Get
            Return Me.Vp_Exkl_Neu
        End Get
        Set(value As Decimal?)
            Me.Vp_Exkl_Neu = value
        End Set
    End Property

    Private Property IVp_Exkl_Date As Date? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Exkl_Date
        Get
            Return Me.Vp_Exkl_Date
        End Get
        Set(value As Date?)
            Me.Vp_Exkl_Date = value
        End Set
    End Property

    Private Property IVp_Inkl As Decimal Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Vp_Inkl
        Get
            Return Me.Vp_Inkl
        End Get
        Set(value As Decimal)
            Me.Vp_Inkl = value
        End Set
    End Property

    Private Property IFrei1 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei1
        Get
            Return Me.Frei1
        End Get
        Set(value As String)
            Me.Frei1 = value
        End Set
    End Property

    Private Property IFrei2 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei2
        Get
            Return Me.Frei2
        End Get
        Set(value As String)
            Me.Frei2 = value
        End Set
    End Property

    Private Property IFrei3 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei3
        Get
            Return Me.Frei3
        End Get
        Set(value As String)
            Me.Frei3 = value
        End Set
    End Property

    Private Property IFrei4 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei4
        Get
            Return Me.Frei4
        End Get
        Set(value As String)
            Me.Frei4 = value
        End Set
    End Property

    Private Property IFrei5 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei5
        Get
            Return Me.Frei5
        End Get
        Set(value As String)
            Me.Frei5 = value
        End Set
    End Property

    Private Property IFrei6 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei6
        Get
            Return Me.Frei6
        End Get
        Set(value As String)
            Me.Frei6 = value
        End Set
    End Property

    Private Property IFrei7 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei7
        Get
            Return Me.Frei7
        End Get
        Set(value As String)
            Me.Frei7 = value
        End Set
    End Property

    Private Property IFrei8 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei8
        Get
            Return Me.Frei8
        End Get
        Set(value As String)
            Me.Frei8 = value
        End Set
    End Property

    Private Property IFrei9 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei9
        Get
            Return Me.Frei9
        End Get
        Set(value As String)
            Me.Frei9 = value
        End Set
    End Property

    Private Property IFrei10 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei10
        Get
            Return Me.Frei10
        End Get
        Set(value As String)
            Me.Frei10 = value
        End Set
    End Property

    Private Property IFrei11 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei11
        Get
            Return Me.Frei11
        End Get
        Set(value As String)
            Me.Frei11 = value
        End Set
    End Property

    Private Property IFrei12 As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Frei12
        Get
            Return Me.Frei12
        End Get
        Set(value As String)
            Me.Frei12 = value
        End Set
    End Property

    Private Property IBemerkung As String Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Bemerkung
        Get
            Return Me.Bemerkung
        End Get
        Set(value As String)
            Me.Bemerkung = value
        End Set
    End Property

    Private Property INr_Mde_LB As Integer? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Nr_Mde_LB
        Get
            Return Me.Nr_Mde_LB
        End Get
        Set(value As Integer?)
            Me.Nr_Mde_LB = value
        End Set
    End Property

    Private Property IVP_inkl_Neu As Decimal? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.VP_inkl_Neu
        Get
            Return Me.VP_inkl_Neu
        End Get
        Set(value As Decimal?)
            Me.VP_inkl_Neu = value
        End Set
    End Property

    Private Property IVP_inkl_Date As Date? Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.VP_inkl_Date
        Get
            Return Me.VP_inkl_Date
        End Get
        Set(value As Date?)
            Me.VP_inkl_Date = value
        End Set
    End Property

    ''' <summary>
    ''' The interface works in IEntityImplementation, so the setter casts with DirectCast. A value
    ''' of any other entity implementation throws InvalidCastException, while Nothing passes through
    ''' and clears the reference. The explicit host notice follows because the navigation setter
    ''' itself raises none.
    ''' </summary>
    Private Property ImplMWSTCollection As IEntityImplementation Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.MWSTCollection
        Get
            Return Me.MWSTCollection
        End Get
        Set(value As IEntityImplementation)
            Me.MWSTCollection = DirectCast(value, MWST)
            If __host IsNot Nothing Then __host.RaisePropertyChanged("MWSTCollection")
        End Set
    End Property

    ''' <summary>
    ''' Same as ImplMWSTCollection for Numbers: cast, assign through the relationship manager, then
    ''' tell the host "Numbers" changed if a host exists.
    ''' </summary>
    Private Property ImplNumbers As IEntityImplementation Implements LightSwitchApplication.Medikamente.DetailsClass.IImplementation.Numbers
        Get
            Return Me.Numbers
        End Get
        Set(value As IEntityImplementation)
            Me.Numbers = DirectCast(value, Numbers)
            If __host IsNot Nothing Then __host.RaisePropertyChanged("Numbers")
        End Set
    End Property

    ''' <summary>
    ''' Called only from the Medikamente_MWST setter. It turns a change of that integer into a
    ''' change notice for MWSTCollection, so bindings on the navigation property refresh.
    ''' </summary>
    Private Sub OnMedikamente_MWSTChanged()
        If __host IsNot Nothing Then __host.RaisePropertyChanged("MWSTCollection")
    End Sub

    ''' <summary>
    ''' Called only from the Medikamente_Numbers setter; it raises "Numbers" on the host when one is
    ''' set.
    ''' </summary>
    Private Sub OnMedikamente_NumbersChanged()
        If __host IsNot Nothing Then __host.RaisePropertyChanged("Numbers")
    End Sub

#End Region

#Region " IEntityImplementation "

    ''' <summary>
    ''' Hands the stored host back to the framework; it returns Nothing before Initialize has run.
    ''' </summary>
    Private ReadOnly Property Host As IEntityImplementationHost Implements IEntityImplementation.Host
        Get
            Return __host
        End Get
    End Property

    ''' <summary>
    ''' Until this runs, changes reach only Entity Framework's tracking. Calling it again replaces
    ''' the host, and later notices go only to the new one.
    ''' </summary>
    Private Sub Initialize(host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
        __host = host
    End Sub

    ''' <summary>
    ''' Each scalar setter that stores a value calls ReportPropertyChanged, which reaches this
    ''' override, so this one place forwards every property name to the host. For example, setting
    ''' Bezeichnung raises PropertyChanged("Bezeichnung") on the entity and then
    ''' host.RaisePropertyChanged("Bezeichnung").
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(propertyName As String)
        ' The base call comes first, so the entity's own PropertyChanged subscribers see the
        ' change before the host does.
        MyBase.OnPropertyChanged(propertyName)
        If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
    End Sub

#End Region

#End Region

End Class
End Namespace
