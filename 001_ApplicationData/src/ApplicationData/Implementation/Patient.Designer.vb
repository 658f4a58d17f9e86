Option Strict On
Option Explicit On


Namespace ApplicationData.Implementation
<Global.System.SerializableAttribute(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Patient"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Public Class Patient
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Create a new Patient object.
    ''' </summary>
    ''' <param name="id">Initial value of Id.</param>
    ''' <param name="rowVersion">Initial value of RowVersion.</param>
    ''' <param name="pat_id">Initial value of Pat_id.</param>
    ''' <param name="nachname">Initial value of Nachname.</param>
    Public Shared Function CreatePatient(ByVal id As Integer, ByVal rowVersion() As Byte, ByVal pat_id As Integer, ByVal nachname As String) As Patient
        Dim newPatient As Patient = New Patient()
        newPatient.Id = id
        newPatient.RowVersion = rowVersion
        newPatient.Pat_id = pat_id
        newPatient.Nachname = nachname
        Return newPatient
    End Function
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            If (Me._Id <> value) Then
                Me.ReportPropertyChanging("Id")
                Me._Id = value
                Me.ReportPropertyChanged("Id")
            End If
        End Set
    End Property
    Private _Id As Integer
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RowVersion() As Byte()
        Get
            Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
        End Get
        Set
            Me.ReportPropertyChanging("RowVersion")
            Me._RowVersion = value
            Me.ReportPropertyChanged("RowVersion")
        End Set
    End Property
    Private _RowVersion As Byte()
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Pat_id() As Integer
        Get
            Return Me._Pat_id
        End Get
        Set
            Me.ReportPropertyChanging("Pat_id")
            Me._Pat_id = value
            Me.ReportPropertyChanged("Pat_id")
        End Set
    End Property
    Private _Pat_id As Integer
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Anrede() As String
        Get
            Return Me._Anrede
        End Get
        Set
            Me.ReportPropertyChanging("Anrede")
            Me._Anrede = value
            Me.ReportPropertyChanged("Anrede")
        End Set
    End Property
    Private _Anrede As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Titel() As String
        Get
            Return Me._Titel
        End Get
        Set
            Me.ReportPropertyChanging("Titel")
            Me._Titel = value
            Me.ReportPropertyChanged("Titel")
        End Set
    End Property
    Private _Titel As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Briefanrede() As String
        Get
            Return Me._Briefanrede
        End Get
        Set
            Me.ReportPropertyChanging("Briefanrede")
            Me._Briefanrede = value
            Me.ReportPropertyChanged("Briefanrede")
        End Set
    End Property
    Private _Briefanrede As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Tel_Geschäft() As String
        Get
            Return Me._Tel_Geschäft
        End Get
        Set
            Me.ReportPropertyChanging("Tel_Geschäft")
            Me._Tel_Geschäft = value
            Me.ReportPropertyChanged("Tel_Geschäft")
        End Set
    End Property
    Private _Tel_Geschäft As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Fax() As String
        Get
            Return Me._Fax
        End Get
        Set
            Me.ReportPropertyChanging("Fax")
            Me._Fax = value
            Me.ReportPropertyChanged("Fax")
        End Set
    End Property
    Private _Fax As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            Me._Email = value
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Beruf() As String
        Get
            Return Me._Beruf
        End Get
        Set
            Me.ReportPropertyChanging("Beruf")
            Me._Beruf = value
            Me.ReportPropertyChanged("Beruf")
        End Set
    End Property
    Private _Beruf As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Soz_Vers_Nr() As String
        Get
            Return Me._Soz_Vers_Nr
        End Get
        Set
            Me.ReportPropertyChanging("Soz_Vers_Nr")
            Me._Soz_Vers_Nr = value
            Me.ReportPropertyChanged("Soz_Vers_Nr")
        End Set
    End Property
    Private _Soz_Vers_Nr As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Diangnose1() As String
        Get
            Return Me._Diangnose1
        End Get
        Set
            Me.ReportPropertyChanging("Diangnose1")
            Me._Diangnose1 = value
            Me.ReportPropertyChanged("Diangnose1")
        End Set
    End Property
    Private _Diangnose1 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Diagnose2() As String
        Get
            Return Me._Diagnose2
        End Get
        Set
            Me.ReportPropertyChanging("Diagnose2")
            Me._Diagnose2 = value
            Me.ReportPropertyChanged("Diagnose2")
        End Set
    End Property
    Private _Diagnose2 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Diagnose3() As String
        Get
            Return Me._Diagnose3
        End Get
        Set
            Me.ReportPropertyChanging("Diagnose3")
            Me._Diagnose3 = value
            Me.ReportPropertyChanged("Diagnose3")
        End Set
    End Property
    Private _Diagnose3 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Diagnose4() As String
        Get
            Return Me._Diagnose4
        End Get
        Set
            Me.ReportPropertyChanging("Diagnose4")
            Me._Diagnose4 = value
            Me.ReportPropertyChanged("Diagnose4")
        End Set
    End Property
    Private _Diagnose4 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Exitus() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Exitus
        End Get
        Set
            Me.ReportPropertyChanging("Exitus")
            Me._Exitus = value
            Me.ReportPropertyChanged("Exitus")
        End Set
    End Property
    Private _Exitus As Global.System.Nullable(Of Boolean)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Eltern_Adresse_Verwenden() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._Eltern_Adresse_Verwenden
        End Get
        Set
            Me.ReportPropertyChanging("Eltern_Adresse_Verwenden")
            Me._Eltern_Adresse_Verwenden = value
            Me.ReportPropertyChanged("Eltern_Adresse_Verwenden")
        End Set
    End Property
    Private _Eltern_Adresse_Verwenden As Global.System.Nullable(Of Boolean)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Anrede() As String
        Get
            Return Me._e_Anrede
        End Get
        Set
            Me.ReportPropertyChanging("e_Anrede")
            Me._e_Anrede = value
            Me.ReportPropertyChanged("e_Anrede")
        End Set
    End Property
    Private _e_Anrede As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Titel() As String
        Get
            Return Me._e_Titel
        End Get
        Set
            Me.ReportPropertyChanging("e_Titel")
            Me._e_Titel = value
            Me.ReportPropertyChanged("e_Titel")
        End Set
    End Property
    Private _e_Titel As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Briefanrede() As String
        Get
            Return Me._e_Briefanrede
        End Get
        Set
            Me.ReportPropertyChanging("e_Briefanrede")
            Me._e_Briefanrede = value
            Me.ReportPropertyChanged("e_Briefanrede")
        End Set
    End Property
    Private _e_Briefanrede As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Vorname() As String
        Get
            Return Me._e_Vorname
        End Get
        Set
            Me.ReportPropertyChanging("e_Vorname")
            Me._e_Vorname = value
            Me.ReportPropertyChanged("e_Vorname")
        End Set
    End Property
    Private _e_Vorname As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Name() As String
        Get
            Return Me._e_Name
        End Get
        Set
            Me.ReportPropertyChanging("e_Name")
            Me._e_Name = value
            Me.ReportPropertyChanged("e_Name")
        End Set
    End Property
    Private _e_Name As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Adresse() As String
        Get
            Return Me._e_Adresse
        End Get
        Set
            Me.ReportPropertyChanging("e_Adresse")
            Me._e_Adresse = value
            Me.ReportPropertyChanged("e_Adresse")
        End Set
    End Property
    Private _e_Adresse As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Adresse1() As String
        Get
            Return Me._e_Adresse1
        End Get
        Set
            Me.ReportPropertyChanging("e_Adresse1")
            Me._e_Adresse1 = value
            Me.ReportPropertyChanged("e_Adresse1")
        End Set
    End Property
    Private _e_Adresse1 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Tel_Privat() As String
        Get
            Return Me._e_Tel_Privat
        End Get
        Set
            Me.ReportPropertyChanging("e_Tel_Privat")
            Me._e_Tel_Privat = value
            Me.ReportPropertyChanged("e_Tel_Privat")
        End Set
    End Property
    Private _e_Tel_Privat As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Tel_Ges() As String
        Get
            Return Me._e_Tel_Ges
        End Get
        Set
            Me.ReportPropertyChanging("e_Tel_Ges")
            Me._e_Tel_Ges = value
            Me.ReportPropertyChanged("e_Tel_Ges")
        End Set
    End Property
    Private _e_Tel_Ges As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Fax() As String
        Get
            Return Me._e_Fax
        End Get
        Set
            Me.ReportPropertyChanging("e_Fax")
            Me._e_Fax = value
            Me.ReportPropertyChanged("e_Fax")
        End Set
    End Property
    Private _e_Fax As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Handy() As String
        Get
            Return Me._e_Handy
        End Get
        Set
            Me.ReportPropertyChanging("e_Handy")
            Me._e_Handy = value
            Me.ReportPropertyChanged("e_Handy")
        End Set
    End Property
    Private _e_Handy As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Email() As String
        Get
            Return Me._e_Email
        End Get
        Set
            Me.ReportPropertyChanging("e_Email")
            Me._e_Email = value
            Me.ReportPropertyChanged("e_Email")
        End Set
    End Property
    Private _e_Email As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_Datum() As Global.System.Nullable(Of Date)
        Get
            Return Me._Recall_Datum
        End Get
        Set
            Me.ReportPropertyChanging("Recall_Datum")
            Me._Recall_Datum = value
            Me.ReportPropertyChanged("Recall_Datum")
        End Set
    End Property
    Private _Recall_Datum As Global.System.Nullable(Of Date)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_Zeit() As String
        Get
            Return Me._Recall_Zeit
        End Get
        Set
            Me.ReportPropertyChanging("Recall_Zeit")
            Me._Recall_Zeit = value
            Me.ReportPropertyChanged("Recall_Zeit")
        End Set
    End Property
    Private _Recall_Zeit As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_Typ() As String
        Get
            Return Me._Recall_Typ
        End Get
        Set
            Me.ReportPropertyChanging("Recall_Typ")
            Me._Recall_Typ = value
            Me.ReportPropertyChanged("Recall_Typ")
        End Set
    End Property
    Private _Recall_Typ As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_Periode_in_Tagen() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Recall_Periode_in_Tagen
        End Get
        Set
            Me.ReportPropertyChanging("Recall_Periode_in_Tagen")
            Me._Recall_Periode_in_Tagen = value
            Me.ReportPropertyChanged("Recall_Periode_in_Tagen")
        End Set
    End Property
    Private _Recall_Periode_in_Tagen As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_wie_oft() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Recall_wie_oft
        End Get
        Set
            Me.ReportPropertyChanging("Recall_wie_oft")
            Me._Recall_wie_oft = value
            Me.ReportPropertyChanged("Recall_wie_oft")
        End Set
    End Property
    Private _Recall_wie_oft As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_letzter_Termin() As Global.System.Nullable(Of Date)
        Get
            Return Me._Recall_letzter_Termin
        End Get
        Set
            Me.ReportPropertyChanging("Recall_letzter_Termin")
            Me._Recall_letzter_Termin = value
            Me.ReportPropertyChanged("Recall_letzter_Termin")
        End Set
    End Property
    Private _Recall_letzter_Termin As Global.System.Nullable(Of Date)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recall_wie() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Recall_wie
        End Get
        Set
            Me.ReportPropertyChanging("Recall_wie")
            Me._Recall_wie = value
            Me.ReportPropertyChanged("Recall_wie")
        End Set
    End Property
    Private _Recall_wie As Global.System.Nullable(Of Integer)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Anrede() As String
        Get
            Return Me._ag_Anrede
        End Get
        Set
            Me.ReportPropertyChanging("ag_Anrede")
            Me._ag_Anrede = value
            Me.ReportPropertyChanged("ag_Anrede")
        End Set
    End Property
    Private _ag_Anrede As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Titel() As String
        Get
            Return Me._ag_Titel
        End Get
        Set
            Me.ReportPropertyChanging("ag_Titel")
            Me._ag_Titel = value
            Me.ReportPropertyChanged("ag_Titel")
        End Set
    End Property
    Private _ag_Titel As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Briefanrede() As String
        Get
            Return Me._ag_Briefanrede
        End Get
        Set
            Me.ReportPropertyChanging("ag_Briefanrede")
            Me._ag_Briefanrede = value
            Me.ReportPropertyChanged("ag_Briefanrede")
        End Set
    End Property
    Private _ag_Briefanrede As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Name() As String
        Get
            Return Me._ag_Name
        End Get
        Set
            Me.ReportPropertyChanging("ag_Name")
            Me._ag_Name = value
            Me.ReportPropertyChanged("ag_Name")
        End Set
    End Property
    Private _ag_Name As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_vorname() As String
        Get
            Return Me._ag_vorname
        End Get
        Set
            Me.ReportPropertyChanging("ag_vorname")
            Me._ag_vorname = value
            Me.ReportPropertyChanged("ag_vorname")
        End Set
    End Property
    Private _ag_vorname As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Adresse() As String
        Get
            Return Me._ag_Adresse
        End Get
        Set
            Me.ReportPropertyChanging("ag_Adresse")
            Me._ag_Adresse = value
            Me.ReportPropertyChanged("ag_Adresse")
        End Set
    End Property
    Private _ag_Adresse As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Adresse1() As String
        Get
            Return Me._ag_Adresse1
        End Get
        Set
            Me.ReportPropertyChanging("ag_Adresse1")
            Me._ag_Adresse1 = value
            Me.ReportPropertyChanged("ag_Adresse1")
        End Set
    End Property
    Private _ag_Adresse1 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Tel1() As String
        Get
            Return Me._ag_Tel1
        End Get
        Set
            Me.ReportPropertyChanging("ag_Tel1")
            Me._ag_Tel1 = value
            Me.ReportPropertyChanged("ag_Tel1")
        End Set
    End Property
    Private _ag_Tel1 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Tel2() As String
        Get
            Return Me._ag_Tel2
        End Get
        Set
            Me.ReportPropertyChanging("ag_Tel2")
            Me._ag_Tel2 = value
            Me.ReportPropertyChanged("ag_Tel2")
        End Set
    End Property
    Private _ag_Tel2 As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Fax() As String
        Get
            Return Me._ag_Fax
        End Get
        Set
            Me.ReportPropertyChanging("ag_Fax")
            Me._ag_Fax = value
            Me.ReportPropertyChanged("ag_Fax")
        End Set
    End Property
    Private _ag_Fax As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Handy() As String
        Get
            Return Me._ag_Handy
        End Get
        Set
            Me.ReportPropertyChanging("ag_Handy")
            Me._ag_Handy = value
            Me.ReportPropertyChanged("ag_Handy")
        End Set
    End Property
    Private _ag_Handy As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Email() As String
        Get
            Return Me._ag_Email
        End Get
        Set
            Me.ReportPropertyChanging("ag_Email")
            Me._ag_Email = value
            Me.ReportPropertyChanged("ag_Email")
        End Set
    End Property
    Private _ag_Email As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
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
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_ZipCode() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("Patient_ZipCode")
            Me._Patient_ZipCode = value
            Me.ReportPropertyChanged("Patient_ZipCode")
            Me.OnPatient_ZipCodeChanged
        End Set
    End Property
    Private _Patient_ZipCode As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_ZipCodeChanged()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("PlzOrt")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_ZipCode1() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_ZipCode1
        End Get
        Set
            Me.ReportPropertyChanging("Patient_ZipCode1")
            Me._Patient_ZipCode1 = value
            Me.ReportPropertyChanged("Patient_ZipCode1")
            Me.OnPatient_ZipCode1Changed
        End Set
    End Property
    Private _Patient_ZipCode1 As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_ZipCode1Changed()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("e_plzOrt")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_ZipCode2() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_ZipCode2
        End Get
        Set
            Me.ReportPropertyChanging("Patient_ZipCode2")
            Me._Patient_ZipCode2 = value
            Me.ReportPropertyChanged("Patient_ZipCode2")
            Me.OnPatient_ZipCode2Changed
        End Set
    End Property
    Private _Patient_ZipCode2 As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_ZipCode2Changed()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("Ag_PlzOrt")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_Country() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_Country
        End Get
        Set
            Me.ReportPropertyChanging("Patient_Country")
            Me._Patient_Country = value
            Me.ReportPropertyChanged("Patient_Country")
            Me.OnPatient_CountryChanged
        End Set
    End Property
    Private _Patient_Country As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_CountryChanged()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("Land")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_Country1() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_Country1
        End Get
        Set
            Me.ReportPropertyChanging("Patient_Country1")
            Me._Patient_Country1 = value
            Me.ReportPropertyChanged("Patient_Country1")
            Me.OnPatient_Country1Changed
        End Set
    End Property
    Private _Patient_Country1 As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_Country1Changed()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("e_Land")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_Country2() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_Country2
        End Get
        Set
            Me.ReportPropertyChanging("Patient_Country2")
            Me._Patient_Country2 = value
            Me.ReportPropertyChanged("Patient_Country2")
            Me.OnPatient_Country2Changed
        End Set
    End Property
    Private _Patient_Country2 As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_Country2Changed()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("ag_Land")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Patient_Numbers() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Patient_Numbers
        End Get
        Set
            Me.ReportPropertyChanging("Patient_Numbers")
            Me._Patient_Numbers = value
            Me.ReportPropertyChanged("Patient_Numbers")
            Me.OnPatient_NumbersChanged
        End Set
    End Property
    Private _Patient_Numbers As Global.System.Nullable(Of Integer)
    Private Sub OnPatient_NumbersChanged()
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged("Numbers")
        End If
    End Sub
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_ZipCode", "ZipCode"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PlzOrt() As ZipCode
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode", "ZipCode").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode", "ZipCode").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PlzOrtReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ZipCode)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode", "ZipCode")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode", "ZipCode", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_ZipCode1", "ZipCode"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_plzOrt() As ZipCode
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode1", "ZipCode").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode1", "ZipCode").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_plzOrtReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ZipCode)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode1", "ZipCode")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode1", "ZipCode", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_ZipCode2", "ZipCode"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ag_PlzOrt() As ZipCode
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode2", "ZipCode").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode2", "ZipCode").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ag_PlzOrtReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ZipCode)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode2", "ZipCode")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ZipCode)("LightSwitchApplication.Patient_ZipCode2", "ZipCode", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_Country", "Country"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Land() As Country
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country", "Country").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country", "Country").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LandReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Country)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country", "Country")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Country)("LightSwitchApplication.Patient_Country", "Country", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_Country1", "Country"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_Land() As Country
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country1", "Country").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country1", "Country").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property e_LandReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Country)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country1", "Country")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Country)("LightSwitchApplication.Patient_Country1", "Country", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_Country2", "Country"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_Land() As Country
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country2", "Country").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country2", "Country").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ag_LandReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Country)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Country)("LightSwitchApplication.Patient_Country2", "Country")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Country)("LightSwitchApplication.Patient_Country2", "Country", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_Numbers", "Numbers"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Numbers() As Numbers
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Patient_Numbers", "Numbers").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Patient_Numbers", "Numbers").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NumbersReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Numbers)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Numbers)("LightSwitchApplication.Patient_Numbers", "Numbers")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Numbers)("LightSwitchApplication.Patient_Numbers", "Numbers", value)
            End If
        End Set
    End Property
    
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffKopf_Patient", "ReOffKopf"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ReOffKopfCollection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffKopf)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_Patient", "ReOffKopf")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_Patient", "ReOffKopf", value)
            End If
        End Set
    End Property
    
    Private Property IImplementation_Id As Integer Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Id
        Get
            Return Me.Id
        End Get
        Set
            Me.Id = value
        End Set
    End Property
    
    Private Property IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set
            Me.RowVersion = value
        End Set
    End Property
    
    Private Property IImplementation_Pat_id As Integer Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Pat_id
        Get
            Return Me.Pat_id
        End Get
        Set
            Me.Pat_id = value
        End Set
    End Property
    
    Private Property IImplementation_Anrede As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Anrede
        Get
            Return Me.Anrede
        End Get
        Set
            Me.Anrede = value
        End Set
    End Property
    
    Private Property IImplementation_Titel As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Titel
        Get
            Return Me.Titel
        End Get
        Set
            Me.Titel = value
        End Set
    End Property
    
    Private Property IImplementation_Briefanrede As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Briefanrede
        Get
            Return Me.Briefanrede
        End Get
        Set
            Me.Briefanrede = value
        End Set
    End Property
    
    Private Property IImplementation_Nachname As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Nachname
        Get
            Return Me.Nachname
        End Get
        Set
            Me.Nachname = value
        End Set
    End Property
    
    Private Property IImplementation_Vorname As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Vorname
        Get
            Return Me.Vorname
        End Get
        Set
            Me.Vorname = value
        End Set
    End Property
    
    Private Property IImplementation_Adresse As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Adresse
        Get
            Return Me.Adresse
        End Get
        Set
            Me.Adresse = value
        End Set
    End Property
    
    Private Property IImplementation_Adresse1 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Adresse1
        Get
            Return Me.Adresse1
        End Get
        Set
            Me.Adresse1 = value
        End Set
    End Property
    
    Private Property IImplementation_Tel_Privat As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Tel_Privat
        Get
            Return Me.Tel_Privat
        End Get
        Set
            Me.Tel_Privat = value
        End Set
    End Property
    
    Private Property IImplementation_Tel_Geschäft As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Tel_Geschäft
        Get
            Return Me.Tel_Geschäft
        End Get
        Set
            Me.Tel_Geschäft = value
        End Set
    End Property
    
    Private Property IImplementation_Fax As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Fax
        Get
            Return Me.Fax
        End Get
        Set
            Me.Fax = value
        End Set
    End Property
    
    Private Property IImplementation_Handy As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Handy
        Get
            Return Me.Handy
        End Get
        Set
            Me.Handy = value
        End Set
    End Property
    
    Private Property IImplementation_Email As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Email
        Get
            Return Me.Email
        End Get
        Set
            Me.Email = value
        End Set
    End Property
    
    Private Property IImplementation_Geb_Datum As Global.System.Nullable(Of Date) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Geb_Datum
        Get
            Return Me.Geb_Datum
        End Get
        Set
            Me.Geb_Datum = value
        End Set
    End Property
    
    Private Property IImplementation_Beruf As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Beruf
        Get
            Return Me.Beruf
        End Get
        Set
            Me.Beruf = value
        End Set
    End Property
    
    Private Property IImplementation_Soz_Vers_Nr As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Soz_Vers_Nr
        Get
            Return Me.Soz_Vers_Nr
        End Get
        Set
            Me.Soz_Vers_Nr = value
        End Set
    End Property
    
    Private Property IImplementation_Diangnose1 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Diangnose1
        Get
            Return Me.Diangnose1
        End Get
        Set
            Me.Diangnose1 = value
        End Set
    End Property
    
    Private Property IImplementation_Diagnose2 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Diagnose2
        Get
            Return Me.Diagnose2
        End Get
        Set
            Me.Diagnose2 = value
        End Set
    End Property
    
    Private Property IImplementation_Diagnose3 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Diagnose3
        Get
            Return Me.Diagnose3
        End Get
        Set
            Me.Diagnose3 = value
        End Set
    End Property
    
    Private Property IImplementation_Diagnose4 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Diagnose4
        Get
            Return Me.Diagnose4
        End Get
        Set
            Me.Diagnose4 = value
        End Set
    End Property
    
    Private Property IImplementation_Exitus As Global.System.Nullable(Of Boolean) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Exitus
        Get
            Return Me.Exitus
        End Get
        Set
            Me.Exitus = value
        End Set
    End Property
    
    Private Property IImplementation_Eltern_Adresse_Verwenden As Global.System.Nullable(Of Boolean) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Eltern_Adresse_Verwenden
        Get
            Return Me.Eltern_Adresse_Verwenden
        End Get
        Set
            Me.Eltern_Adresse_Verwenden = value
        End Set
    End Property
    
    Private Property IImplementation_e_Anrede As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Anrede
        Get
            Return Me.e_Anrede
        End Get
        Set
            Me.e_Anrede = value
        End Set
    End Property
    
    Private Property IImplementation_e_Titel As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Titel
        Get
            Return Me.e_Titel
        End Get
        Set
            Me.e_Titel = value
        End Set
    End Property
    
    Private Property IImplementation_e_Briefanrede As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Briefanrede
        Get
            Return Me.e_Briefanrede
        End Get
        Set
            Me.e_Briefanrede = value
        End Set
    End Property
    
    Private Property IImplementation_e_Vorname As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Vorname
        Get
            Return Me.e_Vorname
        End Get
        Set
            Me.e_Vorname = value
        End Set
    End Property
    
    Private Property IImplementation_e_Name As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Name
        Get
            Return Me.e_Name
        End Get
        Set
            Me.e_Name = value
        End Set
    End Property
    
    Private Property IImplementation_e_Adresse As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Adresse
        Get
            Return Me.e_Adresse
        End Get
        Set
            Me.e_Adresse = value
        End Set
    End Property
    
    Private Property IImplementation_e_Adresse1 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Adresse1
        Get
            Return Me.e_Adresse1
        End Get
        Set
            Me.e_Adresse1 = value
        End Set
    End Property
    
    Private Property IImplementation_e_Tel_Privat As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Tel_Privat
        Get
            Return Me.e_Tel_Privat
        End Get
        Set
            Me.e_Tel_Privat = value
        End Set
    End Property
    
    Private Property IImplementation_e_Tel_Ges As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Tel_Ges
        Get
            Return Me.e_Tel_Ges
        End Get
        Set
            Me.e_Tel_Ges = value
        End Set
    End Property
    
    Private Property IImplementation_e_Fax As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Fax
        Get
            Return Me.e_Fax
        End Get
        Set
            Me.e_Fax = value
        End Set
    End Property
    
    Private Property IImplementation_e_Handy As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Handy
        Get
            Return Me.e_Handy
        End Get
        Set
            Me.e_Handy = value
        End Set
    End Property
    
    Private Property IImplementation_e_Email As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Email
        Get
            Return Me.e_Email
        End Get
        Set
            Me.e_Email = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_Datum As Global.System.Nullable(Of Date) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Datum
        Get
            Return Me.Recall_Datum
        End Get
        Set
            Me.Recall_Datum = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_Zeit As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Zeit
        Get
            Return Me.Recall_Zeit
        End Get
        Set
            Me.Recall_Zeit = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_Typ As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Typ
        Get
            Return Me.Recall_Typ
        End Get
        Set
            Me.Recall_Typ = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_Periode_in_Tagen As Global.System.Nullable(Of Integer) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_Periode_in_Tagen
        Get
            Return Me.Recall_Periode_in_Tagen
        End Get
        Set
            Me.Recall_Periode_in_Tagen = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_wie_oft As Global.System.Nullable(Of Integer) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_wie_oft
        Get
            Return Me.Recall_wie_oft
        End Get
        Set
            Me.Recall_wie_oft = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_letzter_Termin As Global.System.Nullable(Of Date) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_letzter_Termin
        Get
            Return Me.Recall_letzter_Termin
        End Get
        Set
            Me.Recall_letzter_Termin = value
        End Set
    End Property
    
    Private Property IImplementation_Recall_wie As Global.System.Nullable(Of Integer) Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Recall_wie
        Get
            Return Me.Recall_wie
        End Get
        Set
            Me.Recall_wie = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Anrede As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Anrede
        Get
            Return Me.ag_Anrede
        End Get
        Set
            Me.ag_Anrede = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Titel As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Titel
        Get
            Return Me.ag_Titel
        End Get
        Set
            Me.ag_Titel = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Briefanrede As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Briefanrede
        Get
            Return Me.ag_Briefanrede
        End Get
        Set
            Me.ag_Briefanrede = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Name As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Name
        Get
            Return Me.ag_Name
        End Get
        Set
            Me.ag_Name = value
        End Set
    End Property
    
    Private Property IImplementation_ag_vorname As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_vorname
        Get
            Return Me.ag_vorname
        End Get
        Set
            Me.ag_vorname = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Adresse As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Adresse
        Get
            Return Me.ag_Adresse
        End Get
        Set
            Me.ag_Adresse = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Adresse1 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Adresse1
        Get
            Return Me.ag_Adresse1
        End Get
        Set
            Me.ag_Adresse1 = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Tel1 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Tel1
        Get
            Return Me.ag_Tel1
        End Get
        Set
            Me.ag_Tel1 = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Tel2 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Tel2
        Get
            Return Me.ag_Tel2
        End Get
        Set
            Me.ag_Tel2 = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Fax As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Fax
        Get
            Return Me.ag_Fax
        End Get
        Set
            Me.ag_Fax = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Handy As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Handy
        Get
            Return Me.ag_Handy
        End Get
        Set
            Me.ag_Handy = value
        End Set
    End Property
    
    Private Property IImplementation_ag_Email As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Email
        Get
            Return Me.ag_Email
        End Get
        Set
            Me.ag_Email = value
        End Set
    End Property
    
    Private Property IImplementation_Frei1 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei1
        Get
            Return Me.Frei1
        End Get
        Set
            Me.Frei1 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei2 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei2
        Get
            Return Me.Frei2
        End Get
        Set
            Me.Frei2 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei3 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei3
        Get
            Return Me.Frei3
        End Get
        Set
            Me.Frei3 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei4 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei4
        Get
            Return Me.Frei4
        End Get
        Set
            Me.Frei4 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei5 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei5
        Get
            Return Me.Frei5
        End Get
        Set
            Me.Frei5 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei6 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei6
        Get
            Return Me.Frei6
        End Get
        Set
            Me.Frei6 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei7 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei7
        Get
            Return Me.Frei7
        End Get
        Set
            Me.Frei7 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei8 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei8
        Get
            Return Me.Frei8
        End Get
        Set
            Me.Frei8 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei9 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei9
        Get
            Return Me.Frei9
        End Get
        Set
            Me.Frei9 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei10 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei10
        Get
            Return Me.Frei10
        End Get
        Set
            Me.Frei10 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei11 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei11
        Get
            Return Me.Frei11
        End Get
        Set
            Me.Frei11 = value
        End Set
    End Property
    
    Private Property IImplementation_Frei12 As String Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Frei12
        Get
            Return Me.Frei12
        End Get
        Set
            Me.Frei12 = value
        End Set
    End Property
    
    Private Property IImplementation_PlzOrt As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.PlzOrt
        Get
            Return Me.PlzOrt
        End Get
        Set
            Me.PlzOrt = DirectCast(value,ZipCode)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("PlzOrt")
            End If
        End Set
    End Property
    
    Private Property IImplementation_e_plzOrt As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_plzOrt
        Get
            Return Me.e_plzOrt
        End Get
        Set
            Me.e_plzOrt = DirectCast(value,ZipCode)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("e_plzOrt")
            End If
        End Set
    End Property
    
    Private Property IImplementation_Ag_PlzOrt As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Ag_PlzOrt
        Get
            Return Me.Ag_PlzOrt
        End Get
        Set
            Me.Ag_PlzOrt = DirectCast(value,ZipCode)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("Ag_PlzOrt")
            End If
        End Set
    End Property
    
    Private Property IImplementation_Land As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Land
        Get
            Return Me.Land
        End Get
        Set
            Me.Land = DirectCast(value,Country)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("Land")
            End If
        End Set
    End Property
    
    Private Property IImplementation_e_Land As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.e_Land
        Get
            Return Me.e_Land
        End Get
        Set
            Me.e_Land = DirectCast(value,Country)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("e_Land")
            End If
        End Set
    End Property
    
    Private Property IImplementation_ag_Land As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ag_Land
        Get
            Return Me.ag_Land
        End Get
        Set
            Me.ag_Land = DirectCast(value,Country)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("ag_Land")
            End If
        End Set
    End Property
    
    Private Property IImplementation_Numbers As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.Numbers
        Get
            Return Me.Numbers
        End Get
        Set
            Me.Numbers = DirectCast(value,Numbers)
            If (Not (__host) Is Nothing) Then
                __host.RaisePropertyChanged("Numbers")
            End If
        End Set
    End Property
    
    Private ReadOnly Property IImplementation_ReOffKopfCollection As Global.System.Collections.IEnumerable Implements Global.LightSwitchApplication.Patient.DetailsClass.IImplementation.ReOffKopfCollection
        Get
            Return Me.ReOffKopfCollection
        End Get
    End Property
    
    Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
    
    Private ReadOnly Property Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
        Get
            Return __host
        End Get
    End Property
    
    Private Sub Initialize(ByVal host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
        __host = host
    End Sub
    
    Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
        MyBase.OnPropertyChanged(propertyName)
        If (Not (__host) Is Nothing) Then
            __host.RaisePropertyChanged(propertyName)
        End If
    End Sub
End Class

End Namespace
