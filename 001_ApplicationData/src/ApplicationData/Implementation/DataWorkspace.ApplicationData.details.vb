' Defines two Entity Framework entity classes, Labor and Labor01, with the same scalar columns,
' one link to an MWST, one link to a Subtotal and a collection of child rows. Each scalar setter
' reports its change to Entity Framework through ReportPropertyChanging and ReportPropertyChanged.
' The overridden OnPropertyChanged then forwards every such report to a host object, once
' Initialize has stored one. Navigation properties read and write through the entity's
' RelationshipManager, using a relationship name and role that must match the
' EdmRelationshipNavigationProperty attribute. A second, private set of properties implements each
' class's DetailsClass.IImplementation by forwarding to the public properties, so interface
' callers go through the same notification path.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ApplicationData.Implementation

    ''' <summary>
    ''' Entity mapped to the Labor type of the LightSwitchApplication model. DataContract with
    ''' IsReference set makes the data contract serializer keep object identity, so an entity
    ''' reached twice through relationships is written once and referenced after that.
    ''' </summary>
    <Serializable>
    <DataContract(IsReference:=True)>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Labor")>
    <DebuggerNonUserCode>
    Public Class Labor
        Inherits EntityObject
        Implements LightSwitchApplication.Labor.DetailsClass.IImplementation

        ''' <summary>
        ''' Backing fields for the scalar properties. The class writes them only inside the matching
        ''' setters, which is what makes every stored change get reported.
        ''' </summary>
        Private _Id As Integer
        Private _RowVersion As Byte()
        Private _Erfassungscode As String
        Private _Laborcode As String
        Private _Leistung_D As String
        Private _Leistung_F As String
        Private _Leistung_I As String
        Private _Leistung_E As String
        Private _Tp_Position As String
        ''' <summary>
        ''' Held as Decimal, so the value keeps exact decimal digits instead of being rounded as
        ''' binary floating point.
        ''' </summary>
        Private _Tp_Fr_Proz As Decimal
        ''' <summary>
        ''' Integer columns paired with the MWST and Subtotal links. Besides the usual reports,
        ''' their setters tell the host that the matching navigation property changed.
        ''' </summary>
        Private _Table1Item_MWST As Integer
        Private _Table1Item_Subtotal As Integer

        ''' <summary>
        ''' Entity Framework needs a parameterless constructor to create instances when reading
        ''' rows. Fields start at 0 or Nothing, and no host is attached.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Entity key. Unlike every other setter here, this one does nothing when the new value
        ''' equals the current one, so assigning the same Id raises neither report.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Example: a new instance has _Id = 0, so CreateLabor(0, ...) leaves Id alone and
                ' raises no event, while CreateLabor(5, ...) reports Id changing from 0 to 5.
                If Not (_Id = value) Then
                    ' The Changing and Changed reports bracket the write, so change tracking sees
                    ' the old value on the first call and the new value on the second.
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not nullable in the model. The getter passes the field through
        ''' StructuralObject.GetValidValue instead of returning it directly. The setter reports a
        ''' change on every assignment, even when the same array is assigned again.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property RowVersion As Byte()
            Get
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property

        ''' <summary>
        ''' Marked not nullable in the model attribute. The setter itself applies no check and
        ''' reports every assignment, including one that repeats the current value.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember>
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

        ''' <summary>
        ''' Same rules as Erfassungscode: required in the model, no check in the setter, reported on
        ''' every assignment.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember>
        Public Property Laborcode As String
            Get
                Return _Laborcode
            End Get
            Set(value As String)
                ReportPropertyChanging("Laborcode")
                _Laborcode = value
                ReportPropertyChanged("Laborcode")
            End Set
        End Property

        ''' <summary>
        ''' The four Leistung_ columns are the only nullable strings in Labor. That is why
        ''' CreateLabor takes no parameter for them and leaves them Nothing.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember>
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

        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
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

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember>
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

        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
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
        ''' Tp_Position is not nullable, so unlike the Leistung_ columns it is one of CreateLabor's
        ''' parameters.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember>
        Public Property Tp_Position As String
            Get
                Return _Tp_Position
            End Get
            Set(value As String)
                ReportPropertyChanging("Tp_Position")
                _Tp_Position = value
                ReportPropertyChanged("Tp_Position")
            End Set
        End Property

        ''' <summary>
        ''' Required decimal column, set by CreateLabor and reported on every assignment.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Tp_Fr_Proz As Decimal
            Get
                Return _Tp_Fr_Proz
            End Get
            Set(value As Decimal)
                ReportPropertyChanging("Tp_Fr_Proz")
                _Tp_Fr_Proz = value
                ReportPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property

        ''' <summary>
        ''' After the normal Changing and Changed pair, OnTable1Item_MWSTChanged also notifies the
        ''' host under the name MWST. A host listener therefore receives Table1Item_MWST first and
        ''' MWST second.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember>
        Public Property Table1Item_MWST As Integer
            Get
                Return _Table1Item_MWST
            End Get
            Set(value As Integer)
                ReportPropertyChanging("Table1Item_MWST")
                _Table1Item_MWST = value
                ReportPropertyChanged("Table1Item_MWST")
                ' The extra notification runs after ReportPropertyChanged, so the new integer is
                ' already stored when MWST is announced to the host.
                OnTable1Item_MWSTChanged()
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Table1Item_MWST, with Subtotal as the extra name raised on the host.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Table1Item_Subtotal As Integer
            Get
                Return _Table1Item_Subtotal
            End Get
            Set(value As Integer)
                ReportPropertyChanging("Table1Item_Subtotal")
                _Table1Item_Subtotal = value
                ReportPropertyChanged("Table1Item_Subtotal")
                OnTable1Item_SubtotalChanged()
            End Set
        End Property

        ''' <summary>
        ''' The single related MWST is looked up on every get and set. The key joins the attribute's
        ''' namespace and relationship name: LightSwitchApplication plus Labor_MWST gives
        ''' LightSwitchApplication.Labor_MWST, with role MWST. Changing one string without the other
        ''' breaks the lookup. XmlIgnore and SoapIgnore keep the property out of XML and SOAP
        ''' serialization, while DataMember keeps it in data contract serialization.
        ''' </summary>
        <SoapIgnore>
        <XmlIgnore>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor_MWST", "MWST")>
        <DataMember>
        Public Property MWST As MWST
            Get
                ' Value is Nothing when no MWST is related or the reference has not been loaded.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Labor_MWST", "MWST").Value
            End Get
            Set(value As MWST)
                ' Assigning Nothing clears the link. Assigning an entity replaces any previous
                ' one, because the reference holds at most one.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Labor_MWST", "MWST").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference object itself, for loading or inspecting the link.
        ''' Browsable(False) hides it from property grids and designers.
        ''' </summary>
        <DataMember>
        <System.ComponentModel.Browsable(False)>
        Public Property MWSTReference As EntityReference(Of MWST)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Labor_MWST", "MWST")
            End Get
            Set(value As EntityReference(Of MWST))
                ' A Nothing assignment is ignored and the current reference stays. The
                ' relationship and role strings must match those used by MWST, or the two
                ' properties would address different ends.
                If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.Labor_MWST", "MWST", value)
            End Set
        End Property

        ''' <summary>
        ''' Same lookup scheme as MWST, under relationship Labor_Subtotal and role Subtotal.
        ''' Assigning Nothing clears the link.
        ''' </summary>
        <DataMember>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor_Subtotal", "Subtotal")>
        <SoapIgnore>
        <XmlIgnore>
        Public Property Subtotal As Subtotal
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Labor_Subtotal", "Subtotal").Value
            End Get
            Set(value As Subtotal)
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Labor_Subtotal", "Subtotal").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Reference counterpart of Subtotal. Like MWSTReference, it ignores a Nothing assignment.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        <DataMember>
        Public Property SubtotalReference As EntityReference(Of Subtotal)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Labor_Subtotal", "Subtotal")
            End Get
            Set(value As EntityReference(Of Subtotal))
                If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Subtotal)("LightSwitchApplication.Labor_Subtotal", "Subtotal", value)
            End Set
        End Property

        ''' <summary>
        ''' Collection side of the LaborChildSetItem_Labor relationship. The getter returns the
        ''' EntityCollection held by the relationship manager, so adding or removing items on it
        ''' changes the relationship.
        ''' </summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "LaborChildSetItem_Labor", "LaborChildSetItem")>
        <XmlIgnore>
        <DataMember>
        <SoapIgnore>
        Public Property LaborChildSetItem As EntityCollection(Of LaborChildSetItem)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LaborChildSetItem)("LightSwitchApplication.LaborChildSetItem_Labor", "LaborChildSetItem")
            End Get
            Set(value As EntityCollection(Of LaborChildSetItem))
                ' Nothing is ignored. Any other collection is handed to
                ' InitializeRelatedCollection under the same relationship and role the getter
                ' uses.
                If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LaborChildSetItem)("LightSwitchApplication.LaborChildSetItem_Labor", "LaborChildSetItem", value)
            End Set
        End Property

        #Region "IEntityImplementation members"

        ''' <summary>
        ''' Host supplied through Initialize. It stays Nothing until then, and every notification
        ''' path below checks for Nothing, so the entity also works unhosted, for example inside
        ''' CreateLabor.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        ''' <summary>
        ''' Stores the host without checking it. A later call replaces the earlier host, and passing
        ''' Nothing turns host notifications off again.
        ''' </summary>
        Private Sub Global_Microsoft_LightSwitch_Internal_IEntityImplementation_Initialize(host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        ''' <summary>
        ''' Returns the stored host, which is Nothing before Initialize.
        ''' </summary>
        Private ReadOnly Property Global_Microsoft_LightSwitch_Internal_IEntityImplementation_Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Every ReportPropertyChanged call in the scalar setters ends here. The base call runs
        ''' first so Entity Framework's own PropertyChanged listeners see the change, then the same
        ''' property name is forwarded to the host.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)

            ' Without a host, only Entity Framework's event carries the change.
            If Me.__host IsNot Nothing Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

        ''' <summary>
        ''' Builds a new entity with every non-nullable column set and the Leistung_ columns left
        ''' Nothing. Each assignment goes through its setter and is reported. No host is attached
        ''' yet, so the host notifications inside the setters do nothing.
        ''' </summary>
        Public Shared Function CreateLabor(id As Integer, rowVersion As Byte(), erfassungscode As String, laborcode As String, tp_Position As String, tp_Fr_Proz As Decimal, table1Item_MWST As Integer, table1Item_Subtotal As Integer) As Labor
            Dim newLabor As New Labor()
            newLabor.Id = id
            newLabor.RowVersion = rowVersion
            newLabor.Erfassungscode = erfassungscode
            newLabor.Laborcode = laborcode
            newLabor.Tp_Position = tp_Position
            newLabor.Tp_Fr_Proz = tp_Fr_Proz
            ' These two setters also call OnTable1Item_MWSTChanged and
            ' OnTable1Item_SubtotalChanged, which return at once here because __host is still
            ' Nothing.
            newLabor.Table1Item_MWST = table1Item_MWST
            newLabor.Table1Item_Subtotal = table1Item_Subtotal

            ' The entity is returned without being added to any context, so adding it is left to
            ' the caller.
            Return newLabor
        End Function

        ''' <summary>
        ''' Called only from the Table1Item_MWST setter. It raises MWST on the host directly, not
        ''' through OnPropertyChanged, so Entity Framework's own PropertyChanged event never carries
        ''' the name MWST from this path.
        ''' </summary>
        Private Sub OnTable1Item_MWSTChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("MWST")
            End If
        End Sub
        ''' <summary>
        ''' Subtotal counterpart, called only from the Table1Item_Subtotal setter and doing nothing
        ''' without a host.
        ''' </summary>
        Private Sub OnTable1Item_SubtotalChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("Subtotal")
            End If
        End Sub

        #End Region
        #Region "IImplementation Members"

            ''' <summary>
            ''' These members are private and reachable only through the interface. Each forwards to
            ''' the public property of the same name, so interface writes get the same change
            ''' reports, including Id's skip on equal values.
            ''' </summary>
            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Id As Integer Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Id
                Get
                    Return Me.Id
                End Get
                Set(value As Integer)
                    Me.Id = value
                End Set
            End Property

            ''' <summary>
            ''' Forwards to RowVersion, so reads go through GetValidValue and every write is
            ''' reported.
            ''' </summary>
            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.RowVersion
                Get
                    Return Me.RowVersion
                End Get
                Set(value As Byte())
                    Me.RowVersion = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Erfassungscode As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Erfassungscode
                Get
                    Return Me.Erfassungscode
                End Get
                Set(value As String)
                    Me.Erfassungscode = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Laborcode As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Laborcode
                Get
                    Return Me.Laborcode
                End Get
                Set(value As String)
                    Me.Laborcode = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Leistung_D As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_D
                Get
                    Return Me.Leistung_D
                End Get
                Set(value As String)
                    Me.Leistung_D = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Leistung_F As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_F
                Get
                    Return Me.Leistung_F
                End Get
                Set(value As String)
                    Me.Leistung_F = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Leistung_I As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_I
                Get
                    Return Me.Leistung_I
                End Get
                Set(value As String)
                    Me.Leistung_I = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Leistung_E As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Leistung_E
                Get
                    Return Me.Leistung_E
                End Get
                Set(value As String)
                    Me.Leistung_E = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Tp_Position As String Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Tp_Position
                Get
                    Return Me.Tp_Position
                End Get
                Set(value As String)
                    Me.Tp_Position = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Tp_Fr_Proz As Decimal Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Tp_Fr_Proz
                Get
                    Return Me.Tp_Fr_Proz
                End Get
                Set(value As Decimal)
                    Me.Tp_Fr_Proz = value
                End Set
            End Property

            ''' <summary>
            ''' The interface types the link as IEntityImplementation. CType narrows it to MWST,
            ''' throwing InvalidCastException when another entity type is passed, while Nothing
            ''' passes through and clears the link.
            ''' </summary>
            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_MWST As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.MWST
                Get
                    Return Me.MWST
                End Get
                Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                    Me.MWST = CType(value, MWST)
                    ' The host is told about MWST here because the public MWST setter contains no
                    ' host notification of its own.
                    If Me.__host IsNot Nothing Then
                        Me.__host.RaisePropertyChanged("MWST")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Same cast, assign and notify sequence as MWST, for the Subtotal link.
            ''' </summary>
            Private Property LightSwitchApplication_Labor_DetailsClass_IImplementation_Subtotal As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.Subtotal
                Get
                    Return Me.Subtotal
                End Get
                Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                    Me.Subtotal = CType(value, Subtotal)
                    If Me.__host IsNot Nothing Then
                        Me.__host.RaisePropertyChanged("Subtotal")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Read-only through the interface and typed as IEnumerable, so interface callers can
            ''' enumerate the children but have no setter to replace the collection.
            ''' </summary>
            Private ReadOnly Property LightSwitchApplication_Labor_DetailsClass_IImplementation_LaborChildSetItem() As IEnumerable Implements LightSwitchApplication.Labor.DetailsClass.IImplementation.LaborChildSetItem
                Get
                    Return Me.LaborChildSetItem
                End Get
            End Property

        #End Region
    End Class


    ''' <summary>
    ''' Entity for the Labor01 model type, with Labor's column set. It differs in four ways:
    ''' Leistung_D is not nullable, the link integers are named Labor01_MWST and Labor01_Subtotal,
    ''' the relationships are Labor01_MWST, Labor01_Subtotal and Labor01_LaborChild01, and the child
    ''' rows are LaborChild01 entities.
    ''' </summary>
    <Serializable>
    <DebuggerNonUserCode>
    <EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Labor01")>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <DataContract(IsReference:=True)>
    Public Class Labor01
        Inherits EntityObject
        Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation

        ''' <summary>
        ''' Backing fields, written only inside the property setters, so every change is reported.
        ''' </summary>
        Private _Id As Integer
        Private _RowVersion As Byte()
        Private _Erfassungscode As String
        Private _Laborcode As String
        Private _Leistung_D As String
        Private _Leistung_F As String
        Private _Leistung_I As String
        Private _Leistung_E As String
        Private _Tp_Position As String
        Private _Tp_Fr_Proz As Decimal
        ''' <summary>
        ''' Integer columns whose setters also notify the host under MWST and Subtotal.
        ''' </summary>
        Private _Labor01_MWST As Integer
        Private _Labor01_Subtotal As Integer

        ''' <summary>
        ''' Parameterless constructor so Entity Framework can create instances. It starts with
        ''' default values and no host.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Entity key. Its setter skips both reports when the value is unchanged.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
        Public Property Id As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Example: on a new instance, CreateLabor01(0, ...) leaves Id at 0 without any
                ' event, while 7 reports a change from 0 to 7.
                If Not (_Id = value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read through StructuralObject.GetValidValue. Every assignment is reported, even of the
        ''' same array.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property RowVersion As Byte()
            Get
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property

        ''' <summary>
        ''' Not nullable in the model, but the setter itself checks nothing.
        ''' </summary>
        <DataMember>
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

        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Laborcode As String
            Get
                Return _Laborcode
            End Get
            Set(value As String)
                ReportPropertyChanging("Laborcode")
                _Laborcode = value
                ReportPropertyChanged("Laborcode")
            End Set
        End Property

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember>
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

        ''' <summary>
        ''' Nullable, so CreateLabor01 leaves it Nothing.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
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

        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <DataMember>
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

        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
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

        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Tp_Position As String
            Get
                Return _Tp_Position
            End Get
            Set(value As String)
                ReportPropertyChanging("Tp_Position")
                _Tp_Position = value
                ReportPropertyChanged("Tp_Position")
            End Set
        End Property

        ''' <summary>
        ''' Required decimal column, set by CreateLabor01.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Tp_Fr_Proz As Decimal
            Get
                Return _Tp_Fr_Proz
            End Get
            Set(value As Decimal)
                ReportPropertyChanging("Tp_Fr_Proz")
                _Tp_Fr_Proz = value
                ReportPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property

        ''' <summary>
        ''' After the usual reports, OnLabor01_MWSTChanged tells the host that MWST changed too, so
        ''' the host sees Labor01_MWST first and then MWST.
        ''' </summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <DataMember>
        Public Property Labor01_MWST As Integer
            Get
                Return _Labor01_MWST
            End Get
            Set(value As Integer)
                ReportPropertyChanging("Labor01_MWST")
                _Labor01_MWST = value
                ReportPropertyChanged("Labor01_MWST")
                OnLabor01_MWSTChanged()
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with Subtotal as the extra name raised on the host.
        ''' </summary>
        <DataMember>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        Public Property Labor01_Subtotal As Integer
            Get
                Return _Labor01_Subtotal
            End Get
            Set(value As Integer)
                ReportPropertyChanging("Labor01_Subtotal")
                _Labor01_Subtotal = value
                ReportPropertyChanged("Labor01_Subtotal")
                OnLabor01_SubtotalChanged()
            End Set
        End Property

        ''' <summary>
        ''' The related MWST is found under LightSwitchApplication.Labor01_MWST with role MWST,
        ''' matching the attribute. This relationship is separate from Labor's Labor_MWST, so
        ''' linking one MWST from both classes goes through two different association names.
        ''' </summary>
        <DataMember>
        <XmlIgnore>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor01_MWST", "MWST")>
        <SoapIgnore>
        Public Property MWST As MWST
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Labor01_MWST", "MWST").Value
            End Get
            Set(value As MWST)
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Labor01_MWST", "MWST").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Reference object for Labor01_MWST. A Nothing assignment is ignored and the current
        ''' reference stays.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        <DataMember>
        Public Property MWSTReference As EntityReference(Of MWST)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Labor01_MWST", "MWST")
            End Get
            Set(value As EntityReference(Of MWST))
                If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.Labor01_MWST", "MWST", value)
            End Set
        End Property

        ''' <summary>
        ''' Related Subtotal under LightSwitchApplication.Labor01_Subtotal, role Subtotal. Assigning
        ''' Nothing clears it.
        ''' </summary>
        <DataMember>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor01_Subtotal", "Subtotal")>
        <SoapIgnore>
        <XmlIgnore>
        Public Property Subtotal As Subtotal
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Labor01_Subtotal", "Subtotal").Value
            End Get
            Set(value As Subtotal)
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Labor01_Subtotal", "Subtotal").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Reference counterpart of Subtotal, hidden from designers. Nothing is ignored.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        <DataMember>
        Public Property SubtotalReference As EntityReference(Of Subtotal)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Labor01_Subtotal", "Subtotal")
            End Get
            Set(value As EntityReference(Of Subtotal))
                If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Subtotal)("LightSwitchApplication.Labor01_Subtotal", "Subtotal", value)
            End Set
        End Property

        ''' <summary>
        ''' Child rows for relationship Labor01_LaborChild01, role LaborChild01. The property name
        ''' LaborChild01Collection differs from the role name; only the strings in the attribute and
        ''' in the lookup calls must agree.
        ''' </summary>
        <SoapIgnore>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor01_LaborChild01", "LaborChild01")>
        <DataMember>
        <XmlIgnore>
        Public Property LaborChild01Collection As EntityCollection(Of LaborChild01)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LaborChild01)("LightSwitchApplication.Labor01_LaborChild01", "LaborChild01")
            End Get
            Set(value As EntityCollection(Of LaborChild01))
                If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LaborChild01)("LightSwitchApplication.Labor01_LaborChild01", "LaborChild01", value)
            End Set
        End Property

        #Region "IEntityImplementation members"

        ''' <summary>
        ''' Host, Nothing until Initialize runs. Every notification below checks it before use.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        Private Sub Global_Microsoft_LightSwitch_Internal_IEntityImplementation_Initialize(host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        Private ReadOnly Property Global_Microsoft_LightSwitch_Internal_IEntityImplementation_Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Forwards every reported scalar change to the host, after the base class has raised
        ''' Entity Framework's own event.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)

            If Me.__host IsNot Nothing Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

        ''' <summary>
        ''' Sets the nine required values in order, leaving Leistung_F, Leistung_I and Leistung_E
        ''' Nothing. With no host attached, only Entity Framework's notifications fire during these
        ''' assignments.
        ''' </summary>
        Public Shared Function CreateLabor01(id As Integer, rowVersion As Byte(), erfassungscode As String, laborcode As String, leistung_D As String, tp_Position As String, tp_Fr_Proz As Decimal, labor01_MWST As Integer, labor01_Subtotal As Integer) As Labor01
            Dim newLabor01 As New Labor01()
            newLabor01.Id = id
            newLabor01.RowVersion = rowVersion
            newLabor01.Erfassungscode = erfassungscode
            newLabor01.Laborcode = laborcode
            newLabor01.Leistung_D = leistung_D
            newLabor01.Tp_Position = tp_Position
            newLabor01.Tp_Fr_Proz = tp_Fr_Proz
            ' These two setters also call OnLabor01_MWSTChanged and OnLabor01_SubtotalChanged,
            ' which do nothing here because __host is Nothing.
            newLabor01.Labor01_MWST = labor01_MWST
            newLabor01.Labor01_Subtotal = labor01_Subtotal

            Return newLabor01
        End Function

        ''' <summary>
        ''' Raised straight on the host, bypassing OnPropertyChanged, so Entity Framework's own
        ''' PropertyChanged event never carries the name MWST from this path.
        ''' </summary>
        Private Sub OnLabor01_MWSTChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("MWST")
            End If
        End Sub
        ''' <summary>
        ''' Subtotal counterpart, also doing nothing without a host.
        ''' </summary>
        Private Sub OnLabor01_SubtotalChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("Subtotal")
            End If
        End Sub

        #End Region
        #Region "IImplementation Members"

            ''' <summary>
            ''' Interface members forward to the public properties, so change reporting and Id's
            ''' equality check apply unchanged.
            ''' </summary>
            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Id As Integer Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Id
                Get
                    Return Me.Id
                End Get
                Set(value As Integer)
                    Me.Id = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.RowVersion
                Get
                    Return Me.RowVersion
                End Get
                Set(value As Byte())
                    Me.RowVersion = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Erfassungscode As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Erfassungscode
                Get
                    Return Me.Erfassungscode
                End Get
                Set(value As String)
                    Me.Erfassungscode = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Laborcode As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Laborcode
                Get
                    Return Me.Laborcode
                End Get
                Set(value As String)
                    Me.Laborcode = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Leistung_D As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_D
                Get
                    Return Me.Leistung_D
                End Get
                Set(value As String)
                    Me.Leistung_D = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Leistung_F As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_F
                Get
                    Return Me.Leistung_F
                End Get
                Set(value As String)
                    Me.Leistung_F = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Leistung_I As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_I
                Get
                    Return Me.Leistung_I
                End Get
                Set(value As String)
                    Me.Leistung_I = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Leistung_E As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Leistung_E
                Get
                    Return Me.Leistung_E
                End Get
                Set(value As String)
                    Me.Leistung_E = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Tp_Position As String Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Tp_Position
                Get
                    Return Me.Tp_Position
                End Get
                Set(value As String)
                    Me.Tp_Position = value
                End Set
            End Property

            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Tp_Fr_Proz As Decimal Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Tp_Fr_Proz
                Get
                    Return Me.Tp_Fr_Proz
                End Get
                Set(value As Decimal)
                    Me.Tp_Fr_Proz = value
                End Set
            End Property

            ''' <summary>
            ''' Casts the interface value to MWST, which throws InvalidCastException for any other
            ''' entity type and passes Nothing through to clear the link. It then notifies the host
            ''' itself, since the public MWST setter has no host call.
            ''' </summary>
            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_MWST As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.MWST
                Get
                    Return Me.MWST
                End Get
                Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                    Me.MWST = CType(value, MWST)
                    If Me.__host IsNot Nothing Then
                        Me.__host.RaisePropertyChanged("MWST")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Subtotal version of the same cast, assign and notify sequence.
            ''' </summary>
            Private Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_Subtotal As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.Subtotal
                Get
                    Return Me.Subtotal
                End Get
                Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                    Me.Subtotal = CType(value, Subtotal)
                    If Me.__host IsNot Nothing Then
                        Me.__host.RaisePropertyChanged("Subtotal")
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Children are exposed to interface callers only as a read-only IEnumerable.
            ''' </summary>
            Private ReadOnly Property LightSwitchApplication_Labor01_DetailsClass_IImplementation_LaborChild01Collection() As IEnumerable Implements LightSwitchApplication.Labor01.DetailsClass.IImplementation.LaborChild01Collection
                Get
                    Return Me.LaborChild01Collection
                End Get
            End Property

        #End Region
    End Class


End Namespace
