' Defines the entity class for LaborChildSetItem rows, with the same structure as the other entity
' classes here. Scalar setters bracket each write with ReportPropertyChanging and
' ReportPropertyChanged, and the same values are exposed to LightSwitch through private
' IImplementation members. A host given in Initialize receives every notification that reaches
' OnPropertyChanged. Three of the text columns and the parent key are nullable, so the factory
' takes only the required columns. The link to a parent Labor is held twice: as the nullable
' integer LaborChild01_Labor01 and as the Labor navigation property. Changing the integer also
' notifies the host under the name Labor.
Namespace ApplicationData.Implementation

    #Region "Entity Class"
    ''' <summary>
    ''' Entity mapped to the LaborChildSetItem type in the LightSwitchApplication model. It uses
    ''' IsReference serialization so shared instances keep their identity.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Serializable()>
    <Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="LaborChildSetItem"),
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Class LaborChildSetItem
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation

        #Region "Factory Method"
        ''' <summary>
        ''' Create a new LaborChildSetItem object.
        ''' </summary>
        Public Shared Function CreateLaborChildSetItem(id As Global.System.Int32, rowVersion As Global.System.[Byte](), erfassungscode As Global.System.[String], laborcode As Global.System.[String], leistung_D As Global.System.[String]) As LaborChildSetItem
            ' Only the columns marked IsNullable:=False are parameters. Leistung_F, Leistung_I,
            ' Leistung_E and LaborChild01_Labor01 keep their default of Nothing until set. The new
            ' object has no parent and no host.
            Dim entity As New LaborChildSetItem()
            entity.Id = id
            entity.RowVersion = rowVersion
            entity.Erfassungscode = erfassungscode
            entity.Laborcode = laborcode
            entity.Leistung_D = leistung_D
            Return entity
        End Function

        #End Region

        #Region "Simple Properties"

        ''' <summary>
        ''' Entity key property.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id As Global.System.Int32
            Get
                Return _Id
            End Get
            Set(value As Global.System.Int32)

                ' The key setter skips both reports when the value is unchanged. Setting Id from 3
                ' to 3 is silent, while setting it from 3 to 4 reports Changing, writes the field,
                ' then reports Changed.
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
                ' The getter reads through StructuralObject.GetValidValue, not the raw field. The
                ' setter stores the array it is given.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Global.System.[Byte]())

                ' The setter reports unconditionally, so reassigning an equal array still raises
                ' both notifications.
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
        ''' Optional column, marked IsNullable:=True. Nothing is a valid stored value, and the
        ''' factory never sets it.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Leistung_F As Global.System.[String]
            Get
                Return _Leistung_F
            End Get
            Set(value As Global.System.[String])

                Me.ReportPropertyChanging("Leistung_F")
                _Leistung_F = value
                Me.ReportPropertyChanged("Leistung_F")
            End Set
        End Property
        Private _Leistung_F As Global.System.[String]

        ''' <summary>
        ''' Optional column with the same rules as Leistung_F: it may be Nothing and is not a
        ''' factory parameter.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Leistung_I As Global.System.[String]
            Get
                Return _Leistung_I
            End Get
            Set(value As Global.System.[String])

                Me.ReportPropertyChanging("Leistung_I")
                _Leistung_I = value
                Me.ReportPropertyChanged("Leistung_I")
            End Set
        End Property
        Private _Leistung_I As Global.System.[String]

        ''' <summary>
        ''' Optional column, likewise nullable and set only after creation.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property Leistung_E As Global.System.[String]
            Get
                Return _Leistung_E
            End Get
            Set(value As Global.System.[String])

                Me.ReportPropertyChanging("Leistung_E")
                _Leistung_E = value
                Me.ReportPropertyChanged("Leistung_E")
            End Set
        End Property
        Private _Leistung_E As Global.System.[String]

        ''' <summary>
        ''' Nullable parent key. A value of Nothing means the row has no parent Labor. Unlike the
        ''' other setters, this one also raises a notification for the navigation property.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
        Public Property LaborChild01_Labor01 As Global.System.Nullable(Of Global.System.Int32)
            Get
                Return _LaborChild01_Labor01
            End Get
            Set(value As Global.System.Nullable(Of Global.System.Int32))

                Me.ReportPropertyChanging("LaborChild01_Labor01")
                _LaborChild01_Labor01 = value
                Me.ReportPropertyChanged("LaborChild01_Labor01")
                ' Called after the column's own Changed report, so host listeners see the key
                ' change first and then the Labor notification.
                Me.OnLaborChild01_Labor01Changed()
            End Set
        End Property
        Private _LaborChild01_Labor01 As Global.System.Nullable(Of Global.System.Int32)
        Private Sub OnLaborChild01_Labor01Changed()
            ' Uses the navigation name Labor, not the column name, so bindings on the parent
            ' refresh when only the key changes. Without a host this does nothing.
            If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged("Labor")
        End Sub
        ''' <summary>
        ''' Untyped access to the parent for LightSwitch. DirectCast makes a non-Labor value throw
        ''' InvalidCastException, while Nothing clears the link. The host is notified about Labor
        ''' after the assignment.
        ''' </summary>
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Labor As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Labor
            Get
                Return Me.Labor
            End Get
            Set(ByVal value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Labor = DirectCast(value, Labor)
                If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged("Labor")
            End Set
        End Property

        #End Region

        #Region "Navigation Properties"

        ''' <summary>
        ''' The relationship name and role strings must agree with this attribute and the model. The
        ''' getter returns Nothing when there is no parent.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "LaborChildSetItem_Labor", "Labor")>
        Public Property Labor As Labor
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Labor)("LightSwitchApplication.LaborChildSetItem_Labor", "Labor").Value
            End Get
            Set(value As Labor)

                ' Writing Value through the relationship manager attaches or detaches the parent
                ' in the framework's relationship tracking. Nothing detaches it.
                DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Labor)("LightSwitchApplication.LaborChildSetItem_Labor", "Labor").Value = value

            End Set
        End Property

        ''' <summary>
        ''' The raw EntityReference for the parent, kept out of property browsers.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.ComponentModel.Browsable(False)>
        Public Property LaborReference As Global.System.Data.Objects.DataClasses.EntityReference(Of Labor)
            Get
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Labor)("LightSwitchApplication.LaborChildSetItem_Labor", "Labor")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityReference(Of Labor))
                ' A Nothing value leaves the current reference untouched. Any other value is
                ' adopted through InitializeRelatedReference under the relationship name and role
                ' that Labor uses.
                If value IsNot Nothing Then

                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Labor)("LightSwitchApplication.LaborChildSetItem_Labor", "Labor", value)
                End If

            End Set
        End Property

        #End Region

        #Region "Interface Property Implementations"

        ''' <summary>
        ''' The interface members forward to the public properties, so LightSwitch edits go through
        ''' the same change reporting and key comparison as direct edits.
        ''' </summary>
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Id As Integer Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As Integer)
                Id = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_RowVersion As Byte() Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As Byte())
                RowVersion = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Erfassungscode As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Erfassungscode
            End Get
            Set(ByVal value As String)
                Erfassungscode = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Laborcode As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Laborcode
            Get
                Return Laborcode
            End Get
            Set(ByVal value As String)
                Laborcode = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Leistung_D As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_D
            Get
                Return Leistung_D
            End Get
            Set(ByVal value As String)
                Leistung_D = value
            End Set
        End Property
        ''' <summary>
        ''' The nullable columns pass Nothing through unchanged in both directions.
        ''' </summary>
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Leistung_F As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_F
            Get
                Return Leistung_F
            End Get
            Set(ByVal value As String)
                Leistung_F = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Leistung_I As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_I
            Get
                Return Leistung_I
            End Get
            Set(ByVal value As String)
                Leistung_I = value
            End Set
        End Property
        Private Property LightSwitchApplication_LaborChildSetItem_IImplementation_Leistung_E As String Implements LightSwitchApplication.LaborChildSetItem.DetailsClass.IImplementation.Leistung_E
            Get
                Return Leistung_E
            End Get
            Set(ByVal value As String)
                Leistung_E = value
            End Set
        End Property

        #End Region

        #Region "EntityImplementation Property"

        ''' <summary>
        ''' Nothing until Initialize supplies a host. Every host call in this class checks for
        ''' Nothing first.
        ''' </summary>
        Private ReadOnly Property __Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return _Host
            End Get
        End Property
        Private _Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        ''' <summary>
        ''' Keeps the host so that later property changes can be forwarded to LightSwitch.
        ''' </summary>
        Private Sub Initialize(host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            _Host = host
        End Sub

        #End Region

        #Region "OnPropertyChanged Override"

        ''' <summary>
        ''' The base is notified first, then the host receives the same property name. Before
        ''' Initialize, only the base notification happens.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If Me.__Host IsNot Nothing Then Me.__Host.RaisePropertyChanged(propertyName)
        End Sub

        #End Region

    End Class
    #End Region
End Namespace
