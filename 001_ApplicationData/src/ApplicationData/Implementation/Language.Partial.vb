' Defines the entity class for Language rows: an Entity Framework EntityObject with an integer
' key, a row-version array and one required text column, and no relationships. Setters bracket
' each write with ReportPropertyChanging and ReportPropertyChanged. The same values are reachable
' by LightSwitch through private IImplementation members. Once Initialize has supplied a host, the
' OnPropertyChanged override forwards every reported change to it.
Namespace ApplicationData.Implementation

    #Region "Entity Class"
    ''' <summary>
    ''' Entity mapped to the Language type in the LightSwitchApplication model. It uses IsReference
    ''' serialization so shared instances keep their identity.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Serializable()>
    <Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
     Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Language"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Class Language
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.Language.DetailsClass.IImplementation

        #Region "Factory Method"
        ''' <summary>
        ''' Create a new Language object.
        ''' </summary>
        Public Shared Function CreateLanguage(id As Global.System.Int32, rowVersion As Global.System.[Byte](), bezeichnung As Global.System.[String]) As Language
            ' All three columns are required, so all are factory parameters. Each goes through its
            ' setter, and the new object has no host yet.
            Dim entity As New Language()
            entity.Id = id
            entity.RowVersion = rowVersion
            entity.Bezeichnung = bezeichnung
            Return entity
        End Function

        #End Region

        #Region "Simple Properties"

        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id As Global.System.Int32
            Get
                Return _Id
            End Get
            Set(value As Global.System.Int32)

                ' The key setter is silent when the value is unchanged: assigning 2 over 2 raises
                ' no reports.
                If _Id <> value Then
                    Me.ReportPropertyChanging("Id")
                    _Id = value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Global.System.Int32

        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property RowVersion As Global.System.[Byte]()
            Get
                ' The getter reads through StructuralObject.GetValidValue rather than returning
                ' the field. The setter stores the given array.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Global.System.[Byte]())

                Me.ReportPropertyChanging("RowVersion")
                _RowVersion = value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Global.System.[Byte]()

        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Bezeichnung As Global.System.[String]
            Get
                Return _Bezeichnung
            End Get
            Set(value As Global.System.[String])

                ' This setter reports even when the new text equals the old one, because it does
                ' not compare before writing.
                Me.ReportPropertyChanging("Bezeichnung")
                _Bezeichnung = value
                Me.ReportPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private _Bezeichnung As Global.System.[String]

        #End Region

        #Region "Interface Property Implementations"

        ''' <summary>
        ''' Forwards to the public property, so LightSwitch writes get the same reporting as direct
        ''' ones.
        ''' </summary>
        Private Property LightSwitchApplication_Language_IImplementation_Id As Integer Implements LightSwitchApplication.Language.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As Integer)
                Id = value
            End Set
        End Property
        Private Property LightSwitchApplication_Language_IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Language.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As Byte())
                RowVersion = value
            End Set
        End Property
        Private Property LightSwitchApplication_Language_IImplementation_Bezeichnung As String Implements LightSwitchApplication.Language.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Bezeichnung
            End Get
            Set(ByVal value As String)
                Bezeichnung = value
            End Set
        End Property

        #End Region

        #Region "EntityImplementation Property"

        Private ReadOnly Property __Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return _Host
            End Get
        End Property
        Private _Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        ''' <summary>
        ''' Stores the host that receives forwarded notifications. Until this call, changes reach
        ''' only the base class.
        ''' </summary>
        Private Sub Initialize(host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            _Host = host
        End Sub

        #End Region

        #Region "OnPropertyChanged Override"

        ''' <summary>
        ''' Notifies the base first, then passes the same property name to the host when one is set.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged(propertyName)
        End Sub

        #End Region

    End Class
    #End Region
End Namespace
