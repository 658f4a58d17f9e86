' Defines the entity class for LaborChild01 rows: an Entity Framework EntityObject that holds the
' row's columns and reports every change to the framework's change tracking. It also exposes the
' same values to LightSwitch through private members that implement DetailsClass.IImplementation.
' LightSwitch hands in its host through Initialize. Until that call, change notifications reach
' only the base class; afterwards the OnPropertyChanged override forwards each one to the host as
' well. The integer Labor01_LaborChild01 column and the Labor01 navigation property describe the
' same link to a parent Labor01, so changing the column also raises a host notification named
' Labor01.
Namespace ApplicationData.Implementation

    #Region "Entity Class"
    ''' <summary>
    ''' Entity mapped to the LaborChild01 type in the LightSwitchApplication model. DataContract
    ''' with IsReference keeps object identity when a graph that shares this instance is serialized.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Serializable()>
    <Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="LaborChild01"),
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Class LaborChild01
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation

        #Region "Factory Method"
        ''' <summary>
        ''' Create a new LaborChild01 object.
        ''' </summary>
        Public Shared Function CreateLaborChild01(id As Global.System.Int32, rowVersion As Global.System.[Byte](), erfassungscode As Global.System.[String], laborcode As Global.System.[String], leistung_D As Global.System.[String], labor01_LaborChild01 As Global.System.Int32) As LaborChild01
            ' Each required column is assigned through its public setter, so every assignment goes
            ' through the same change reporting as any later edit. The new object has no host at
            ' this point, so only the base class hears these changes.
            Dim entity As New LaborChild01()
            entity.Id = id
            entity.RowVersion = rowVersion
            entity.Erfassungscode = erfassungscode
            entity.Laborcode = laborcode
            entity.Leistung_D = leistung_D
            entity.Labor01_LaborChild01 = labor01_LaborChild01
            Return entity
        End Function

        #End Region

        #Region "Simple Properties"

        ''' <summary>
        ''' Id is the entity key, as marked by EntityKeyProperty:=True.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id As Global.System.Int32
            Get
                Return _Id
            End Get
            Set(value As Global.System.Int32)

                ' Only the key setter compares before reporting. Assigning 7 when Id is already 7
                ' raises neither ReportPropertyChanging nor ReportPropertyChanged. The other
                ' setters in this class report even when the new value equals the old one.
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
                ' The getter reads through StructuralObject.GetValidValue instead of returning the
                ' field directly. The setter stores the caller's array as given.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Global.System.[Byte]())

                ' ReportPropertyChanging comes before the field write and ReportPropertyChanged
                ' after it, so the change tracker is told both before and after the stored value
                ' changes. The same bracketing is used by every scalar setter here.
                Me.ReportPropertyChanging("RowVersion")
                _RowVersion = value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Global.System.[Byte]()

        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Erfassungscode As Global.System.[String]
            Get
                Return _Erfassungscode
            End Get
            Set(value As Global.System.[String])

                Me.ReportPropertyChanging("Erfassungscode")
                _Erfassungscode = value
                Me.ReportPropertyChanged("Erfassungscode")
            End Set
        End Property
        Private _Erfassungscode As Global.System.[String]

        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Laborcode As Global.System.[String]
            Get
                Return _Laborcode
            End Get
            Set(value As Global.System.[String])

                Me.ReportPropertyChanging("Laborcode")
                _Laborcode = value
                Me.ReportPropertyChanged("Laborcode")
            End Set
        End Property
        Private _Laborcode As Global.System.[String]

        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Leistung_D As Global.System.[String]
            Get
                Return _Leistung_D
            End Get
            Set(value As Global.System.[String])

                Me.ReportPropertyChanging("Leistung_D")
                _Leistung_D = value
                Me.ReportPropertyChanged("Leistung_D")
            End Set
        End Property
        Private _Leistung_D As Global.System.[String]

        ''' <summary>
        ''' Integer key of the parent Labor01. It is marked non-nullable, so every row of this type
        ''' carries a parent key.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Labor01_LaborChild01 As Global.System.Int32
            Get
                Return _Labor01_LaborChild01
            End Get
            Set(value As Global.System.Int32)

                Me.ReportPropertyChanging("Labor01_LaborChild01")
                _Labor01_LaborChild01 = value
                Me.ReportPropertyChanged("Labor01_LaborChild01")
                ' Runs after ReportPropertyChanged, so the host first hears about the key column
                ' and then about the navigation property that depends on it.
                Me.OnLabor01_LaborChild01Changed()
            End Set
        End Property
        Private _Labor01_LaborChild01 As Global.System.Int32
        Private Sub OnLabor01_LaborChild01Changed()
            ' Raises the name Labor01 rather than the column name, so LightSwitch listeners on the
            ' navigation property also learn that only the key changed. This does nothing while no
            ' host has been set.
            If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged("Labor01")
        End Sub
        ''' <summary>
        ''' Gives LightSwitch untyped access to the parent. The setter uses DirectCast, so a value
        ''' that is not a Labor01 throws InvalidCastException, while Nothing passes the cast and
        ''' clears the link. The host is then told about Labor01 explicitly.
        ''' </summary>
        Private Property LightSwitchApplication_LaborChild01_IImplementation_Labor01 As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Labor01
            Get
                Return Me.Labor01
            End Get
            Set(ByVal value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Labor01 = DirectCast(value, Labor01)
                If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged("Labor01")
            End Set
        End Property

        #End Region

        #Region "Navigation Properties"

        ''' <summary>
        ''' The relationship name and role strings passed to GetRelatedReference must match the
        ''' EdmRelationshipNavigationPropertyAttribute and the model. A mismatch would fail at run
        ''' time, not at compile time. The getter returns Nothing when no parent is set or loaded.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Labor01_LaborChild01", "Labor01")>
        Public Property Labor01 As Labor01
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Labor01)("LightSwitchApplication.Labor01_LaborChild01", "Labor01").Value
            End Get
            Set(value As Labor01)

                ' Assigning Value through the relationship manager lets the framework keep the
                ' relationship and the tracked state consistent. Assigning Nothing removes the
                ' link.
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Labor01)("LightSwitchApplication.Labor01_LaborChild01", "Labor01").Value = value

            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference itself, for example for loading the parent explicitly. It is
        ''' hidden from property browsers by Browsable(False).
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
        Public Property Labor01Reference As Global.System.Data.Objects.DataClasses.EntityReference(Of Labor01)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Labor01)("LightSwitchApplication.Labor01_LaborChild01", "Labor01")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityReference(Of Labor01))
                ' A Nothing value is ignored and the existing reference stays in place. Any other
                ' value is adopted through InitializeRelatedReference under the same relationship
                ' name and role as the Labor01 property.
                If value IsNot Nothing Then

                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Labor01)("LightSwitchApplication.Labor01_LaborChild01", "Labor01", value)
                End If

            End Set
        End Property

        #End Region

        #Region "Interface Property Implementations"

        ''' <summary>
        ''' Each interface member delegates to the public property rather than the field, so edits
        ''' made through LightSwitch get the same change reporting as direct edits.
        ''' </summary>
        Private Property LightSwitchApplication_LaborChild01_IImplementation_Id As Integer Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As Integer)
                Id = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChild01_IImplementation_RowVersion As Byte() Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As Byte())
                RowVersion = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChild01_IImplementation_Erfassungscode As String Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Erfassungscode
            End Get
            Set(ByVal value As String)
                Erfassungscode = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChild01_IImplementation_Laborcode As String Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Laborcode
            Get
                Return Laborcode
            End Get
            Set(ByVal value As String)
                Laborcode = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChild01_IImplementation_Leistung_D As String Implements LightSwitchApplication.LaborChild01.DetailsClass.IImplementation.Leistung_D
            Get
                Return Leistung_D
            End Get
            Set(ByVal value As String)
                Leistung_D = value
            End Set
        End Property

        #End Region

        #Region "EntityImplementation Property"

        ''' <summary>
        ''' Returns Nothing until Initialize has run. Every host call in this class checks for that
        ''' first.
        ''' </summary>
        Private ReadOnly Property __Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return _Host
            End Get
        End Property
        Private _Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        ''' <summary>
        ''' Stores the host that later receives forwarded property-change notifications. This must
        ''' be called before any change can reach LightSwitch.
        ''' </summary>
        Private Sub Initialize(host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            _Host = host
        End Sub

        #End Region

        #Region "OnPropertyChanged Override"

        ''' <summary>
        ''' Calls the base first so the entity's own PropertyChanged listeners are notified. Then
        ''' the same property name is passed to the host if one is set.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged(propertyName)
        End Sub

        #End Region

    End Class
    #End Region
End Namespace
