' Defines the server-side Entity Framework entity for ReOffPos rows and exposes the same data to
' the LightSwitch runtime through the IImplementation interface. Each scalar property keeps its
' value in a private field and wraps every write in ReportPropertyChanging and
' ReportPropertyChanged, so the object context tracks the edit. The OnPropertyChanged override
' then forwards each such notification to the LightSwitch host, once Initialize has stored it.
' Four integer foreign-key properties pair with navigation properties resolved through the
' RelationshipManager, and changing a key also raises a change for its navigation property. The
' private IImplementation members only delegate to the public properties, so tracking and
' notifications run the same way whichever side writes.
Imports System.ComponentModel
Imports System.Linq.Expressions
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Server

Namespace ApplicationData.Implementation

    ''' <summary>
    ''' Serializable and DataContract with IsReference:=True let instances travel by binary or
    ''' data-contract serialization, the latter keeping shared object references as single objects.
    ''' EdmEntityType binds the class to the ReOffPos entity type in the LightSwitchApplication
    ''' model, so the class and property names must match that model. DebuggerNonUserCode lets the
    ''' debugger step over this class when only user code is debugged.
    ''' </summary>
    <System.Serializable()>
    <System.Data.Objects.DataClasses.EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="ReOffPos")>
    <System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Class ReOffPos
        Inherits System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation

        ''' <summary>
        ''' Backing fields hold the current values and are read and written only through the
        ''' properties below. Writing a field directly would skip change tracking and every host
        ''' notification.
        ''' </summary>
        Private _Id As Integer
        Private _RowVersion As Byte()
        Private _Eingabe As String
        Private _Erfassungscode As String
        Private _Allcode As String
        Private _erfasst As DateTime
        Private _Erfasst_durch As String
        Private _Leistung_D As String
        Private _Leistung_F As String
        Private _Leistung_I As String
        Private _Leistung_E As String
        Private _C1 As String
        Private _C3 As String
        ''' <summary>
        ''' These nullable value types match properties declared IsNullable:=True in the model.
        ''' Nothing means no value is stored, which is distinct from zero or False.
        ''' </summary>
        Private _Einheit As Decimal?
        Private _Anzahl As Decimal?
        Private _Tp_Fr As Decimal?
        Private _Rabatt As DateTime?
        Private _Vp_inkl As Boolean?
        Private _Add_Total_inkl As Decimal?
        Private _Add_Total_exkl As Decimal?
        Private _Ktyp As String
        Private _FlagLagerOk As Boolean?
        Private _Anbrucheinheiten As Decimal?
        Private _Anzahl_alt As Decimal?
        Private _Zahnnummer As Integer?
        ''' <summary>
        ''' These four integers hold the foreign-key values behind the ReOffKopf, C2, MWST and
        ''' erfasst_fuer navigation properties. They are not nullable, so each stays 0 until
        ''' assigned rather than Nothing.
        ''' </summary>
        Private _ReOffPos_ReOffKopf As Integer
        Private _ReOffPos_Subtotal As Integer
        Private _ReOffPos_MWST As Integer
        Private _ReOffPos_Mitarbeiter As Integer
        ''' <summary>
        ''' __host is Nothing until IEntityImplementation_Initialize runs. Every call made through
        ''' it below is guarded by a Nothing check, so the entity can be created and edited before
        ''' the LightSwitch runtime attaches it.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

        ''' <summary>
        ''' Entity Framework and the serializers create instances through this parameterless
        ''' constructor. It leaves every field at its default, so the required strings stay Nothing
        ''' and the keys stay 0 until set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Builds a new entity and fills exactly the eleven properties the model marks
        ''' IsNullable:=False; all nullable properties stay Nothing. Values go through the property
        ''' setters, so each raises its change notifications, and the four foreign-key setters also
        ''' call their navigation handlers. None of these reach a host, because Initialize has not
        ''' run on the fresh object. Example: passing id 0 leaves Id unchanged and raises nothing
        ''' for it, since the Id setter's equality check sees that 0 already equals the default.
        ''' </summary>
        Public Shared Function CreateReOffPos(id As Integer, rowVersion As Byte(), erfassungscode As String, erfasst As DateTime, leistung_D As String, c1 As String, c3 As String, reOffPos_ReOffKopf As Integer, reOffPos_Subtotal As Integer, reOffPos_MWST As Integer, reOffPos_Mitarbeiter As Integer) As ReOffPos
            Dim newReOffPos As ReOffPos = New ReOffPos()
            newReOffPos.Id = id
            newReOffPos.RowVersion = rowVersion
            newReOffPos.Erfassungscode = erfassungscode
            newReOffPos.erfasst = erfasst
            newReOffPos.Leistung_D = leistung_D
            newReOffPos.C1 = c1
            newReOffPos.C3 = c3
            ' Only the integer ids are stored here. No ReOffKopf, Subtotal, MWST or Mitarbeiter
            ' object is attached by this factory.
            newReOffPos.ReOffPos_ReOffKopf = reOffPos_ReOffKopf
            newReOffPos.ReOffPos_Subtotal = reOffPos_Subtotal
            newReOffPos.ReOffPos_MWST = reOffPos_MWST
            newReOffPos.ReOffPos_Mitarbeiter = reOffPos_Mitarbeiter
            Return newReOffPos
        End Function

        ''' <summary>
        ''' EntityKeyProperty:=True makes Id the key of the entity in the model. DataMember includes
        ''' it in data-contract serialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Id is the only property here that compares before writing. For example,
                ' assigning 7 when Id already holds 7 raises no events at all. Any other value is
                ' announced, stored and reported, in that order.
                If Not (_Id = value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property RowVersion As Byte()
            Get
                Return System.Data.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ' There is no equality check here. Assigning an array always raises both
                ' notifications, even when it holds the same bytes as the current value.
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Eingabe As String
            Get
                Return _Eingabe
            End Get
            Set(value As String)
                ' Like the scalar setters that follow, this one raises Changing before the store
                ' and Changed after it, with no comparison. The Changed call ends in the
                ' OnPropertyChanged override at the end of the class, which repeats the name to
                ' the host.
                ReportPropertyChanging("Eingabe")
                _Eingabe = value
                ReportPropertyChanged("Eingabe")
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=False marks a required column in the model metadata, but the setter itself
        ''' accepts Nothing. CreateReOffPos is the path that fills this property on new objects.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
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

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Allcode As String
            Get
                Return _Allcode
            End Get
            Set(value As String)
                ReportPropertyChanging("Allcode")
                _Allcode = value
                ReportPropertyChanged("Allcode")
            End Set
        End Property

        ''' <summary>
        ''' The lowercase property name is also the string passed to ReportPropertyChanging and
        ''' ReportPropertyChanged. These strings must match the property name exactly, including
        ''' case, for tracking and host notifications to line up.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property erfasst As DateTime
            Get
                Return _erfasst
            End Get
            Set(value As DateTime)
                ReportPropertyChanging("erfasst")
                _erfasst = value
                ReportPropertyChanged("erfasst")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Erfasst_durch As String
            Get
                Return _Erfasst_durch
            End Get
            Set(value As String)
                ReportPropertyChanging("Erfasst_durch")
                _Erfasst_durch = value
                ReportPropertyChanged("Erfasst_durch")
            End Set
        End Property

        ''' <summary>
        ''' Leistung_D is the only Leistung_ property marked IsNullable:=False, and the only one
        ''' CreateReOffPos sets. Leistung_F, Leistung_I and Leistung_E may stay Nothing.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Leistung_D As String
            Get
                Return _Leistung_D
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_D")
                _Leistung_D = value
                ReportPropertyChanged("Leistung_D")
            End Set
        End Property

        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Leistung_F As String
            Get
                Return _Leistung_F
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_F")
                _Leistung_F = value
                ReportPropertyChanged("Leistung_F")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Leistung_I As String
            Get
                Return _Leistung_I
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_I")
                _Leistung_I = value
                ReportPropertyChanged("Leistung_I")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Leistung_E As String
            Get
                Return _Leistung_E
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_E")
                _Leistung_E = value
                ReportPropertyChanged("Leistung_E")
            End Set
        End Property

        ''' <summary>
        ''' C1 and C3 are required strings filled by CreateReOffPos. C2, by contrast, is the
        ''' Subtotal navigation property further down, not a string.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property C1 As String
            Get
                Return _C1
            End Get
            Set(value As String)
                ReportPropertyChanging("C1")
                _C1 = value
                ReportPropertyChanged("C1")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property C3 As String
            Get
                Return _C3
            End Get
            Set(value As String)
                ReportPropertyChanging("C3")
                _C3 = value
                ReportPropertyChanged("C3")
            End Set
        End Property

        ''' <summary>
        ''' Decimal? keeps Nothing distinct from zero, so code reading Einheit, Anzahl or Tp_Fr must
        ''' handle the empty case. For example, Anzahl.GetValueOrDefault() yields 0 when nothing is
        ''' stored, while Anzahl * 2 yields Nothing.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Einheit As Decimal?
            Get
                Return _Einheit
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Einheit")
                _Einheit = value
                ReportPropertyChanged("Einheit")
            End Set
        End Property

        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Anzahl As Decimal?
            Get
                Return _Anzahl
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Anzahl")
                _Anzahl = value
                ReportPropertyChanged("Anzahl")
            End Set
        End Property

        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Tp_Fr As Decimal?
            Get
                Return _Tp_Fr
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Tp_Fr")
                _Tp_Fr = value
                ReportPropertyChanged("Tp_Fr")
            End Set
        End Property

        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Rabatt As DateTime?
            Get
                Return _Rabatt
            End Get
            Set(value As DateTime?)
                ReportPropertyChanging("Rabatt")
                _Rabatt = value
                ReportPropertyChanged("Rabatt")
            End Set
        End Property

        ''' <summary>
        ''' Boolean? has three states: True, False and Nothing. In Visual Basic, a test such as If
        ''' Vp_inkl Then treats Nothing the same as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Vp_inkl As Boolean?
            Get
                Return _Vp_inkl
            End Get
            Set(value As Boolean?)
                ReportPropertyChanging("Vp_inkl")
                _Vp_inkl = value
                ReportPropertyChanged("Vp_inkl")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Add_Total_inkl As Decimal?
            Get
                Return _Add_Total_inkl
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Add_Total_inkl")
                _Add_Total_inkl = value
                ReportPropertyChanged("Add_Total_inkl")
            End Set
        End Property

        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Add_Total_exkl As Decimal?
            Get
                Return _Add_Total_exkl
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Add_Total_exkl")
                _Add_Total_exkl = value
                ReportPropertyChanged("Add_Total_exkl")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Ktyp As String
            Get
                Return _Ktyp
            End Get
            Set(value As String)
                ReportPropertyChanging("Ktyp")
                _Ktyp = value
                ReportPropertyChanged("Ktyp")
            End Set
        End Property

        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property FlagLagerOk As Boolean?
            Get
                Return _FlagLagerOk
            End Get
            Set(value As Boolean?)
                ReportPropertyChanging("FlagLagerOk")
                _FlagLagerOk = value
                ReportPropertyChanged("FlagLagerOk")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Anbrucheinheiten As Decimal?
            Get
                Return _Anbrucheinheiten
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Anbrucheinheiten")
                _Anbrucheinheiten = value
                ReportPropertyChanged("Anbrucheinheiten")
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Anzahl_alt As Decimal?
            Get
                Return _Anzahl_alt
            End Get
            Set(value As Decimal?)
                ReportPropertyChanging("Anzahl_alt")
                _Anzahl_alt = value
                ReportPropertyChanged("Anzahl_alt")
            End Set
        End Property

        ''' <summary>
        ''' Integer? keeps a missing value as Nothing rather than 0, unlike the non-nullable key
        ''' fields.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Zahnnummer As Integer?
            Get
                Return _Zahnnummer
            End Get
            Set(value As Integer?)
                ReportPropertyChanging("Zahnnummer")
                _Zahnnummer = value
                ReportPropertyChanged("Zahnnummer")
            End Set
        End Property

        ''' <summary>
        ''' After the key changes, OnReOffPos_ReOffKopfChanged raises a host notification for the
        ''' ReOffKopf navigation property as well. Example: setting 12 first raises
        ''' ReOffPos_ReOffKopf through OnPropertyChanged, then ReOffKopf through the handler.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property ReOffPos_ReOffKopf As Integer
            Get
                Return _ReOffPos_ReOffKopf
            End Get
            Set(value As Integer)
                ReportPropertyChanging("ReOffPos_ReOffKopf")
                _ReOffPos_ReOffKopf = value
                ReportPropertyChanged("ReOffPos_ReOffKopf")
                OnReOffPos_ReOffKopfChanged()
            End Set
        End Property

        ''' <summary>
        ''' The navigation counterpart of this key is named C2, not Subtotal, so
        ''' OnReOffPos_SubtotalChanged raises the name C2. Renaming C2 means updating that string
        ''' too.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffPos_Subtotal As Integer
            Get
                Return _ReOffPos_Subtotal
            End Get
            Set(value As Integer)
                ReportPropertyChanging("ReOffPos_Subtotal")
                _ReOffPos_Subtotal = value
                ReportPropertyChanged("ReOffPos_Subtotal")
                OnReOffPos_SubtotalChanged()
            End Set
        End Property

        ''' <summary>
        ''' Same key-then-navigation pattern as above: after this key changes, a host notification
        ''' named MWST follows.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffPos_MWST As Integer
            Get
                Return _ReOffPos_MWST
            End Get
            Set(value As Integer)
                ReportPropertyChanging("ReOffPos_MWST")
                _ReOffPos_MWST = value
                ReportPropertyChanged("ReOffPos_MWST")
                OnReOffPos_MWSTChanged()
            End Set
        End Property

        ''' <summary>
        ''' The navigation property tied to this key is erfasst_fuer, and that is the name raised
        ''' after the key changes.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffPos_Mitarbeiter As Integer
            Get
                Return _ReOffPos_Mitarbeiter
            End Get
            Set(value As Integer)
                ReportPropertyChanging("ReOffPos_Mitarbeiter")
                _ReOffPos_Mitarbeiter = value
                ReportPropertyChanged("ReOffPos_Mitarbeiter")
                OnReOffPos_MitarbeiterChanged()
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes go through the RelationshipManager reference for relationship
        ''' LightSwitchApplication.ReOffPos_ReOffKopf at role ReOffKopf; the property has no backing
        ''' field of its own. XmlIgnore and SoapIgnore keep the XML and SOAP serializers from
        ''' following this link. DataMember still includes it in data-contract serialization.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffPos_ReOffKopf", "ReOffKopf")>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Xml.Serialization.SoapIgnore()>
        Public Property ReOffKopf As ReOffKopf
            Get
                ' Value returns whatever the reference currently holds. It is Nothing when no
                ' related object has been set or loaded.
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReOffKopf)("LightSwitchApplication.ReOffPos_ReOffKopf", "ReOffKopf").Value
            End Get
            Set(value As ReOffKopf)
                ' Assigning Value changes the relationship through the RelationshipManager. This
                ' setter does not write _ReOffPos_ReOffKopf itself and raises no host notification
                ' of its own.
                DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReOffKopf)("LightSwitchApplication.ReOffPos_ReOffKopf", "ReOffKopf").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference object itself, for callers that load or attach the related
        ''' entity explicitly. Browsable(False) hides it from property grids and designers.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ReOffKopfReference As System.Data.Objects.DataClasses.EntityReference(Of ReOffKopf)
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ReOffKopf)("LightSwitchApplication.ReOffPos_ReOffKopf", "ReOffKopf")
            End Get
            Set(value As System.Data.Objects.DataClasses.EntityReference(Of ReOffKopf))
                ' InitializeRelatedReference runs only for a non-Nothing value. Assigning Nothing
                ' is ignored and leaves the existing reference in place.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ReOffKopf)("LightSwitchApplication.ReOffPos_ReOffKopf", "ReOffKopf", value)
            End Set
        End Property

        ''' <summary>
        ''' C2 maps to the Subtotal role of relationship ReOffPos_Subtotal. The property name
        ''' differs from both the role and the relationship, so it is easy to miss when searching by
        ''' relationship name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffPos_Subtotal", "Subtotal")>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Xml.Serialization.SoapIgnore()>
        Public Property C2 As Subtotal
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.ReOffPos_Subtotal", "Subtotal").Value
            End Get
            Set(value As Subtotal)
                DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.ReOffPos_Subtotal", "Subtotal").Value = value
            End Set
        End Property

        ''' <summary>
        ''' This is the same reference accessor as ReOffKopfReference, here for the
        ''' ReOffPos_Subtotal relationship. Assigning Nothing is again ignored.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.ComponentModel.Browsable(False)>
        Public Property C2Reference As System.Data.Objects.DataClasses.EntityReference(Of Subtotal)
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.ReOffPos_Subtotal", "Subtotal")
            End Get
            Set(value As System.Data.Objects.DataClasses.EntityReference(Of Subtotal))
                If value IsNot Nothing Then DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Subtotal)("LightSwitchApplication.ReOffPos_Subtotal", "Subtotal", value)
            End Set
        End Property

        ''' <summary>
        ''' The property and its type share the name MWST. Below, Me.MWST denotes the property,
        ''' while MWST inside DirectCast denotes the type.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffPos_MWST", "MWST")>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property MWST As MWST
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.ReOffPos_MWST", "MWST").Value
            End Get
            Set(value As MWST)
                DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.ReOffPos_MWST", "MWST").Value = value
            End Set
        End Property

        <System.ComponentModel.Browsable(False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property MWSTReference As System.Data.Objects.DataClasses.EntityReference(Of MWST)
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.ReOffPos_MWST", "MWST")
            End Get
            Set(value As System.Data.Objects.DataClasses.EntityReference(Of MWST))
                If value IsNot Nothing Then DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.ReOffPos_MWST", "MWST", value)
            End Set
        End Property

        ''' <summary>
        ''' erfasst_fuer is the navigation for relationship ReOffPos_Mitarbeiter at role
        ''' Mitarbeiter. Its key value is held in ReOffPos_Mitarbeiter.
        ''' </summary>
        <System.Data.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffPos_Mitarbeiter", "Mitarbeiter")>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Runtime.Serialization.DataMemberAttribute()>
        <System.Xml.Serialization.SoapIgnore()>
        Public Property erfasst_fuer As Mitarbeiter
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Mitarbeiter)("LightSwitchApplication.ReOffPos_Mitarbeiter", "Mitarbeiter").Value
            End Get
            Set(value As Mitarbeiter)
                DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Mitarbeiter)("LightSwitchApplication.ReOffPos_Mitarbeiter", "Mitarbeiter").Value = value
            End Set
        End Property

        <System.ComponentModel.Browsable(False)>
        <System.Runtime.Serialization.DataMemberAttribute()>
        Public Property erfasst_fuerReference As System.Data.Objects.DataClasses.EntityReference(Of Mitarbeiter)
            Get
                Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Mitarbeiter)("LightSwitchApplication.ReOffPos_Mitarbeiter", "Mitarbeiter")
            End Get
            Set(value As System.Data.Objects.DataClasses.EntityReference(Of Mitarbeiter))
                If value IsNot Nothing Then DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Mitarbeiter)("LightSwitchApplication.ReOffPos_Mitarbeiter", "Mitarbeiter", value)
            End Set
        End Property

        ''' <summary>
        ''' The private IImplementation members are explicit interface implementations that forward
        ''' to the public properties. A write from the LightSwitch side therefore runs the same
        ''' equality check, change tracking and notifications as a direct write.
        ''' </summary>
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(value As Integer)
                Id = value
            End Set
        End Property

        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(value As Byte())
                RowVersion = value
            End Set
        End Property

        Private Property IImplementation_Eingabe As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Eingabe
            Get
                Return Eingabe
            End Get
            Set(value As String)
                Eingabe = value
            End Set
        End Property

        Private Property IImplementation_Erfassungscode As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Erfassungscode
            End Get
            Set(value As String)
                Erfassungscode = value
            End Set
        End Property

        Private Property IImplementation_Allcode As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Allcode
            Get
                Return Allcode
            End Get
            Set(value As String)
                Allcode = value
            End Set
        End Property

        Private Property IImplementation_erfasst As DateTime Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.erfasst
            Get
                Return erfasst
            End Get
            Set(value As DateTime)
                erfasst = value
            End Set
        End Property

        Private Property IImplementation_Erfasst_durch As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Erfasst_durch
            Get
                Return Erfasst_durch
            End Get
            Set(value As String)
                Erfasst_durch = value
            End Set
        End Property

        Private Property IImplementation_Leistung_D As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_D
            Get
                Return Leistung_D
            End Get
            Set(value As String)
                Leistung_D = value
            End Set
        End Property

        Private Property IImplementation_Leistung_F As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_F
            Get
                Return Leistung_F
            End Get
            Set(value As String)
                Leistung_F = value
            End Set
        End Property

        Private Property IImplementation_Leistung_I As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_I
            Get
                Return Leistung_I
            End Get
            Set(value As String)
                Leistung_I = value
            End Set
        End Property

        Private Property IImplementation_Leistung_E As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Leistung_E
            Get
                Return Leistung_E
            End Get
            Set(value As String)
                Leistung_E = value
            End Set
        End Property

        Private Property IImplementation_C1 As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.C1
            Get
                Return C1
            End Get
            Set(value As String)
                C1 = value
            End Set
        End Property

        Private Property IImplementation_C3 As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.C3
            Get
                Return C3
            End Get
            Set(value As String)
                C3 = value
            End Set
        End Property

        Private Property IImplementation_Einheit As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Einheit
            Get
                Return Einheit
            End Get
            Set(value As Decimal?)
                Einheit = value
            End Set
        End Property

        Private Property IImplementation_Anzahl As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Anzahl
            Get
                Return Anzahl
            End Get
            Set(value As Decimal?)
                Anzahl = value
            End Set
        End Property

        Private Property IImplementation_Tp_Fr As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Tp_Fr
            Get
                Return Tp_Fr
            End Get
            Set(value As Decimal?)
                Tp_Fr = value
            End Set
        End Property

        Private Property IImplementation_Rabatt As DateTime? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Rabatt
            Get
                Return Rabatt
            End Get
            Set(value As DateTime?)
                Rabatt = value
            End Set
        End Property

        Private Property IImplementation_Vp_inkl As Boolean? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Vp_inkl
            Get
                Return Vp_inkl
            End Get
            Set(value As Boolean?)
                Vp_inkl = value
            End Set
        End Property

        Private Property IImplementation_Add_Total_inkl As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Add_Total_inkl
            Get
                Return Add_Total_inkl
            End Get
            Set(value As Decimal?)
                Add_Total_inkl = value
            End Set
        End Property

        Private Property IImplementation_Add_Total_exkl As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Add_Total_exkl
            Get
                Return Add_Total_exkl
            End Get
            Set(value As Decimal?)
                Add_Total_exkl = value
            End Set
        End Property

        Private Property IImplementation_Ktyp As String Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Ktyp
            Get
                Return Ktyp
            End Get
            Set(value As String)
                Ktyp = value
            End Set
        End Property

        Private Property IImplementation_FlagLagerOk As Boolean? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.FlagLagerOk
            Get
                Return FlagLagerOk
            End Get
            Set(value As Boolean?)
                FlagLagerOk = value
            End Set
        End Property

        Private Property IImplementation_Anbrucheinheiten As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Anbrucheinheiten
            Get
                Return Anbrucheinheiten
            End Get
            Set(value As Decimal?)
                Anbrucheinheiten = value
            End Set
        End Property

        Private Property IImplementation_Anzahl_alt As Decimal? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Anzahl_alt
            Get
                Return Anzahl_alt
            End Get
            Set(value As Decimal?)
                Anzahl_alt = value
            End Set
        End Property

        Private Property IImplementation_Zahnnummer As Integer? Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.Zahnnummer
            Get
                Return Zahnnummer
            End Get
            Set(value As Integer?)
                Zahnnummer = value
            End Set
        End Property

        ''' <summary>
        ''' On the interface side, navigation members are typed as IEntityImplementation. The getter
        ''' hands back the concrete ReOffKopf, and the setter casts the incoming value back to it.
        ''' </summary>
        Private Property IImplementation_ReOffKopf As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.ReOffKopf
            Get
                Return Me.ReOffKopf
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' DirectCast throws InvalidCastException when the value is a different entity
                ' type. Nothing passes through and clears the relationship.
                Me.ReOffKopf = DirectCast(value, ReOffKopf)
                ' The setter path above contains no ReportPropertyChanged call, so the host is
                ' told here directly, and only when a host is attached.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("ReOffKopf")
            End Set
        End Property

        Private Property IImplementation_C2 As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.C2
            Get
                Return C2
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' This is the same cast-and-notify pattern, with the Subtotal type. The name
                ' raised is the property name C2.
                C2 = DirectCast(value, Subtotal)
                If __host IsNot Nothing Then __host.RaisePropertyChanged("C2")
            End Set
        End Property

        Private Property IImplementation_MWST As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.MWST = DirectCast(value, MWST)
                If __host IsNot Nothing Then __host.RaisePropertyChanged("MWST")
            End Set
        End Property

        Private Property IImplementation_erfasst_fuer As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ReOffPos.DetailsClass.IImplementation.erfasst_fuer
            Get
                Return erfasst_fuer
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' The value is cast to Mitarbeiter. The notification name erfasst_fuer must track
                ' the property name if it is ever renamed.
                erfasst_fuer = DirectCast(value, Mitarbeiter)
                If __host IsNot Nothing Then __host.RaisePropertyChanged("erfasst_fuer")
            End Set
        End Property

