' Defines the server-side ReOffKopf entity object, and it connects two layers. It derives from the
' Entity Framework EntityObject, so the object context can track its scalar columns and
' relationships. It also implements the LightSwitch IImplementation interface, so the LightSwitch
' entity wrapper can read and write the same data. Scalar properties keep their values in private
' fields and report each write to the context, while navigation properties hold nothing themselves
' and go through the RelationshipManager by relationship and role name. Once Initialize has
' supplied a host, every change is also forwarded to it, including the navigation name tied to
' each foreign-key integer; before that, only the Entity Framework notifications fire.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Security.Server
Imports Microsoft.LightSwitch.Server.Internal
Imports System.Collections.Generic
Imports LightSwitchApplication

Namespace ApplicationData.Implementation

    ''' <summary>
    ''' Serializable and DataContract let the entity travel through binary and data-contract
    ''' serialization. IsReference True makes the data-contract serializer keep object identity, so
    ''' an entity reached twice in a graph, such as through a related entity that points back, is
    ''' written once and then referenced instead of looping. EdmEntityType binds this class to the
    ''' ReOffKopf type in the LightSwitchApplication model namespace, and the context uses that name
    ''' to materialize rows into it. DebuggerNonUserCode makes the debugger step over the class.
    ''' </summary>
    <Global.System.Serializable()>
    <Global.System.Data.Objects.DataClasses.EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="ReOffKopf")>
    <Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Class ReOffKopf
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation

