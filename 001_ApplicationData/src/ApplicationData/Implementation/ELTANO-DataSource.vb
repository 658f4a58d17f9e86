' Maps three Entity Framework entities, TarifChildSetItem, TarifSetItem and Zahlungskonditionen,
' onto LightSwitch's entity implementation contract, so LightSwitch reads and writes their data
' through objects that EF tracks. Each class keeps its scalar columns in private fields. Their
' setters report each edit to EF, and an overridden OnPropertyChanged passes every reported name
' on to a LightSwitch host once Initialize has supplied one. Navigation properties go through EF's
' RelationshipManager by relationship and role name. TarifChildSetItem_TarifSetItem links each
' child row to its TarifSetItem parent and to that parent's child collection. Setters of the
' integer columns tied to a navigation also raise the navigation's name on the host, so listeners
' of either view hear about the same edit.
Namespace ApplicationData.Implementation
    
    ''' <summary>
    ''' Maps this class to the conceptual-model entity type
    ''' LightSwitchApplication.TarifChildSetItem; the name in EdmEntityType must match the model, or
    ''' EF cannot materialize rows into this class. IsReference:=true on the data contract makes
    ''' serialization keep object identity, so a child and its parent's child collection, which
    ''' refer to each other, are written as references and do not recurse without end.
    ''' </summary>
    <System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="TarifChildSetItem"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class TarifChildSetItem
        Inherits System.Data.Objects.DataClasses.EntityObject
        Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation
        
        #Region "Factory Method"
        
        '''<summary>
        ''' Create a new TarifChildSetItem object.
        '''</summary>
        Public Shared Function CreateTarifChildSetItem(id As Global.System.Int32, rowVersion As Global.System.Byte(), erfassungscode As Global.System.String, tarifcode As Global.System.String, leistung_D As Global.System.String, typ As Global.System.String) As TarifChildSetItem
            ' Sets only the columns the model marks non-nullable. Leistung_F, Leistung_I,
            ' Leistung_E and TarifChild01_Tarif01 stay Nothing, so a child built here has no
            ' parent until TarifID or TarifChild01_Tarif01 is set. No host exists on a new object,
            ' so the notifications raised by these setters reach EF's own event only.
            Dim childItem As New TarifChildSetItem()
            ' Id starts at 0, and its setter ignores an equal value. Passing id 0 here therefore
            ' raises no change report at all, while an id of 12 reports Id as changing from 0 to
            ' 12.
            childItem.Id = id
            childItem.RowVersion = rowVersion
            childItem.Erfassungscode = erfassungscode
            childItem.Tarifcode = tarifcode
            childItem.Leistung_D = leistung_D
            childItem.Typ = typ
            Return childItem
        End Function
        
        #End Region
        
        #Region "Primitive Properties"
        
        '''<summary>
        ''' No Documentation on Entity Property Id.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Global.System.Int32
            Get
                Return Me._Id
            End Get
            Set
                ' The equality guard stops an unchanged key from being reported. On an attached
                ' entity EF rejects changes to key properties, so reassigning the same Id stays
                ' harmless. Only Id has this guard; every other setter in this class reports even
                ' when the value does not change.
                If (Me._Id <> value) Then
                    ' ReportPropertyChanging has to come before the field write, so that EF can
                    ' take the old value before ReportPropertyChanged marks the property as
                    ' modified.
                    Me.ReportPropertyChanging("Id")
                    Me._Id = Value
                    ' ReportPropertyChanged ends in OnPropertyChanged, which is overridden near
                    ' the end of this class to relay "Id" to the LightSwitch host as well.
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Backing value for the entity key; 0 until assigned, and the setter's guard compares
        ''' against it.
        ''' </summary>
        Private _Id As Global.System.Int32
        
        '''<summary>
        ''' No Documentation on Entity Property RowVersion.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowVersion() As Global.System.Byte()
            Get
                ' RowVersion is a required binary column that the factory fills from its
                ' rowVersion argument. The getter passes the stored array through
                ' StructuralObject.GetValidValue and does not hand out the field directly.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set
                ' There is no equality check here, so assigning any array, even the one already
                ' held, reports RowVersion as changed and marks it modified for EF.
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = Value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Global.System.Byte()
        
        '''<summary>
        ''' No Documentation on Entity Property Erfassungscode.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Erfassungscode() As Global.System.String
            Get
                Return Me._Erfassungscode
            End Get
            Set
                ' Erfassungscode and the string setters that follow share one fixed order: report
                ' changing, store, report changed. This order is what lets EF record the edit and
                ' the host hear about it.
                Me.ReportPropertyChanging("Erfassungscode")
                Me._Erfassungscode = Value
                Me.ReportPropertyChanged("Erfassungscode")
            End Set
        End Property
        Private _Erfassungscode As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Tarifcode.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tarifcode() As Global.System.String
            Get
                Return Me._Tarifcode
            End Get
            Set
                Me.ReportPropertyChanging("Tarifcode")
                Me._Tarifcode = Value
                Me.ReportPropertyChanged("Tarifcode")
            End Set
        End Property
        Private _Tarifcode As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_D.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_D() As Global.System.String
            Get
                Return Me._Leistung_D
            End Get
            Set
                ' Leistung_D is required and set by the factory. Its three siblings below,
                ' Leistung_F, Leistung_I and Leistung_E, are nullable and left out of the factory.
                Me.ReportPropertyChanging("Leistung_D")
                Me._Leistung_D = Value
                Me.ReportPropertyChanged("Leistung_D")
            End Set
        End Property
        Private _Leistung_D As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_F.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_F() As Global.System.String
            Get
                ' Marked IsNullable:=true, so Nothing is a valid stored state for this column, and
                ' a child created through CreateTarifChildSetItem keeps it.
                Return Me._Leistung_F
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_F")
                Me._Leistung_F = Value
                Me.ReportPropertyChanged("Leistung_F")
            End Set
        End Property
        Private _Leistung_F As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_I.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_I() As Global.System.String
            Get
                Return Me._Leistung_I
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_I")
                Me._Leistung_I = Value
                Me.ReportPropertyChanged("Leistung_I")
            End Set
        End Property
        Private _Leistung_I As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_E.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_E() As Global.System.String
            Get
                Return Me._Leistung_E
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_E")
                Me._Leistung_E = Value
                Me.ReportPropertyChanged("Leistung_E")
            End Set
        End Property
        Private _Leistung_E As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Typ.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Typ() As Global.System.String
            Get
                Return Me._Typ
            End Get
            Set
                ' Typ is the last required column that the factory fills for a child row; like the
                ' other strings, it is reported on every assignment.
                Me.ReportPropertyChanging("Typ")
                Me._Typ = Value
                Me.ReportPropertyChanged("Typ")
            End Set
        End Property
        Private _Typ As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property TarifChild01_Tarif01.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TarifChild01_Tarif01() As Global.System.Nullable(Of Global.System.Int32)
            Get
                Return Me._TarifChild01_Tarif01
            End Get
            Set
                ' A nullable integer whose setter, besides the usual EF reports, tells the host
                ' that TarifID changed. Host listeners of the navigation therefore hear about an
                ' edit made only to this value. Nothing is accepted and stored as is.
                Me.ReportPropertyChanging("TarifChild01_Tarif01")
                Me._TarifChild01_Tarif01 = Value
                Me.ReportPropertyChanged("TarifChild01_Tarif01")
                ' Runs after ReportPropertyChanged, so the host first receives
                ' TarifChild01_Tarif01 from OnPropertyChanged and then TarifID, in that order.
                Me.OnTarifChild01_Tarif01Changed()
            End Set
        End Property
        Private _TarifChild01_Tarif01 As Global.System.Nullable(Of Global.System.Int32)
        
        #End Region
        
        #Region "Navigation Properties"
        
        '''<summary>
        ''' No Documentation on Entity Property TarifID.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "TarifChildSetItem_TarifSetItem", "TarifSetItem"),  _
         Global.System.Runtime.Serialization.DataMemberAttribute(),  _
         Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
         Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TarifID() As Global.ApplicationData.Implementation.TarifSetItem
            Get
                ' Finds the EntityReference by the full relationship name and the target role
                ' TarifSetItem. Value is the related parent, or Nothing when no TarifSetItem is
                ' related.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.TarifSetItem)("LightSwitchApplication.TarifChildSetItem_TarifSetItem", "TarifSetItem").Value
            End Get
            Set
                ' Assigning Value changes the relationship inside EF, so the child also shows up
                ' in, or leaves, the parent's TarifChildSetItem collection. Assigning Nothing
                ' removes the relationship. This path does not raise TarifID on the host; the
                ' interface setter further down does that.
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.TarifSetItem)("LightSwitchApplication.TarifChildSetItem_TarifSetItem", "TarifSetItem").Value = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the raw EntityReference, for example to load the parent or read its key.
        ''' Browsable(false) hides it from designer property grids, while DataMember keeps it in
        ''' data-contract serialization.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TarifIDReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Global.ApplicationData.Implementation.TarifSetItem)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.TarifSetItem)("LightSwitchApplication.TarifChildSetItem_TarifSetItem", "TarifSetItem")
            End Get
            Set
                ' A Nothing assignment is ignored and does not clear the relationship. A
                ' non-Nothing reference is taken over through InitializeRelatedReference, the EF
                ' method for attaching a reference that arrived by deserialization.
                If (Not (Value) Is Nothing) Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.ApplicationData.Implementation.TarifSetItem)("LightSwitchApplication.TarifChildSetItem_TarifSetItem", "TarifSetItem", Value)
                End If
            End Set
        End Property
        
        #End Region
        
        #Region "LightSwitch implementation"
        
        ''' <summary>
        ''' The IImplementation members from here on are explicit interface implementations through
        ''' which LightSwitch reads and writes. Each one forwards to the public EF property, so
        ''' change reporting and host notification run the same way whichever side makes the edit.
        ''' </summary>
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Id As Integer Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards without conversion; setting through the interface reports RowVersion exactly as
        ''' a direct assignment does.
        ''' </summary>
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Erfassungscode As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set
                Me.Erfassungscode = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Tarifcode As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Tarifcode
            Get
                Return Me.Tarifcode
            End Get
            Set
                Me.Tarifcode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards to the public setter, so a LightSwitch edit of Leistung_D is recorded by EF and
        ''' echoed back to the host through OnPropertyChanged.
        ''' </summary>
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Leistung_D As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set
                Me.Leistung_D = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Leistung_F As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set
                Me.Leistung_F = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Leistung_I As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set
                Me.Leistung_I = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Leistung_E As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set
                Me.Leistung_E = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_Typ As String Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.Typ
            Get
                Return Me.Typ
            End Get
            Set
                Me.Typ = value
            End Set
        End Property
        
        ''' <summary>
        ''' The interface types the navigation as IEntityImplementation, so the setter casts it back
        ''' to TarifSetItem. An implementation of any other entity type throws InvalidCastException
        ''' at the cast, while Nothing passes through and clears the parent.
        ''' </summary>
        Private Property ApplicationData_Implementation_TarifChildSetItem_DetailsClass_IImplementation_TarifID As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.TarifChildSetItem.DetailsClass.IImplementation.TarifID
            Get
                Return Me.TarifID
            End Get
            Set
                Me.TarifID = CType(value,Global.ApplicationData.Implementation.TarifSetItem)
                ' Assigning a navigation goes through EF's relationship machinery, not
                ' ReportPropertyChanged, so OnPropertyChanged does not run for it; the host is
                ' told about TarifID here instead.
                If Not (Me.__host Is Nothing) Then
                    Me.__host.RaisePropertyChanged("TarifID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Keeps the host's view of TarifID in step when only the integer column changes, for
        ''' example from 5 to 7 or from 7 to Nothing, without the navigation property being
        ''' assigned.
        ''' </summary>
        Private Sub OnTarifChild01_Tarif01Changed()
            If Not (Me.__host Is Nothing) Then
                Me.__host.RaisePropertyChanged("TarifID")
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the host stored by Initialize, or Nothing before Initialize has run.
        ''' </summary>
        Private ReadOnly Property Microsoft_LightSwitch_Internal_IEntityImplementation_Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property
        
        ''' <summary>
        ''' The host has to be supplied before any notification can reach LightSwitch, because every
        ''' host call in this class is skipped while __host is Nothing. A later call replaces the
        ''' earlier host.
        ''' </summary>
        Private Sub Microsoft_LightSwitch_Internal_IEntityImplementation_Initialize(ByVal host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        
        ''' <summary>
        ''' Runs for every ReportPropertyChanged. The base call keeps EF's own PropertyChanged
        ''' event, and then the same name goes to the host, so one edit of Leistung_F raises
        ''' Leistung_F in both places.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If Not (Me.__host Is Nothing) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub
        
        ''' <summary>
        ''' Shared by every member in this class that notifies the host; it has no EdmScalarProperty
        ''' or DataMember attribute, so it is not part of the EF model or the data contract.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        
        #End Region
    End Class
    
    ''' <summary>
    ''' Maps to entity type LightSwitchApplication.TarifSetItem. It is the parent side of
    ''' TarifChildSetItem_TarifSetItem and holds references to one Subtotal and one MWST. Each
    ''' reference is paired with a non-nullable integer column whose setter also notifies the host
    ''' under the navigation's name.
    ''' </summary>
    <System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="TarifSetItem"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class TarifSetItem
        Inherits System.Data.Objects.DataClasses.EntityObject
        Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation
        
        #Region "Factory Method"
        
        '''<summary>
        ''' Create a new TarifSetItem object.
        '''</summary>
        Public Shared Function CreateTarifSetItem(id As Global.System.Int32, rowVersion As Global.System.Byte(), erfassungscode As Global.System.String, tarifcode As Global.System.String, leistung_D As Global.System.String, tp_Position As Global.System.String, tp_Fr_Proz As Global.System.Decimal, tarif01_Subtotal As Global.System.Int32, tarif01_MWST As Global.System.Int32) As TarifSetItem
            ' Every non-nullable column is a parameter here, including Tarif01_Subtotal and
            ' Tarif01_MWST. Unlike the child's nullable TarifChild01_Tarif01, both are plain Int32
            ' with no empty state, so the caller must give a value for each.
            Dim tarifItem As New TarifSetItem()
            tarifItem.Id = id
            tarifItem.RowVersion = rowVersion
            tarifItem.Erfassungscode = erfassungscode
            tarifItem.Tarifcode = tarifcode
            tarifItem.Leistung_D = leistung_D
            tarifItem.Tp_Position = tp_Position
            ' Tp_Fr_Proz is a Decimal and is stored as given, with no rounding or range check in
            ' this class.
            tarifItem.Tp_Fr_Proz = tp_Fr_Proz
            ' Tarif01_Subtotal and Tarif01_MWST also try to notify the host of Subtotal and MWST,
            ' but __host is still Nothing on a new object, so those extra calls do nothing.
            tarifItem.Tarif01_Subtotal = tarif01_Subtotal
            tarifItem.Tarif01_MWST = tarif01_MWST
            Return tarifItem
        End Function
        
        #End Region
        
        #Region "Primitive Properties"
        
        '''<summary>
        ''' No Documentation on Entity Property Id.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Global.System.Int32
            Get
                Return Me._Id
            End Get
            Set
                ' The same equality guard as the child's Id: only a value different from the
                ' current one is reported, which avoids a key-change report on reassignment.
                If (Me._Id <> value) Then
                    Me.ReportPropertyChanging("Id")
                    Me._Id = Value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Global.System.Int32
        
        '''<summary>
        ''' No Documentation on Entity Property RowVersion.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowVersion() As Global.System.Byte()
            Get
                ' Binary value read through GetValidValue, the same accessor pattern as the other
                ' two entities use for RowVersion.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = Value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Global.System.Byte()
        
        '''<summary>
        ''' No Documentation on Entity Property Erfassungscode.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Erfassungscode() As Global.System.String
            Get
                Return Me._Erfassungscode
            End Get
            Set
                Me.ReportPropertyChanging("Erfassungscode")
                Me._Erfassungscode = Value
                Me.ReportPropertyChanged("Erfassungscode")
            End Set
        End Property
        Private _Erfassungscode As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Tarifcode.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tarifcode() As Global.System.String
            Get
                Return Me._Tarifcode
            End Get
            Set
                Me.ReportPropertyChanging("Tarifcode")
                Me._Tarifcode = Value
                Me.ReportPropertyChanged("Tarifcode")
            End Set
        End Property
        Private _Tarifcode As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_D.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_D() As Global.System.String
            Get
                Return Me._Leistung_D
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_D")
                Me._Leistung_D = Value
                Me.ReportPropertyChanged("Leistung_D")
            End Set
        End Property
        Private _Leistung_D As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_F.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_F() As Global.System.String
            Get
                Return Me._Leistung_F
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_F")
                Me._Leistung_F = Value
                Me.ReportPropertyChanged("Leistung_F")
            End Set
        End Property
        Private _Leistung_F As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_I.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_I() As Global.System.String
            Get
                Return Me._Leistung_I
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_I")
                Me._Leistung_I = Value
                Me.ReportPropertyChanged("Leistung_I")
            End Set
        End Property
        Private _Leistung_I As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Leistung_E.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Leistung_E() As Global.System.String
            Get
                Return Me._Leistung_E
            End Get
            Set
                Me.ReportPropertyChanging("Leistung_E")
                Me._Leistung_E = Value
                Me.ReportPropertyChanged("Leistung_E")
            End Set
        End Property
        Private _Leistung_E As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Tp_Position.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tp_Position() As Global.System.String
            Get
                ' Required string filled by the factory; this class places no format or length
                ' rule on it.
                Return Me._Tp_Position
            End Get
            Set
                Me.ReportPropertyChanging("Tp_Position")
                Me._Tp_Position = Value
                Me.ReportPropertyChanged("Tp_Position")
            End Set
        End Property
        Private _Tp_Position As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Tp_Fr_Proz.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tp_Fr_Proz() As Global.System.Decimal
            Get
                Return Me._Tp_Fr_Proz
            End Get
            Set
                ' Decimal keeps decimal fractions exactly, so a value such as 0.1 is stored as
                ' entered and not as a binary approximation.
                Me.ReportPropertyChanging("Tp_Fr_Proz")
                Me._Tp_Fr_Proz = Value
                Me.ReportPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property
        Private _Tp_Fr_Proz As Global.System.Decimal
        
        '''<summary>
        ''' No Documentation on Entity Property Tarif01_Subtotal.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tarif01_Subtotal() As Global.System.Int32
            Get
                Return Me._Tarif01_Subtotal
            End Get
            Set
                ' The integer paired with the Subtotal navigation. A change from 3 to 4 produces a
                ' Tarif01_Subtotal notification through ReportPropertyChanged, followed by
                ' Subtotal from OnTarif01_SubtotalChanged.
                Me.ReportPropertyChanging("Tarif01_Subtotal")
                Me._Tarif01_Subtotal = Value
                Me.ReportPropertyChanged("Tarif01_Subtotal")
                Me.OnTarif01_SubtotalChanged()
            End Set
        End Property
        Private _Tarif01_Subtotal As Global.System.Int32
        
        '''<summary>
        ''' No Documentation on Entity Property Tarif01_MWST.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tarif01_MWST() As Global.System.Int32
            Get
                Return Me._Tarif01_MWST
            End Get
            Set
                ' Mirrors Tarif01_Subtotal for the MWST navigation: EF hears Tarif01_MWST first,
                ' and then the host is told MWST changed.
                Me.ReportPropertyChanging("Tarif01_MWST")
                Me._Tarif01_MWST = Value
                Me.ReportPropertyChanged("Tarif01_MWST")
                Me.OnTarif01_MWSTChanged()
            End Set
        End Property
        Private _Tarif01_MWST As Global.System.Int32
        
        #End Region
        
        #Region "Navigation Properties"
        
        '''<summary>
        ''' No Documentation on Entity Property Subtotal.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "TarifSetItem_Subtotal", "Subtotal"),  _
         Global.System.Runtime.Serialization.DataMemberAttribute(),  _
         Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
         Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property Subtotal() As Global.ApplicationData.Implementation.Subtotal
            Get
                ' Reference to the single Subtotal on the TarifSetItem_Subtotal relationship,
                ' found by relationship and role name; Value is Nothing when none is related.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.Subtotal)("LightSwitchApplication.TarifSetItem_Subtotal", "Subtotal").Value
            End Get
            Set
                ' Assigning a Subtotal or Nothing changes the relationship in EF; this path itself
                ' sends nothing to the host.
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.Subtotal)("LightSwitchApplication.TarifSetItem_Subtotal", "Subtotal").Value = Value
            End Set
        End Property
        
        <Global.System.ComponentModel.BrowsableAttribute(false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SubtotalReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Global.ApplicationData.Implementation.Subtotal)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.Subtotal)("LightSwitchApplication.TarifSetItem_Subtotal", "Subtotal")
            End Get
            Set
                ' As with TarifIDReference, a Nothing assignment is ignored, and a supplied
                ' reference is adopted through InitializeRelatedReference.
                If (Not (Value) Is Nothing) Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.ApplicationData.Implementation.Subtotal)("LightSwitchApplication.TarifSetItem_Subtotal", "Subtotal", Value)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' No Documentation on Entity Property MWST.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "TarifSetItem_MWST", "MWST"),  _
         Global.System.Runtime.Serialization.DataMemberAttribute(),  _
         Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
         Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property MWST() As Global.ApplicationData.Implementation.MWST
            Get
                ' Reference to the single MWST on the TarifSetItem_MWST relationship, built the
                ' same way as Subtotal.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.MWST)("LightSwitchApplication.TarifSetItem_MWST", "MWST").Value
            End Get
            Set
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.MWST)("LightSwitchApplication.TarifSetItem_MWST", "MWST").Value = Value
            End Set
        End Property
        
        <Global.System.ComponentModel.BrowsableAttribute(false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MWSTReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of Global.ApplicationData.Implementation.MWST)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.ApplicationData.Implementation.MWST)("LightSwitchApplication.TarifSetItem_MWST", "MWST")
            End Get
            Set
                If (Not (Value) Is Nothing) Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.ApplicationData.Implementation.MWST)("LightSwitchApplication.TarifSetItem_MWST", "MWST", Value)
                End If
            End Set
        End Property
        
        '''<summary>
        ''' No Documentation on Entity Property TarifChildSetItem.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "TarifChildSetItem_TarifSetItem", "TarifChildSetItem"),  _
         Global.System.Runtime.Serialization.DataMemberAttribute(),  _
         Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
         Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TarifChildSetItem() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Global.ApplicationData.Implementation.TarifChildSetItem)
            Get
                ' GetRelatedCollection returns the live EntityCollection for the TarifChildSetItem
                ' role. Adding or removing a child here changes that child's TarifID through EF's
                ' relationship fixup, and the reverse also holds.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Global.ApplicationData.Implementation.TarifChildSetItem)("LightSwitchApplication.TarifChildSetItem_TarifSetItem", "TarifChildSetItem")
            End Get
            Set
                ' A Nothing assignment leaves the existing collection untouched; a non-Nothing
                ' collection is taken over through InitializeRelatedCollection, the path used for
                ' deserialized collections.
                If (Not (Value) Is Nothing) Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Global.ApplicationData.Implementation.TarifChildSetItem)("LightSwitchApplication.TarifChildSetItem_TarifSetItem", "TarifChildSetItem", Value)
                End If
            End Set
        End Property
        
        #End Region
        
        #Region "LightSwitch implementation"
        
        ''' <summary>
        ''' The forwarding members below let LightSwitch edit this entity through IImplementation,
        ''' while the public properties keep doing all change reporting.
        ''' </summary>
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Id As Integer Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Erfassungscode As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set
                Me.Erfassungscode = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Tarifcode As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Tarifcode
            Get
                Return Me.Tarifcode
            End Get
            Set
                Me.Tarifcode = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Leistung_D As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_D
            Get
                Return Me.Leistung_D
            End Get
            Set
                Me.Leistung_D = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Leistung_F As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_F
            Get
                Return Me.Leistung_F
            End Get
            Set
                Me.Leistung_F = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Leistung_I As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_I
            Get
                Return Me.Leistung_I
            End Get
            Set
                Me.Leistung_I = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Leistung_E As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Leistung_E
            Get
                Return Me.Leistung_E
            End Get
            Set
                Me.Leistung_E = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Tp_Position As String Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Tp_Position
            Get
                Return Me.Tp_Position
            End Get
            Set
                Me.Tp_Position = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Tp_Fr_Proz As Decimal Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Tp_Fr_Proz
            Get
                Return Me.Tp_Fr_Proz
            End Get
            Set
                ' Forwards the Decimal unchanged; the LightSwitch side uses the same type, so no
                ' conversion or rounding happens on this path.
                Me.Tp_Fr_Proz = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_Subtotal As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.Subtotal
            Get
                Return Me.Subtotal
            End Get
            Set
                ' Casts back from IEntityImplementation to Subtotal, so only a Subtotal
                ' implementation or Nothing is accepted without InvalidCastException. The host is
                ' told afterwards, because assigning the navigation does not call
                ' OnPropertyChanged.
                Me.Subtotal = CType(value,Global.ApplicationData.Implementation.Subtotal)
                If Not (Me.__host Is Nothing) Then
                    Me.__host.RaisePropertyChanged("Subtotal")
                End If
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_MWST As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set
                ' The same cast-then-notify order as Subtotal, here for MWST.
                Me.MWST = CType(value,Global.ApplicationData.Implementation.MWST)
                If Not (Me.__host Is Nothing) Then
                    Me.__host.RaisePropertyChanged("MWST")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, so LightSwitch gets the EntityCollection only as a plain IEnumerable.
        ''' Children are added or removed through EF or through each child's TarifID, not through
        ''' this member.
        ''' </summary>
        Private ReadOnly Property ApplicationData_Implementation_TarifSetItem_DetailsClass_IImplementation_TarifChildSetItem As Global.System.Collections.IEnumerable Implements Global.LightSwitchApplication.TarifSetItem.DetailsClass.IImplementation.TarifChildSetItem
            Get
                Return Me.TarifChildSetItem
            End Get
        End Property
        
        ''' <summary>
        ''' Relays an edit of Tarif01_Subtotal as a Subtotal change, so host listeners of the
        ''' navigation hear about it even when the navigation itself was not assigned.
        ''' </summary>
        Private Sub OnTarif01_SubtotalChanged()
            If Not (Me.__host Is Nothing) Then
                Me.__host.RaisePropertyChanged("Subtotal")
            End If
        End Sub
        
        ''' <summary>
        ''' The MWST counterpart of OnTarif01_SubtotalChanged; called only from the Tarif01_MWST
        ''' setter.
        ''' </summary>
        Private Sub OnTarif01_MWSTChanged()
            If Not (Me.__host Is Nothing) Then
                Me.__host.RaisePropertyChanged("MWST")
            End If
        End Sub
        
        Private ReadOnly Property Microsoft_LightSwitch_Internal_IEntityImplementation_Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property
        
        ''' <summary>
        ''' As in TarifChildSetItem, notifications raised before this call, including those from
        ''' CreateTarifSetItem, never reach the host.
        ''' </summary>
        Private Sub Microsoft_LightSwitch_Internal_IEntityImplementation_Initialize(ByVal host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        
        ''' <summary>
        ''' Relays every reported scalar name, so one edit of Tarif01_MWST reaches the host twice in
        ''' sequence: first as Tarif01_MWST here, then as MWST from OnTarif01_MWSTChanged.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If Not (Me.__host Is Nothing) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub
        
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        
        #End Region
    End Class
    
    ''' <summary>
    ''' Maps to entity type LightSwitchApplication.Zahlungskonditionen: four required columns and
    ''' the one side of ReOffKopf_Zahlungskonditionen. It holds no reference of its own, so it has
    ''' none of the column-to-navigation relays the other two classes use.
    ''' </summary>
    <System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Zahlungskonditionen"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class Zahlungskonditionen
        Inherits System.Data.Objects.DataClasses.EntityObject
        Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation
        
        #Region "Factory Method"
        
        '''<summary>
        ''' Create a new Zahlungskonditionen object.
        '''</summary>
        Public Shared Function CreateZahlungskonditionen(id As Global.System.Int32, rowVersion As Global.System.Byte(), bezeichnung As Global.System.String, tage As Global.System.Int32) As Zahlungskonditionen
            ' Sets all four columns, each non-nullable, so the returned object is complete apart
            ' from its ReOffKopf collection, which stays empty until EF relates rows to it.
            Dim zahlungskonditionen1 As New Zahlungskonditionen()
            zahlungskonditionen1.Id = id
            zahlungskonditionen1.RowVersion = rowVersion
            zahlungskonditionen1.Bezeichnung = bezeichnung
            zahlungskonditionen1.Tage = tage
            Return zahlungskonditionen1
        End Function
        
        #End Region
        
        #Region "Primitive Properties"
        
        '''<summary>
        ''' No Documentation on Entity Property Id.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Global.System.Int32
            Get
                Return Me._Id
            End Get
            Set
                ' Only a different Id is reported, so setting the default 0 again from the factory
                ' stays silent.
                If (Me._Id <> value) Then
                    Me.ReportPropertyChanging("Id")
                    Me._Id = Value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Global.System.Int32
        
        '''<summary>
        ''' No Documentation on Entity Property RowVersion.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowVersion() As Global.System.Byte()
            Get
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = Value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Global.System.Byte()
        
        '''<summary>
        ''' No Documentation on Entity Property Bezeichnung.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Bezeichnung() As Global.System.String
            Get
                Return Me._Bezeichnung
            End Get
            Set
                ' Required string; no trimming or length check happens here before it is stored
                ' and reported.
                Me.ReportPropertyChanging("Bezeichnung")
                Me._Bezeichnung = Value
                Me.ReportPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private _Bezeichnung As Global.System.String
        
        '''<summary>
        ''' No Documentation on Entity Property Tage.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=false),  _
         Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tage() As Global.System.Int32
            Get
                Return Me._Tage
            End Get
            Set
                ' A plain Int32 with no range check, so 0 or a negative value is stored and
                ' reported like any other.
                Me.ReportPropertyChanging("Tage")
                Me._Tage = Value
                Me.ReportPropertyChanged("Tage")
            End Set
        End Property
        Private _Tage As Global.System.Int32
        
        #End Region
        
        #Region "Navigation Properties"
        
        '''<summary>
        ''' No Documentation on Entity Property ReOffKopfCollection.
        '''</summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffKopf_Zahlungskonditionen", "ReOffKopf"),  _
         Global.System.Runtime.Serialization.DataMemberAttribute(),  _
         Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
         Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ReOffKopfCollection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Global.ApplicationData.Implementation.ReOffKopf)
            Get
                ' Collection side of ReOffKopf_Zahlungskonditionen: every ReOffKopf whose
                ' relationship points at this entity appears here once EF tracks it.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Global.ApplicationData.Implementation.ReOffKopf)("LightSwitchApplication.ReOffKopf_Zahlungskonditionen", "ReOffKopf")
            End Get
            Set
                ' A Nothing assignment is ignored; a supplied collection is adopted through
                ' InitializeRelatedCollection and does not replace the live one by assignment.
                If (Not (Value) Is Nothing) Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Global.ApplicationData.Implementation.ReOffKopf)("LightSwitchApplication.ReOffKopf_Zahlungskonditionen", "ReOffKopf", Value)
                End If
            End Set
        End Property
        
        #End Region
        
        #Region "LightSwitch implementation"
        
        Private Property ApplicationData_Implementation_Zahlungskonditionen_DetailsClass_IImplementation_Id As Integer Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_Zahlungskonditionen_DetailsClass_IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_Zahlungskonditionen_DetailsClass_IImplementation_Bezeichnung As String Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set
                Me.Bezeichnung = value
            End Set
        End Property
        
        Private Property ApplicationData_Implementation_Zahlungskonditionen_DetailsClass_IImplementation_Tage As Integer Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.Tage
            Get
                Return Me.Tage
            End Get
            Set
                Me.Tage = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed to LightSwitch only as IEnumerable with no setter, so LightSwitch cannot replace
        ''' or add to the collection through this interface.
        ''' </summary>
        Private ReadOnly Property ApplicationData_Implementation_Zahlungskonditionen_DetailsClass_IImplementation_ReOffKopfCollection As Global.System.Collections.IEnumerable Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return Me.ReOffKopfCollection
            End Get
        End Property
        
        Private ReadOnly Property Microsoft_LightSwitch_Internal_IEntityImplementation_Host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property
        
        ''' <summary>
        ''' Stores the host for Host and OnPropertyChanged; until this runs, edits are reported to
        ''' EF alone.
        ''' </summary>
        Private Sub Microsoft_LightSwitch_Internal_IEntityImplementation_Initialize(ByVal host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        
        ''' <summary>
        ''' Edits of Id, RowVersion, Bezeichnung and Tage all arrive here through
        ''' ReportPropertyChanged, and the host receives exactly those names, since this class has
        ''' no extra navigation relays.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If Not (Me.__host Is Nothing) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub
        
        ''' <summary>
        ''' The host handed over by Initialize; Nothing until then, and every host call above checks
        ''' for that.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        
        #End Region
    End Class
End Namespace