#Region "Methods"

        ''' <summary>
        ''' These four handlers run after a foreign-key setter has stored and reported the new id.
        ''' Each one raises the name of the navigation property that depends on that key, so the
        ''' host sees both changes. They do nothing before Initialize.
        ''' </summary>
        Private Sub OnReOffPos_ReOffKopfChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("ReOffKopf")
        End Sub

        Private Sub OnReOffPos_SubtotalChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("C2")
        End Sub

        Private Sub OnReOffPos_MWSTChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("MWST")
        End Sub

        Private Sub OnReOffPos_MitarbeiterChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("erfasst_fuer")
        End Sub

        ''' <summary>
        ''' Returns the host the LightSwitch runtime passed to Initialize, or Nothing before that
        ''' call.
        ''' </summary>
        Private ReadOnly Property IEntityImplementation_Host As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host; from then on, every notification path in this class forwards to it.
        ''' Calling Initialize again replaces the host. Passing Nothing turns forwarding off,
        ''' because each call site checks for Nothing.
        ''' </summary>
        Private Sub IEntityImplementation_Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' Overrides the Entity Framework hook that ReportPropertyChanged ends in. The base
        ''' implementation runs first, so ordinary PropertyChanged subscribers are notified, and
        ''' then the same name goes to the host. Example: setting Anzahl to 2.5 produces
        ''' PropertyChanged for Anzahl and then host RaisePropertyChanged for Anzahl.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
        End Sub

#End Region

    End Class

End Namespace