#Region "Generated Code"

        ''' <summary>
        ''' Backing fields for the scalar columns, each written only through its property setter so
        ''' the change is reported around the write. Nullable(Of T) fields pair with columns marked
        ''' IsNullable True, and plain value types with columns that must hold a value.
        ''' </summary>
        Private _Id As Integer
        Private _RowVersion As Byte()
        Private _RG_ID As Global.System.Nullable(Of Integer)
        Private _RechOff As Integer
        Private _Rechnung_An As Integer
        Private _Behandlung_von As Global.System.DateTime
        Private _Behandlung_bis As Global.System.DateTime
        Private _Rechnung_abgeschlossen As Global.System.Nullable(Of Boolean)
        Private _Vers_Nummer As String
        Private _Unfalldatum As Global.System.Nullable(Of Global.System.DateTime)
        Private _Tp_Wert As Global.System.Nullable(Of Decimal)
        Private _Anzahlung As Global.System.Nullable(Of Decimal)
        Private _Typ As String
        ''' <summary>
        ''' Foreign-key numbers for Patient, ModusTarif, MWST, Garant, Zahlungskonditionen and
        ''' Numbers. Only the Garant and Numbers keys are nullable; the other four are plain
        ''' Integers and hold 0 on a fresh entity even when no related entity exists.
        ''' </summary>
        Private _ReOffKopf_Patient As Integer
        Private _ReOffKopf_ModusTarif As Integer
        Private _ReOffKopf_MWST As Integer
        Private _ReOffKopf_Garant As Global.System.Nullable(Of Integer)
        Private _ReOffKopf_Zahlungskonditionen As Integer
        Private _ReOffKopf_Numbers As Global.System.Nullable(Of Integer)
        ''' <summary>
        ''' Assigned only in Initialize, and Nothing for an entity made with New or CreateReOffKopf
        ''' that has not yet been handed to LightSwitch, which is why every use below checks it
        ''' first.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

        ''' <summary>
        ''' The parameterless constructor lets the Entity Framework materialize rows and lets the
        ''' serializers rebuild the object; all fields start at their type defaults, so Id is 0 and
        ''' every nullable field is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Fills exactly the members whose attributes say IsNullable False: the key, RowVersion,
        ''' the non-nullable scalars and the four non-nullable foreign keys. RG_ID,
        ''' Rechnung_abgeschlossen, Vers_Nummer, Unfalldatum, Tp_Wert, Anzahlung, Typ,
        ''' ReOffKopf_Garant and ReOffKopf_Numbers stay Nothing. Values go through the setters, so
        ''' each one reports a change, but the entity has no host yet, so nothing reaches
        ''' LightSwitch.
        ''' </summary>
        Public Shared Function CreateReOffKopf(ByVal id As Integer, ByVal rowVersion As Byte(), ByVal rechOff As Integer, ByVal rechnung_An As Integer, ByVal behandlung_von As Global.System.DateTime, ByVal behandlung_bis As Global.System.DateTime, ByVal reOffKopf_Patient As Integer, ByVal reOffKopf_ModusTarif As Integer, ByVal reOffKopf_MWST As Integer, ByVal reOffKopf_Zahlungskonditionen As Integer) As ReOffKopf
            Dim entity As ReOffKopf = New ReOffKopf()
            ' For example, CreateReOffKopf(0, ...) raises no notification for Id, because the
            ' field already holds 0 and the Id setter skips equal values.
            entity.Id = id
            entity.RowVersion = rowVersion
            entity.RechOff = rechOff
            entity.Rechnung_An = rechnung_An
            entity.Behandlung_von = behandlung_von
            entity.Behandlung_bis = behandlung_bis
            entity.ReOffKopf_Patient = reOffKopf_Patient
            entity.ReOffKopf_ModusTarif = reOffKopf_ModusTarif
            entity.ReOffKopf_MWST = reOffKopf_MWST
            entity.ReOffKopf_Zahlungskonditionen = reOffKopf_Zahlungskonditionen
            Return entity
        End Function

        ''' <summary>
        ''' EntityKeyProperty True makes Id the key the object context uses to identify this row.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id() As Integer
            Get
                Return _Id
            End Get
            Set(ByVal value As Integer)
                ' Only the key setter compares before writing, so assigning 5 over 5 raises
                ' nothing. Every other scalar setter reports a change on each assignment, even of
                ' an equal value.
                If Not (_Id = value) Then
                    ' ReportPropertyChanging and ReportPropertyChanged bracket the write so the
                    ' change tracker can record it. The Changed call also reaches
                    ' OnPropertyChanged at the end of this class, which forwards the name to the
                    ' host.
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RowVersion() As Byte()
            Get
                ' Goes through the Entity Framework helper StructuralObject.GetValidValue for
                ' byte-array properties instead of returning the field directly; the value can be
                ' Nothing on an entity built with New before RowVersion is set.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(ByVal value As Byte())
                ' Arrays are not compared, so any assignment, including the same array, reports a
                ' change.
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property

        ''' <summary>
        ''' Nullable scalars like this one accept Nothing, which the context stores as a database
        ''' null.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RG_ID() As Global.System.Nullable(Of Integer)
            Get
                Return _RG_ID
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                ReportPropertyChanging("RG_ID")
                _RG_ID = value
                ReportPropertyChanged("RG_ID")
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property RechOff() As Integer
            Get
                Return _RechOff
            End Get
            Set(ByVal value As Integer)
                ' Writes with no range check, so any Integer, including 0 or a negative number, is
                ' stored and reported.
                ReportPropertyChanging("RechOff")
                _RechOff = value
                ReportPropertyChanged("RechOff")
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Rechnung_An() As Integer
            Get
                Return _Rechnung_An
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("Rechnung_An")
                _Rechnung_An = value
                ReportPropertyChanged("Rechnung_An")
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Behandlung_von() As Global.System.DateTime
            Get
                ' Not nullable, so a fresh entity holds DateTime.MinValue here until a date is
                ' assigned.
                Return _Behandlung_von
            End Get
            Set(ByVal value As Global.System.DateTime)
                ' The setter stores the date on its own and does not compare it with
                ' Behandlung_bis.
                ReportPropertyChanging("Behandlung_von")
                _Behandlung_von = value
                ReportPropertyChanged("Behandlung_von")
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Behandlung_bis() As Global.System.DateTime
            Get
                Return _Behandlung_bis
            End Get
            Set(ByVal value As Global.System.DateTime)
                ReportPropertyChanging("Behandlung_bis")
                _Behandlung_bis = value
                ReportPropertyChanged("Behandlung_bis")
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Rechnung_abgeschlossen() As Global.System.Nullable(Of Boolean)
            Get
                ' Three states, True, False and Nothing. In Visual Basic, If
                ' Rechnung_abgeschlossen Then treats Nothing like False, so code that must tell
                ' Nothing apart should test HasValue.
                Return _Rechnung_abgeschlossen
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                ReportPropertyChanging("Rechnung_abgeschlossen")
                _Rechnung_abgeschlossen = value
                ReportPropertyChanged("Rechnung_abgeschlossen")
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Vers_Nummer() As String
            Get
                Return _Vers_Nummer
            End Get
            Set(ByVal value As String)
                ' Nothing is accepted here, and no length or format check takes place in this
                ' class.
                ReportPropertyChanging("Vers_Nummer")
                _Vers_Nummer = value
                ReportPropertyChanged("Vers_Nummer")
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Unfalldatum() As Global.System.Nullable(Of Global.System.DateTime)
            Get
                Return _Unfalldatum
            End Get
            Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
                ReportPropertyChanging("Unfalldatum")
                _Unfalldatum = value
                ReportPropertyChanged("Unfalldatum")
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Tp_Wert() As Global.System.Nullable(Of Decimal)
            Get
                Return _Tp_Wert
            End Get
            Set(ByVal value As Global.System.Nullable(Of Decimal))
                ' Decimal values are stored exactly as given, with no rounding or sign check in
                ' the setter.
                ReportPropertyChanging("Tp_Wert")
                _Tp_Wert = value
                ReportPropertyChanged("Tp_Wert")
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Anzahlung() As Global.System.Nullable(Of Decimal)
            Get
                Return _Anzahlung
            End Get
            Set(ByVal value As Global.System.Nullable(Of Decimal))
                ReportPropertyChanging("Anzahlung")
                _Anzahlung = value
                ReportPropertyChanged("Anzahlung")
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Typ() As String
            Get
                Return _Typ
            End Get
            Set(ByVal value As String)
                ' Like Vers_Nummer, a nullable string stored as given.
                ReportPropertyChanging("Typ")
                _Typ = value
                ReportPropertyChanged("Typ")
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffKopf_Patient() As Integer
            Get
                Return _ReOffKopf_Patient
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ReOffKopf_Patient")
                _ReOffKopf_Patient = value
                ReportPropertyChanged("ReOffKopf_Patient")
                ' After the normal notifications, this also raises Patient on the host, so
                ' anything bound to the Patient navigation refreshes when only the key number
                ' changes. The host first hears ReOffKopf_Patient through OnPropertyChanged, then
                ' Patient.
                OnReOffKopf_PatientChanged()
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffKopf_ModusTarif() As Integer
            Get
                Return _ReOffKopf_ModusTarif
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ReOffKopf_ModusTarif")
                _ReOffKopf_ModusTarif = value
                ReportPropertyChanged("ReOffKopf_ModusTarif")
                ' Same pairing for the tariff relation: the host hears ReOffKopf_ModusTarif, then
                ' ModusTarif.
                OnReOffKopf_ModusTarifChanged()
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffKopf_MWST() As Integer
            Get
                Return _ReOffKopf_MWST
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ReOffKopf_MWST")
                _ReOffKopf_MWST = value
                ReportPropertyChanged("ReOffKopf_MWST")
                ' Pairs ReOffKopf_MWST with the MWST navigation name on the host.
                OnReOffKopf_MWSTChanged()
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property ReOffKopf_Garant() As Global.System.Nullable(Of Integer)
            Get
                Return _ReOffKopf_Garant
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                ReportPropertyChanging("ReOffKopf_Garant")
                _ReOffKopf_Garant = value
                ReportPropertyChanged("ReOffKopf_Garant")
                ' The key is nullable, so assigning Nothing still raises Garant on the host and
                ' bindings see the relation cleared.
                OnReOffKopf_GarantChanged()
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property ReOffKopf_Zahlungskonditionen() As Integer
            Get
                Return _ReOffKopf_Zahlungskonditionen
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ReOffKopf_Zahlungskonditionen")
                _ReOffKopf_Zahlungskonditionen = value
                ReportPropertyChanged("ReOffKopf_Zahlungskonditionen")
                ' Pairs ReOffKopf_Zahlungskonditionen with the Zahlungskonditionen navigation
                ' name.
                OnReOffKopf_ZahlungskonditionenChanged()
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffKopf_Numbers() As Global.System.Nullable(Of Integer)
            Get
                Return _ReOffKopf_Numbers
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                ReportPropertyChanging("ReOffKopf_Numbers")
                _ReOffKopf_Numbers = value
                ReportPropertyChanged("ReOffKopf_Numbers")
                ' Nullable like the Garant key; raises Numbers on the host for any assignment,
                ' including Nothing.
                OnReOffKopf_NumbersChanged()
            End Set
        End Property

        ''' <summary>
        ''' EdmRelationshipNavigationProperty ties this property to the ReOffKopf_Patient
        ''' relationship with target role Patient. XmlIgnore and SoapIgnore keep the related entity
        ''' out of XML and SOAP output, while DataMember keeps it in data-contract serialization,
        ''' where IsReference on the class prevents endless cycles.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnore()>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Xml.Serialization.SoapIgnore()>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_Patient", "Patient")>
        Public Property Patient() As Patient
            Get
                ' There is no backing field: the related entity lives in the RelationshipManager,
                ' found by the fully qualified relationship name and target role. These strings
                ' must match the attribute above, and the compiler cannot check them. Value is
                ' Nothing when no Patient is loaded or attached, even if ReOffKopf_Patient holds a
                ' number.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Patient)("LightSwitchApplication.ReOffKopf_Patient", "Patient").Value
            End Get
            Set(ByVal value As Patient)
                ' Assigning Value lets the Entity Framework fix up both sides of the relationship;
                ' assigning Nothing removes the link.
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Patient)("LightSwitchApplication.ReOffKopf_Patient", "Patient").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference itself, which callers need for IsLoaded or Load; Browsable
        ''' False hides it from property grids and designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property PatientReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Patient)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Patient)("LightSwitchApplication.ReOffKopf_Patient", "Patient")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of Patient))
                ' A Nothing value is ignored, so this setter cannot detach the reference. A
                ' non-null one is joined to this entity through InitializeRelatedReference, which
                ' is how a deserialized reference object gets attached.
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Patient)("LightSwitchApplication.ReOffKopf_Patient", "Patient", value)
            End Set
        End Property

        <Global.System.Xml.Serialization.SoapIgnore()>
        <Global.System.Xml.Serialization.XmlIgnore()>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_ModusTarif", "ModusTarif")>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ModusTarif() As ModusTarif
            Get
                ' Same lookup pattern, with relationship ReOffKopf_ModusTarif and role ModusTarif.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusTarif)("LightSwitchApplication.ReOffKopf_ModusTarif", "ModusTarif").Value
            End Get
            Set(ByVal value As ModusTarif)
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusTarif)("LightSwitchApplication.ReOffKopf_ModusTarif", "ModusTarif").Value = value
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.ComponentModel.Browsable(False)>
        Public Property ModusTarifReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ModusTarif)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusTarif)("LightSwitchApplication.ReOffKopf_ModusTarif", "ModusTarif")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of ModusTarif))
                ' As with PatientReference, only a non-null reference is taken.
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ModusTarif)("LightSwitchApplication.ReOffKopf_ModusTarif", "ModusTarif", value)
            End Set
        End Property

        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_MWST", "MWST")>
        <Global.System.Xml.Serialization.SoapIgnore()>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Xml.Serialization.XmlIgnore()>
        Public Property MWST() As MWST
            Get
                ' Reads the MWST end of the ReOffKopf_MWST relationship; Nothing if it is not
                ' loaded.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.ReOffKopf_MWST", "MWST").Value
            End Get
            Set(ByVal value As MWST)
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.ReOffKopf_MWST", "MWST").Value = value
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.ComponentModel.Browsable(False)>
        Public Property MWSTReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of MWST)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.ReOffKopf_MWST", "MWST")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of MWST))
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.ReOffKopf_MWST", "MWST", value)
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnore()>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_Garant", "Garant")>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Xml.Serialization.SoapIgnore()>
        Public Property Garant() As Garant
            Get
                ' Because ReOffKopf_Garant is nullable, Nothing here can be a normal, saved state
                ' and not only a sign that the related entity was never loaded.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Garant)("LightSwitchApplication.ReOffKopf_Garant", "Garant").Value
            End Get
            Set(ByVal value As Garant)
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Garant)("LightSwitchApplication.ReOffKopf_Garant", "Garant").Value = value
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.ComponentModel.Browsable(False)>
        Public Property GarantReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Garant)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Garant)("LightSwitchApplication.ReOffKopf_Garant", "Garant")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of Garant))
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Garant)("LightSwitchApplication.ReOffKopf_Garant", "Garant", value)
            End Set
        End Property

        <Global.System.Xml.Serialization.XmlIgnore()>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_Zahlungskonditionen", "Zahlungskonditionen")>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Xml.Serialization.SoapIgnore()>
        Public Property Zahlungskonditionen() As Zahlungskonditionen
            Get
                ' Relationship ReOffKopf_Zahlungskonditionen, role Zahlungskonditionen; the key is
                ' not nullable, but Value is still Nothing until the related entity is loaded or
                ' attached.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Zahlungskonditionen)("LightSwitchApplication.ReOffKopf_Zahlungskonditionen", "Zahlungskonditionen").Value
            End Get
            Set(ByVal value As Zahlungskonditionen)
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Zahlungskonditionen)("LightSwitchApplication.ReOffKopf_Zahlungskonditionen", "Zahlungskonditionen").Value = value
            End Set
        End Property

        <Global.System.ComponentModel.Browsable(False)>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ZahlungskonditionenReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Zahlungskonditionen)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Zahlungskonditionen)("LightSwitchApplication.ReOffKopf_Zahlungskonditionen", "Zahlungskonditionen")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of Zahlungskonditionen))
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Zahlungskonditionen)("LightSwitchApplication.ReOffKopf_Zahlungskonditionen", "Zahlungskonditionen", value)
            End Set
        End Property

        ''' <summary>
        ''' The many side of a relationship named from the ReOffPos end. The target role string here
        ''' is ReOffPos, not ReOffKopf, and the same strings must appear in both calls below.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffPos_ReOffKopf", "ReOffPos")>
        <Global.System.Xml.Serialization.SoapIgnore()>
        <Global.System.Xml.Serialization.XmlIgnore()>
        Public Property ReOffPosCollection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffPos)
            Get
                ' GetRelatedCollection returns the collection the RelationshipManager tracks, so
                ' adding or removing items is recorded as relationship changes. The collection is
                ' empty until its items are loaded or attached.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_ReOffKopf", "ReOffPos")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffPos))
                ' Only a non-null collection is accepted, through InitializeRelatedCollection;
                ' assigning Nothing neither clears nor replaces the collection.
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_ReOffKopf", "ReOffPos", value)
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffKopf_Numbers", "Numbers")>
        <Global.System.Xml.Serialization.SoapIgnore()>
        <Global.System.Xml.Serialization.XmlIgnore()>
        Public Property Numbers() As Numbers
            Get
                ' Optional relation, since ReOffKopf_Numbers is nullable; Value is Nothing both
                ' when unset and when not loaded.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.ReOffKopf_Numbers", "Numbers").Value
            End Get
            Set(ByVal value As Numbers)
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.ReOffKopf_Numbers", "Numbers").Value = value
            End Set
        End Property

        <Global.System.Runtime.Serialization.DataMemberAttribute()>
        <Global.System.ComponentModel.Browsable(False)>
        Public Property NumbersReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Numbers)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.ReOffKopf_Numbers", "Numbers")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of Numbers))
                ' Ignores Nothing, the same as the other reference setters.
                If value IsNot Nothing Then DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Numbers)("LightSwitchApplication.ReOffKopf_Numbers", "Numbers", value)
            End Set
        End Property

        ''' <summary>
        ''' Explicit, private members for the LightSwitch details interface. Each scalar member
        ''' relays to the public property, so writes from LightSwitch get the same change reporting
        ''' as direct writes; for example, the Id equality guard still applies.
        ''' </summary>
        Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As Integer)
                Id = value
            End Set
        End Property

        ''' <summary>
        ''' RowVersion passes through in both directions, so the getter still uses GetValidValue.
        ''' </summary>
        Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As Byte())
                RowVersion = value
            End Set
        End Property

        Private Property IImplementation_RG_ID() As Global.System.Nullable(Of Integer) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.RG_ID
            Get
                Return RG_ID
            End Get
            Set(ByVal value As Global.System.Nullable(Of Integer))
                RG_ID = value
            End Set
        End Property

        Private Property IImplementation_RechOff() As Integer Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.RechOff
            Get
                Return RechOff
            End Get
            Set(ByVal value As Integer)
                RechOff = value
            End Set
        End Property

        Private Property IImplementation_Rechnung_An() As Integer Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Rechnung_An
            Get
                Return Rechnung_An
            End Get
            Set(ByVal value As Integer)
                Rechnung_An = value
            End Set
        End Property

        Private Property IImplementation_Behandlung_von() As Global.System.DateTime Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Behandlung_von
            Get
                Return Behandlung_von
            End Get
            Set(ByVal value As Global.System.DateTime)
                Behandlung_von = value
            End Set
        End Property

        Private Property IImplementation_Behandlung_bis() As Global.System.DateTime Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Behandlung_bis
            Get
                Return Behandlung_bis
            End Get
            Set(ByVal value As Global.System.DateTime)
                Behandlung_bis = value
            End Set
        End Property

        Private Property IImplementation_Rechnung_abgeschlossen() As Global.System.Nullable(Of Boolean) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Rechnung_abgeschlossen
            Get
                Return Rechnung_abgeschlossen
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                Rechnung_abgeschlossen = value
            End Set
        End Property

        Private Property IImplementation_Vers_Nummer() As String Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Vers_Nummer
            Get
                Return Vers_Nummer
            End Get
            Set(ByVal value As String)
                Vers_Nummer = value
            End Set
        End Property

        Private Property IImplementation_Unfalldatum() As Global.System.Nullable(Of Global.System.DateTime) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Unfalldatum
            Get
                Return Unfalldatum
            End Get
            Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
                Unfalldatum = value
            End Set
        End Property

        Private Property IImplementation_Tp_Wert() As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Tp_Wert
            Get
                Return Tp_Wert
            End Get
            Set(ByVal value As Global.System.Nullable(Of Decimal))
                Tp_Wert = value
            End Set
        End Property

        Private Property IImplementation_Anzahlung() As Global.System.Nullable(Of Decimal) Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Anzahlung
            Get
                Return Anzahlung
            End Get
            Set(ByVal value As Global.System.Nullable(Of Decimal))
                Anzahlung = value
            End Set
        End Property

        Private Property IImplementation_Typ() As String Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Typ
            Get
                Return Typ
            End Get
            Set(ByVal value As String)
                Typ = value
            End Set
        End Property

        ''' <summary>
        ''' The interface types navigation members as IEntityImplementation. The getter returns the
        ''' related entity upcast, and the setter downcasts it with DirectCast, which throws
        ''' InvalidCastException for an implementation of another entity type; Nothing passes
        ''' through and clears the relation.
        ''' </summary>
        Private Property IImplementation_Patient() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Patient
            Get
                Return Me.Patient
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Patient = DirectCast(value, Patient)
                ' Raises Patient on the host right after the assignment, so the host sees the
                ' change on this path too.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("Patient")
            End Set
        End Property

        Private Property IImplementation_ModusTarif() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.ModusTarif
            Get
                Return Me.ModusTarif
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.ModusTarif = DirectCast(value, ModusTarif)
                ' Same downcast and notification, for ModusTarif.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("ModusTarif")
            End Set
        End Property

        Private Property IImplementation_MWST() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.MWST = DirectCast(value, MWST)
                ' Same downcast and notification, for MWST.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("MWST")
            End Set
        End Property

        Private Property IImplementation_Garant() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Garant
            Get
                Return Me.Garant
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Garant = DirectCast(value, Garant)
                ' Garant may be set to Nothing here, matching its nullable key.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("Garant")
            End Set
        End Property

        Private Property IImplementation_Zahlungskonditionen() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Zahlungskonditionen
            Get
                Return Me.Zahlungskonditionen
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Zahlungskonditionen = DirectCast(value, Zahlungskonditionen)
                ' Same downcast and notification, for Zahlungskonditionen.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("Zahlungskonditionen")
            End Set
        End Property

        ''' <summary>
        ''' Read-only and typed as a plain IEnumerable, so LightSwitch can read the items through
        ''' this member but cannot replace the collection.
        ''' </summary>
        Private ReadOnly Property IImplementation_ReOffPosCollection() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.ReOffPosCollection
            Get
                Return ReOffPosCollection
            End Get
        End Property

        Private Property IImplementation_Numbers() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffKopf.DetailsClass.IImplementation.Numbers
            Get
                Return Me.Numbers
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Numbers = DirectCast(value, Numbers)
                ' Numbers may be set to Nothing here, matching its nullable key.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("Numbers")
            End Set
        End Property

        ''' <summary>
        ''' Called from the foreign-key setters, each maps a key property to the navigation name
        ''' LightSwitch binds to. These helpers do nothing until a host exists.
        ''' </summary>
        Private Sub OnReOffKopf_PatientChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("Patient")
        End Sub

        Private Sub OnReOffKopf_ModusTarifChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("ModusTarif")
        End Sub

        Private Sub OnReOffKopf_MWSTChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("MWST")
        End Sub

        Private Sub OnReOffKopf_GarantChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("Garant")
        End Sub

        Private Sub OnReOffKopf_ZahlungskonditionenChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("Zahlungskonditionen")
        End Sub

        Private Sub OnReOffKopf_NumbersChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("Numbers")
        End Sub

        ''' <summary>
        ''' Returns Nothing until Initialize has run.
        ''' </summary>
        ReadOnly Property Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' LightSwitch calls this to attach its host, and from then on every notification in this
        ''' class reaches it. A second call replaces the host, and passing Nothing stops the
        ''' forwarding.
        ''' </summary>
        Sub Initialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' Every ReportPropertyChanged in this class ends up here. The base call runs first and
        ''' raises the normal PropertyChanged event, then the host gets the same name, such as
        ''' RechOff, so scalar columns need no helper of their own.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            ' Not guarded by value: a setter that reports an unchanged value still notifies the
            ' host.
            If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
        End Sub

#End Region

    End Class

End Namespace
