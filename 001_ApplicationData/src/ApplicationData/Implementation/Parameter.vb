' Defines the Parameter entity as an Entity Framework EntityObject exposed to LightSwitch through
' its details interface and the entity implementation interface. It holds six scalar values: the
' key Id, the RowVersion, the required Code, Wert and Bezeichnung, and the optional Beschreibung.
' It has no relationship properties. Each setter reports the change to the object context around
' its write, and the OnPropertyChanged override relays the name to the host that Initialize
' stores. The private interface members forward to the public properties, so LightSwitch reads and
' writes take that same path.
Imports System.CodeDom.Compiler
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details
Imports LightSwitchApplication


Namespace ApplicationData.Implementation
''' <summary>
''' The class is mapped to the "Parameter" type of the LightSwitchApplication model and serialized
''' with object references kept.
''' </summary>
<Serializable> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Parameter")> _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Public Class Parameter
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation
    Implements Microsoft.LightSwitch.Internal.IEntityImplementation

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Parameter object.
    ''' </summary>
    ''' <param name="id">Initial value of the Id property.</param>
    ''' <param name="rowVersion">Initial value of the RowVersion property.</param>
    ''' <param name="code">Initial value of the Code property.</param>
    ''' <param name="wert">Initial value of the Wert property.</param>
    ''' <param name="bezeichnung">Initial value of the Bezeichnung property.</param>
    Public Shared Function CreateParameter(id As Integer, rowVersion As Byte(), code As String, wert As String, bezeichnung As String) As Parameter
        ' The factory sets Id, RowVersion and the three strings mapped as non-nullable, and it
        ' leaves Beschreibung as Nothing.
        Dim parameter As New Parameter()
        parameter.Id = id
        parameter.RowVersion = rowVersion
        parameter.Code = code
        parameter.Wert = wert
        parameter.Bezeichnung = bezeichnung
        Return parameter
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set(value As Integer)
            ' Only the key setter skips an assignment equal to the current value. Because a new
            ' object starts with _Id = 0, CreateParameter(0, ...) raises no Id events.
            If Me._Id <> value Then
                ' The old value must still be in the field when Changing is reported, so the write
                ' comes between the two calls.
                Me.ReportPropertyChanging("Id")
                Me._Id = value
                Me.ReportPropertyChanged("Id")
            End If
        End Set
    End Property
    Private _Id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RowVersion() As Byte()
        Get
            ' The getter goes through GetValidValue rather than returning the field directly,
            ' while the setter stores the given array reference.
            Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
        End Get
        Set(value As Byte())
            Me.ReportPropertyChanging("RowVersion")
            Me._RowVersion = value
            Me.ReportPropertyChanged("RowVersion")
        End Set
    End Property
    Private _RowVersion As Byte()

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set(value As String)
            ' Code, Wert and Bezeichnung report on every assignment, including one that repeats
            ' the current value, and none of them rejects Nothing in code.
            Me.ReportPropertyChanging("Code")
            Me._Code = value
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Wert() As String
        Get
            Return Me._Wert
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Wert")
            Me._Wert = value
            Me.ReportPropertyChanged("Wert")
        End Set
    End Property
    Private _Wert As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Bezeichnung() As String
        Get
            Return Me._Bezeichnung
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Bezeichnung")
            Me._Bezeichnung = value
            Me.ReportPropertyChanged("Bezeichnung")
        End Set
    End Property
    Private _Bezeichnung As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Beschreibung() As String
        Get
            ' Beschreibung is the only string mapped as nullable, and the factory never sets it.
            Return Me._Beschreibung
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Beschreibung")
            Me._Beschreibung = value
            Me.ReportPropertyChanged("Beschreibung")
        End Set
    End Property
    Private _Beschreibung As String

#End Region

#Region "Explicit Properties"
    ''' <summary>
    ''' Reachable only through the DetailsClass interface; it forwards to Id, so the equality check
    ''' and the change reports still apply.
    ''' </summary>
    Private Property IDetailsPropertyFrom_Id() As Integer Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Id
        Get
            Return Id
        End Get
        Set(value As Integer)
            Id = value
        End Set
    End Property

    Private Property IDetailsPropertyFrom_RowVersion() As Byte() Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.RowVersion
        Get
            Return RowVersion
        End Get
        Set(value As Byte())
            RowVersion = value
        End Set
    End Property

    Private Property IDetailsPropertyFrom_Code() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Code
        Get
            Return Code
        End Get
        Set(value As String)
            Code = value
        End Set
    End Property

    Private Property IDetailsPropertyFrom_Wert() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Wert
        Get
            Return Wert
        End Get
        Set(value As String)
            Wert = value
        End Set
    End Property

    Private Property IDetailsPropertyFrom_Bezeichnung() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Bezeichnung
        End Get
        Set(value As String)
            Bezeichnung = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other interface members, this one adds no logic of its own beyond forwarding to
    ''' Beschreibung.
    ''' </summary>
    Private Property IDetailsPropertyFrom_Beschreibung() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Beschreibung
        Get
            Return Beschreibung
        End Get
        Set(value As String)
            Beschreibung = value
        End Set
    End Property

    Private ReadOnly Property LsHost() As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
        Get
            ' Returns Nothing until Initialize has supplied a host.
            Return __host
        End Get
    End Property
    Private Sub LsInitialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
        ' Calling this again replaces the earlier host.
        __host = host
    End Sub
    Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

    ''' <summary>
    ''' The base notification runs first, and the host is told second only when one is set, so
    ''' changes made before Initialize stay local.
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
