Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Partial Public NotInheritable Class ReOffPos
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffPos, ReOffPos.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of ReOffPos))
        MyBase.New(entitySet)
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).Initialize(Me)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Integer)(Me, ReOffPos.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Integer)(Me, ReOffPos.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Byte())(Me, ReOffPos.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Byte())(Me, ReOffPos.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Eingabe() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Eingabe)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Eingabe, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfassungscode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Allcode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Allcode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Allcode, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property erfasst() As Date
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Date)(Me, ReOffPos.DetailsClass.PropertySetProperties.erfasst)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Date)(Me, ReOffPos.DetailsClass.PropertySetProperties.erfasst, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfasst_durch() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Erfasst_durch)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Erfasst_durch, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_D() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_D)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_D, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_F() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_F)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_F, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_I() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_I)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_I, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Leistung_E() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_E)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Leistung_E, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property C1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.C1)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.C1, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property C3() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.C3)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.C3, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Einheit() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Einheit)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Einheit, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anzahl() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Anzahl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Anzahl, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tp_Fr() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Tp_Fr)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Tp_Fr, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Rabatt() As Global.System.Nullable(Of Date)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Date))(Me, ReOffPos.DetailsClass.PropertySetProperties.Rabatt)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Date))(Me, ReOffPos.DetailsClass.PropertySetProperties.Rabatt, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vp_inkl() As Global.System.Nullable(Of Boolean)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Boolean))(Me, ReOffPos.DetailsClass.PropertySetProperties.Vp_inkl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Boolean))(Me, ReOffPos.DetailsClass.PropertySetProperties.Vp_inkl, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Add_Total_inkl() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Add_Total_inkl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Add_Total_inkl, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Add_Total_exkl() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Add_Total_exkl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Add_Total_exkl, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Ktyp() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Ktyp)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Ktyp, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property FlagLagerOk() As Global.System.Nullable(Of Boolean)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Boolean))(Me, ReOffPos.DetailsClass.PropertySetProperties.FlagLagerOk)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Boolean))(Me, ReOffPos.DetailsClass.PropertySetProperties.FlagLagerOk, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anbrucheinheiten() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Anbrucheinheiten)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Anbrucheinheiten, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anzahl_alt() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Anzahl_alt)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffPos.DetailsClass.PropertySetProperties.Anzahl_alt, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Zahnnummer() As Global.System.Nullable(Of Integer)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.System.Nullable(Of Integer))(Me, ReOffPos.DetailsClass.PropertySetProperties.Zahnnummer)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.System.Nullable(Of Integer))(Me, ReOffPos.DetailsClass.PropertySetProperties.Zahnnummer, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Betrag() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Decimal)(Me, ReOffPos.DetailsClass.PropertySetProperties.Betrag)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property MwstBerechnet() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Decimal)(Me, ReOffPos.DetailsClass.PropertySetProperties.MwstBerechnet)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property MwstProzent() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Decimal)(Me, ReOffPos.DetailsClass.PropertySetProperties.MwstProzent)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Tp_Wert() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of String)(Me, ReOffPos.DetailsClass.PropertySetProperties.Tp_Wert)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property ReOffKopf() As Global.LightSwitchApplication.ReOffKopf
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffKopf)(Me, ReOffPos.DetailsClass.PropertySetProperties.ReOffKopf)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.LightSwitchApplication.ReOffKopf)(Me, ReOffPos.DetailsClass.PropertySetProperties.ReOffKopf, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property C2() As Global.LightSwitchApplication.Subtotal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.LightSwitchApplication.Subtotal)(Me, ReOffPos.DetailsClass.PropertySetProperties.C2)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.LightSwitchApplication.Subtotal)(Me, ReOffPos.DetailsClass.PropertySetProperties.C2, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property MWST() As Global.LightSwitchApplication.MWST
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.LightSwitchApplication.MWST)(Me, ReOffPos.DetailsClass.PropertySetProperties.MWST)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.LightSwitchApplication.MWST)(Me, ReOffPos.DetailsClass.PropertySetProperties.MWST, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property erfasst_fuer() As Global.LightSwitchApplication.Mitarbeiter
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).GetValue(Of Global.LightSwitchApplication.Mitarbeiter)(Me, ReOffPos.DetailsClass.PropertySetProperties.erfasst_fuer)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).SetValue(Of Global.LightSwitchApplication.Mitarbeiter)(Me, ReOffPos.DetailsClass.PropertySetProperties.erfasst_fuer, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass, ReOffPos.DetailsClass.IImplementation, ReOffPos.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ReOffPos, ReOffPos.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ReOffPos, ReOffPos.DetailsClass))
        
        Shared Sub New()
            __ReOffPosEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).Entry(AddressOf __ReOffPos_CreateNew, AddressOf __ReOffPos_Created, AddressOf __ReOffPos_AllowSaveWithErrors)
            Dim initializeEntry = ReOffPos.DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __ReOffPos_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.ReOffPos)) As LightSwitchApplication.ReOffPos
            Return New LightSwitchApplication.ReOffPos(es)
        End Function
        
        Private Shared Sub __ReOffPos_Created(ByVal e As LightSwitchApplication.ReOffPos)
        End Sub
        
        Private Shared Function __ReOffPos_AllowSaveWithErrors(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
            Dim result As Boolean = false
            Return result
        End Function
        
        Public Sub New()
        End Sub
        
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ReOffPos, ReOffPos.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ReOffPos, ReOffPos.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        Public Shadows ReadOnly Property Properties() As ReOffPos.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of ReOffPos, ReOffPos.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Eingabe() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Eingabe), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Allcode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Allcode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property erfasst() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Date)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.erfasst), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Date))
                End Get
            End Property
            
            Public ReadOnly Property Erfasst_durch() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Erfasst_durch), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Leistung_D() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Leistung_D), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Leistung_F() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Leistung_F), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Leistung_I() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Leistung_I), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Leistung_E() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Leistung_E), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property C1() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.C1), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property C3() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.C3), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Einheit() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Einheit), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Anzahl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Anzahl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Tp_Fr() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Tp_Fr), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Rabatt() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Rabatt), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Date)))
                End Get
            End Property
            
            Public ReadOnly Property Vp_inkl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Vp_inkl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)))
                End Get
            End Property
            
            Public ReadOnly Property Add_Total_inkl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Add_Total_inkl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Add_Total_exkl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Add_Total_exkl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Ktyp() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Ktyp), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property FlagLagerOk() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.FlagLagerOk), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)))
                End Get
            End Property
            
            Public ReadOnly Property Anbrucheinheiten() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Anbrucheinheiten), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Anzahl_alt() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Anzahl_alt), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            Public ReadOnly Property Zahnnummer() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Zahnnummer), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Integer)))
                End Get
            End Property
            
            Public ReadOnly Property Betrag() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Betrag), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal))
                End Get
            End Property
            
            Public ReadOnly Property MwstBerechnet() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.MwstBerechnet), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal))
                End Get
            End Property
            
            Public ReadOnly Property MwstProzent() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.MwstProzent), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal))
                End Get
            End Property
            
            Public ReadOnly Property Tp_Wert() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.Tp_Wert), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property ReOffKopf() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.ReOffKopf), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property
            
            Public ReadOnly Property C2() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Subtotal)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.C2), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Subtotal))
                End Get
            End Property
            
            Public ReadOnly Property MWST() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.MWST)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.MWST), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.MWST))
                End Get
            End Property
            
            Public ReadOnly Property erfasst_fuer() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Mitarbeiter)
                Get
                    Return TryCast(MyBase.GetItem(ReOffPos.DetailsClass.PropertySetProperties.erfasst_fuer), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Mitarbeiter))
                End Get
            End Property
        End Class
        
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Eingabe As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Eingabe", AddressOf _Eingabe_Stub, AddressOf _Eingabe_ComputeIsReadOnly, AddressOf _Eingabe_Validate, AddressOf _Eingabe_GetImplementationValue, AddressOf _Eingabe_SetImplementationValue, AddressOf _Eingabe_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Allcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Allcode", AddressOf _Allcode_Stub, AddressOf _Allcode_ComputeIsReadOnly, AddressOf _Allcode_Validate, AddressOf _Allcode_GetImplementationValue, AddressOf _Allcode_SetImplementationValue, AddressOf _Allcode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly erfasst As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Date).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Date).Entry("erfasst", AddressOf _erfasst_Stub, AddressOf _erfasst_ComputeIsReadOnly, AddressOf _erfasst_Validate, AddressOf _erfasst_GetImplementationValue, AddressOf _erfasst_SetImplementationValue, AddressOf _erfasst_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfasst_durch As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Erfasst_durch", AddressOf _Erfasst_durch_Stub, AddressOf _Erfasst_durch_ComputeIsReadOnly, AddressOf _Erfasst_durch_Validate, AddressOf _Erfasst_durch_GetImplementationValue, AddressOf _Erfasst_durch_SetImplementationValue, AddressOf _Erfasst_durch_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Leistung_D", AddressOf _Leistung_D_Stub, AddressOf _Leistung_D_ComputeIsReadOnly, AddressOf _Leistung_D_Validate, AddressOf _Leistung_D_GetImplementationValue, AddressOf _Leistung_D_SetImplementationValue, AddressOf _Leistung_D_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Leistung_F", AddressOf _Leistung_F_Stub, AddressOf _Leistung_F_ComputeIsReadOnly, AddressOf _Leistung_F_Validate, AddressOf _Leistung_F_GetImplementationValue, AddressOf _Leistung_F_SetImplementationValue, AddressOf _Leistung_F_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Leistung_I", AddressOf _Leistung_I_Stub, AddressOf _Leistung_I_ComputeIsReadOnly, AddressOf _Leistung_I_Validate, AddressOf _Leistung_I_GetImplementationValue, AddressOf _Leistung_I_SetImplementationValue, AddressOf _Leistung_I_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Leistung_E", AddressOf _Leistung_E_Stub, AddressOf _Leistung_E_ComputeIsReadOnly, AddressOf _Leistung_E_Validate, AddressOf _Leistung_E_GetImplementationValue, AddressOf _Leistung_E_SetImplementationValue, AddressOf _Leistung_E_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly C1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("C1", AddressOf _C1_Stub, AddressOf _C1_ComputeIsReadOnly, AddressOf _C1_Validate, AddressOf _C1_GetImplementationValue, AddressOf _C1_SetImplementationValue, AddressOf _C1_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly C3 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("C3", AddressOf _C3_Stub, AddressOf _C3_ComputeIsReadOnly, AddressOf _C3_Validate, AddressOf _C3_GetImplementationValue, AddressOf _C3_SetImplementationValue, AddressOf _C3_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Einheit As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Einheit", AddressOf _Einheit_Stub, AddressOf _Einheit_ComputeIsReadOnly, AddressOf _Einheit_Validate, AddressOf _Einheit_GetImplementationValue, AddressOf _Einheit_SetImplementationValue, AddressOf _Einheit_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Anzahl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Anzahl", AddressOf _Anzahl_Stub, AddressOf _Anzahl_ComputeIsReadOnly, AddressOf _Anzahl_Validate, AddressOf _Anzahl_GetImplementationValue, AddressOf _Anzahl_SetImplementationValue, AddressOf _Anzahl_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Fr As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Tp_Fr", AddressOf _Tp_Fr_Stub, AddressOf _Tp_Fr_ComputeIsReadOnly, AddressOf _Tp_Fr_Validate, AddressOf _Tp_Fr_GetImplementationValue, AddressOf _Tp_Fr_SetImplementationValue, AddressOf _Tp_Fr_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Rabatt As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Date)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Date)).Entry("Rabatt", AddressOf _Rabatt_Stub, AddressOf _Rabatt_ComputeIsReadOnly, AddressOf _Rabatt_Validate, AddressOf _Rabatt_GetImplementationValue, AddressOf _Rabatt_SetImplementationValue, AddressOf _Rabatt_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Vp_inkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Entry("Vp_inkl", AddressOf _Vp_inkl_Stub, AddressOf _Vp_inkl_ComputeIsReadOnly, AddressOf _Vp_inkl_Validate, AddressOf _Vp_inkl_GetImplementationValue, AddressOf _Vp_inkl_SetImplementationValue, AddressOf _Vp_inkl_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Add_Total_inkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Add_Total_inkl", AddressOf _Add_Total_inkl_Stub, AddressOf _Add_Total_inkl_ComputeIsReadOnly, AddressOf _Add_Total_inkl_Validate, AddressOf _Add_Total_inkl_GetImplementationValue, AddressOf _Add_Total_inkl_SetImplementationValue, AddressOf _Add_Total_inkl_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Add_Total_exkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Add_Total_exkl", AddressOf _Add_Total_exkl_Stub, AddressOf _Add_Total_exkl_ComputeIsReadOnly, AddressOf _Add_Total_exkl_Validate, AddressOf _Add_Total_exkl_GetImplementationValue, AddressOf _Add_Total_exkl_SetImplementationValue, AddressOf _Add_Total_exkl_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Ktyp As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Ktyp", AddressOf _Ktyp_Stub, AddressOf _Ktyp_ComputeIsReadOnly, AddressOf _Ktyp_Validate, AddressOf _Ktyp_GetImplementationValue, AddressOf _Ktyp_SetImplementationValue, AddressOf _Ktyp_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FlagLagerOk As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Entry("FlagLagerOk", AddressOf _FlagLagerOk_Stub, AddressOf _FlagLagerOk_ComputeIsReadOnly, AddressOf _FlagLagerOk_Validate, AddressOf _FlagLagerOk_GetImplementationValue, AddressOf _FlagLagerOk_SetImplementationValue, AddressOf _FlagLagerOk_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Anbrucheinheiten As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Anbrucheinheiten", AddressOf _Anbrucheinheiten_Stub, AddressOf _Anbrucheinheiten_ComputeIsReadOnly, AddressOf _Anbrucheinheiten_Validate, AddressOf _Anbrucheinheiten_GetImplementationValue, AddressOf _Anbrucheinheiten_SetImplementationValue, AddressOf _Anbrucheinheiten_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Anzahl_alt As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Anzahl_alt", AddressOf _Anzahl_alt_Stub, AddressOf _Anzahl_alt_ComputeIsReadOnly, AddressOf _Anzahl_alt_Validate, AddressOf _Anzahl_alt_GetImplementationValue, AddressOf _Anzahl_alt_SetImplementationValue, AddressOf _Anzahl_alt_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Zahnnummer As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Integer)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Integer)).Entry("Zahnnummer", AddressOf _Zahnnummer_Stub, AddressOf _Zahnnummer_ComputeIsReadOnly, AddressOf _Zahnnummer_Validate, AddressOf _Zahnnummer_GetImplementationValue, AddressOf _Zahnnummer_SetImplementationValue, AddressOf _Zahnnummer_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Betrag As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Entry("Betrag", AddressOf _Betrag_Stub, AddressOf _Betrag_Validate, AddressOf _Betrag_ComputeValue)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MwstBerechnet As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Entry("MwstBerechnet", AddressOf _MwstBerechnet_Stub, AddressOf _MwstBerechnet_Validate, AddressOf _MwstBerechnet_ComputeValue)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MwstProzent As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Entry("MwstProzent", AddressOf _MwstProzent_Stub, AddressOf _MwstProzent_Validate, AddressOf _MwstProzent_ComputeValue)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Tp_Wert As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Entry("Tp_Wert", AddressOf _Tp_Wert_Stub, AddressOf _Tp_Wert_Validate, AddressOf _Tp_Wert_ComputeValue)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffKopf As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry("ReOffKopf", AddressOf _ReOffKopf_Stub, AddressOf _ReOffKopf_ComputeIsReadOnly, AddressOf _ReOffKopf_Validate, AddressOf _ReOffKopf_GetCoreImplementationValue, AddressOf _ReOffKopf_GetImplementationValue, AddressOf _ReOffKopf_SetImplementationValue, AddressOf _ReOffKopf_Refresh, AddressOf _ReOffKopf_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly C2 As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Subtotal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Subtotal).Entry("C2", AddressOf _C2_Stub, AddressOf _C2_ComputeIsReadOnly, AddressOf _C2_Validate, AddressOf _C2_GetCoreImplementationValue, AddressOf _C2_GetImplementationValue, AddressOf _C2_SetImplementationValue, AddressOf _C2_Refresh, AddressOf _C2_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.MWST).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.MWST).Entry("MWST", AddressOf _MWST_Stub, AddressOf _MWST_ComputeIsReadOnly, AddressOf _MWST_Validate, AddressOf _MWST_GetCoreImplementationValue, AddressOf _MWST_GetImplementationValue, AddressOf _MWST_SetImplementationValue, AddressOf _MWST_Refresh, AddressOf _MWST_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly erfasst_fuer As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Entry("erfasst_fuer", AddressOf _erfasst_fuer_Stub, AddressOf _erfasst_fuer_ComputeIsReadOnly, AddressOf _erfasst_fuer_Validate, AddressOf _erfasst_fuer_GetCoreImplementationValue, AddressOf _erfasst_fuer_GetImplementationValue, AddressOf _erfasst_fuer_SetImplementationValue, AddressOf _erfasst_fuer_Refresh, AddressOf _erfasst_fuer_OnValueChanged)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Integer).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Byte()).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Eingabe_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Eingabe, sf)
            End Sub
            
            Private Shared Function _Eingabe_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Eingabe_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Eingabe_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Eingabe
            End Function
            
            Private Shared Sub _Eingabe_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Eingabe = v
            End Sub
            
            Private Shared Sub _Eingabe_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Erfassungscode, sf)
            End Sub
            
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Erfassungscode_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
            
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfassungscode = v
            End Sub
            
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Allcode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Allcode, sf)
            End Sub
            
            Private Shared Function _Allcode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Allcode_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Allcode_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Allcode
            End Function
            
            Private Shared Sub _Allcode_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Allcode = v
            End Sub
            
            Private Shared Sub _Allcode_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _erfasst_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Date).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._erfasst, sf)
            End Sub
            
            Private Shared Function _erfasst_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _erfasst_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _erfasst_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Date
                Return d.ImplementationEntity.erfasst
            End Function
            
            Private Shared Sub _erfasst_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Date)
                d.ImplementationEntity.erfasst = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of ReOffPos, ReOffPos.DetailsClass).TruncateDate(v)
            End Sub
            
            Private Shared Sub _erfasst_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Erfasst_durch_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Erfasst_durch, sf)
            End Sub
            
            Private Shared Function _Erfasst_durch_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Erfasst_durch_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Erfasst_durch_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Erfasst_durch
            End Function
            
            Private Shared Sub _Erfasst_durch_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Erfasst_durch = v
            End Sub
            
            Private Shared Sub _Erfasst_durch_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Leistung_D_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_D, sf)
            End Sub
            
            Private Shared Function _Leistung_D_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Leistung_D_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Leistung_D_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_D
            End Function
            
            Private Shared Sub _Leistung_D_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_D = v
            End Sub
            
            Private Shared Sub _Leistung_D_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Leistung_F_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_F, sf)
            End Sub
            
            Private Shared Function _Leistung_F_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Leistung_F_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Leistung_F_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_F
            End Function
            
            Private Shared Sub _Leistung_F_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_F = v
            End Sub
            
            Private Shared Sub _Leistung_F_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Leistung_I_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_I, sf)
            End Sub
            
            Private Shared Function _Leistung_I_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Leistung_I_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Leistung_I_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_I
            End Function
            
            Private Shared Sub _Leistung_I_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_I = v
            End Sub
            
            Private Shared Sub _Leistung_I_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Leistung_E_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Leistung_E, sf)
            End Sub
            
            Private Shared Function _Leistung_E_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Leistung_E_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Leistung_E_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Leistung_E
            End Function
            
            Private Shared Sub _Leistung_E_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Leistung_E = v
            End Sub
            
            Private Shared Sub _Leistung_E_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _C1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._C1, sf)
            End Sub
            
            Private Shared Function _C1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _C1_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _C1_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.C1
            End Function
            
            Private Shared Sub _C1_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.C1 = v
            End Sub
            
            Private Shared Sub _C1_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _C3_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._C3, sf)
            End Sub
            
            Private Shared Function _C3_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _C3_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _C3_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.C3
            End Function
            
            Private Shared Sub _C3_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.C3 = v
            End Sub
            
            Private Shared Sub _C3_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Einheit_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Einheit, sf)
            End Sub
            
            Private Shared Function _Einheit_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Einheit_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Einheit_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Einheit
            End Function
            
            Private Shared Sub _Einheit_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Einheit = v
            End Sub
            
            Private Shared Sub _Einheit_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Anzahl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Anzahl, sf)
            End Sub
            
            Private Shared Function _Anzahl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Anzahl_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Anzahl_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Anzahl
            End Function
            
            Private Shared Sub _Anzahl_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Anzahl = v
            End Sub
            
            Private Shared Sub _Anzahl_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Tp_Fr_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Fr, sf)
            End Sub
            
            Private Shared Function _Tp_Fr_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Tp_Fr_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Tp_Fr_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Tp_Fr
            End Function
            
            Private Shared Sub _Tp_Fr_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Tp_Fr = v
            End Sub
            
            Private Shared Sub _Tp_Fr_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Rabatt_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Date)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Rabatt, sf)
            End Sub
            
            Private Shared Function _Rabatt_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Rabatt_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Rabatt_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Date)
                Return d.ImplementationEntity.Rabatt
            End Function
            
            Private Shared Sub _Rabatt_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Date))
                d.ImplementationEntity.Rabatt = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of ReOffPos, ReOffPos.DetailsClass).TruncateDate(v)
            End Sub
            
            Private Shared Sub _Rabatt_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Vp_inkl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Vp_inkl, sf)
            End Sub
            
            Private Shared Function _Vp_inkl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Vp_inkl_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Vp_inkl_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Boolean)
                Return d.ImplementationEntity.Vp_inkl
            End Function
            
            Private Shared Sub _Vp_inkl_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Boolean))
                d.ImplementationEntity.Vp_inkl = v
            End Sub
            
            Private Shared Sub _Vp_inkl_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Add_Total_inkl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Add_Total_inkl, sf)
            End Sub
            
            Private Shared Function _Add_Total_inkl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Add_Total_inkl_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Add_Total_inkl_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Add_Total_inkl
            End Function
            
            Private Shared Sub _Add_Total_inkl_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Add_Total_inkl = v
            End Sub
            
            Private Shared Sub _Add_Total_inkl_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Add_Total_exkl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Add_Total_exkl, sf)
            End Sub
            
            Private Shared Function _Add_Total_exkl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Add_Total_exkl_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Add_Total_exkl_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Add_Total_exkl
            End Function
            
            Private Shared Sub _Add_Total_exkl_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Add_Total_exkl = v
            End Sub
            
            Private Shared Sub _Add_Total_exkl_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Ktyp_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Ktyp, sf)
            End Sub
            
            Private Shared Function _Ktyp_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Ktyp_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Ktyp_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As String
                Return d.ImplementationEntity.Ktyp
            End Function
            
            Private Shared Sub _Ktyp_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Ktyp = v
            End Sub
            
            Private Shared Sub _Ktyp_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _FlagLagerOk_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._FlagLagerOk, sf)
            End Sub
            
            Private Shared Function _FlagLagerOk_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _FlagLagerOk_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _FlagLagerOk_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Boolean)
                Return d.ImplementationEntity.FlagLagerOk
            End Function
            
            Private Shared Sub _FlagLagerOk_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Boolean))
                d.ImplementationEntity.FlagLagerOk = v
            End Sub
            
            Private Shared Sub _FlagLagerOk_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Anbrucheinheiten_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Anbrucheinheiten, sf)
            End Sub
            
            Private Shared Function _Anbrucheinheiten_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Anbrucheinheiten_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Anbrucheinheiten_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Anbrucheinheiten
            End Function
            
            Private Shared Sub _Anbrucheinheiten_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Anbrucheinheiten = v
            End Sub
            
            Private Shared Sub _Anbrucheinheiten_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Anzahl_alt_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Anzahl_alt, sf)
            End Sub
            
            Private Shared Function _Anzahl_alt_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Anzahl_alt_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Anzahl_alt_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Anzahl_alt
            End Function
            
            Private Shared Sub _Anzahl_alt_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                d.ImplementationEntity.Anzahl_alt = v
            End Sub
            
            Private Shared Sub _Anzahl_alt_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Zahnnummer_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Integer)).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Zahnnummer, sf)
            End Sub
            
            Private Shared Function _Zahnnummer_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Zahnnummer_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Zahnnummer_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.System.Nullable(Of Integer)
                Return d.ImplementationEntity.Zahnnummer
            End Function
            
            Private Shared Sub _Zahnnummer_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                d.ImplementationEntity.Zahnnummer = v
            End Sub
            
            Private Shared Sub _Zahnnummer_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _Betrag_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Betrag, sf)
            End Sub
            
            Private Shared Sub _Betrag_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Betrag_ComputeValue(ByVal e As LightSwitchApplication.ReOffPos) As Decimal
                Dim result As Decimal = Nothing
                e.Betrag_Compute(result)
                Return result
            End Function
            
            Private Shared Sub _MwstBerechnet_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._MwstBerechnet, sf)
            End Sub
            
            Private Shared Sub _MwstBerechnet_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _MwstBerechnet_ComputeValue(ByVal e As LightSwitchApplication.ReOffPos) As Decimal
                Dim result As Decimal = Nothing
                e.MwstBerechnet_Compute(result)
                Return result
            End Function
            
            Private Shared Sub _MwstProzent_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._MwstProzent, sf)
            End Sub
            
            Private Shared Sub _MwstProzent_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _MwstProzent_ComputeValue(ByVal e As LightSwitchApplication.ReOffPos) As Decimal
                Dim result As Decimal = Nothing
                e.MwstProzent_Compute(result)
                Return result
            End Function
            
            Private Shared Sub _Tp_Wert_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._Tp_Wert, sf)
            End Sub
            
            Private Shared Sub _Tp_Wert_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Tp_Wert_ComputeValue(ByVal e As LightSwitchApplication.ReOffPos) As String
                Dim result As String = Nothing
                e.Tp_Wert_Compute(result)
                Return result
            End Function
            
            Private Shared Sub _ReOffKopf_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._ReOffKopf, sf)
            End Sub
            
            Private Shared Function _ReOffKopf_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _ReOffKopf_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _ReOffKopf_GetCoreImplementationValue(ByVal d As ReOffPos.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.ReOffKopf
            End Function
            
            Private Shared Function _ReOffKopf_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.LightSwitchApplication.ReOffKopf
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.ReOffKopf, Global.LightSwitchApplication.ReOffKopf.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.ReOffKopf, d._ReOffKopf)
            End Function
            
            Private Shared Sub _ReOffKopf_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.LightSwitchApplication.ReOffKopf)
                d.SetImplementationValue(Of Global.LightSwitchApplication.ReOffKopf, Global.LightSwitchApplication.ReOffKopf.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.ReOffKopf, d._ReOffKopf, Sub(i, ev) i.ReOffKopf = ev, v)
            End Sub
            
            Private Shared Sub _ReOffKopf_Refresh(ByVal d As ReOffPos.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.ReOffKopf)(ReOffPos.DetailsClass.PropertySetProperties.ReOffKopf, d._ReOffKopf)
            End Sub
            
            Private Shared Sub _ReOffKopf_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _C2_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Subtotal).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._C2, sf)
            End Sub
            
            Private Shared Function _C2_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _C2_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _C2_GetCoreImplementationValue(ByVal d As ReOffPos.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.C2
            End Function
            
            Private Shared Function _C2_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.LightSwitchApplication.Subtotal
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Subtotal, Global.LightSwitchApplication.Subtotal.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.C2, d._C2)
            End Function
            
            Private Shared Sub _C2_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.LightSwitchApplication.Subtotal)
                d.SetImplementationValue(Of Global.LightSwitchApplication.Subtotal, Global.LightSwitchApplication.Subtotal.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.C2, d._C2, Sub(i, ev) i.C2 = ev, v)
            End Sub
            
            Private Shared Sub _C2_Refresh(ByVal d As ReOffPos.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Subtotal)(ReOffPos.DetailsClass.PropertySetProperties.C2, d._C2)
            End Sub
            
            Private Shared Sub _C2_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _MWST_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.MWST).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._MWST, sf)
            End Sub
            
            Private Shared Function _MWST_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _MWST_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _MWST_GetCoreImplementationValue(ByVal d As ReOffPos.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.MWST
            End Function
            
            Private Shared Function _MWST_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.LightSwitchApplication.MWST
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.MWST, Global.LightSwitchApplication.MWST.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.MWST, d._MWST)
            End Function
            
            Private Shared Sub _MWST_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.LightSwitchApplication.MWST)
                d.SetImplementationValue(Of Global.LightSwitchApplication.MWST, Global.LightSwitchApplication.MWST.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.MWST, d._MWST, Sub(i, ev) i.MWST = ev, v)
            End Sub
            
            Private Shared Sub _MWST_Refresh(ByVal d As ReOffPos.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.MWST)(ReOffPos.DetailsClass.PropertySetProperties.MWST, d._MWST)
            End Sub
            
            Private Shared Sub _MWST_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
            
            Private Shared Sub _erfasst_fuer_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ReOffPos.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Data), ByVal d As ReOffPos.DetailsClass, ByVal sf As Object)
                c(d, d._erfasst_fuer, sf)
            End Sub
            
            Private Shared Function _erfasst_fuer_ComputeIsReadOnly(ByVal e As LightSwitchApplication.ReOffPos) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _erfasst_fuer_Validate(ByVal e As LightSwitchApplication.ReOffPos, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _erfasst_fuer_GetCoreImplementationValue(ByVal d As ReOffPos.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.erfasst_fuer
            End Function
            
            Private Shared Function _erfasst_fuer_GetImplementationValue(ByVal d As ReOffPos.DetailsClass) As Global.LightSwitchApplication.Mitarbeiter
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Mitarbeiter, Global.LightSwitchApplication.Mitarbeiter.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.erfasst_fuer, d._erfasst_fuer)
            End Function
            
            Private Shared Sub _erfasst_fuer_SetImplementationValue(ByVal d As ReOffPos.DetailsClass, ByVal v As Global.LightSwitchApplication.Mitarbeiter)
                d.SetImplementationValue(Of Global.LightSwitchApplication.Mitarbeiter, Global.LightSwitchApplication.Mitarbeiter.DetailsClass)(ReOffPos.DetailsClass.PropertySetProperties.erfasst_fuer, d._erfasst_fuer, Sub(i, ev) i.erfasst_fuer = ev, v)
            End Sub
            
            Private Shared Sub _erfasst_fuer_Refresh(ByVal d As ReOffPos.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Mitarbeiter)(ReOffPos.DetailsClass.PropertySetProperties.erfasst_fuer, d._erfasst_fuer)
            End Sub
            
            Private Shared Sub _erfasst_fuer_OnValueChanged(ByVal e As LightSwitchApplication.ReOffPos)
            End Sub
        End Class
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ReOffPosEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffPos, ReOffPos.DetailsClass).Entry
        
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Eingabe() As String
            
            Property Erfassungscode() As String
            
            Property Allcode() As String
            
            Property erfasst() As Date
            
            Property Erfasst_durch() As String
            
            Property Leistung_D() As String
            
            Property Leistung_F() As String
            
            Property Leistung_I() As String
            
            Property Leistung_E() As String
            
            Property C1() As String
            
            Property C3() As String
            
            Property Einheit() As Global.System.Nullable(Of Decimal)
            
            Property Anzahl() As Global.System.Nullable(Of Decimal)
            
            Property Tp_Fr() As Global.System.Nullable(Of Decimal)
            
            Property Rabatt() As Global.System.Nullable(Of Date)
            
            Property Vp_inkl() As Global.System.Nullable(Of Boolean)
            
            Property Add_Total_inkl() As Global.System.Nullable(Of Decimal)
            
            Property Add_Total_exkl() As Global.System.Nullable(Of Decimal)
            
            Property Ktyp() As String
            
            Property FlagLagerOk() As Global.System.Nullable(Of Boolean)
            
            Property Anbrucheinheiten() As Global.System.Nullable(Of Decimal)
            
            Property Anzahl_alt() As Global.System.Nullable(Of Decimal)
            
            Property Zahnnummer() As Global.System.Nullable(Of Integer)
            
            Property ReOffKopf() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property C2() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property MWST() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property erfasst_fuer() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Eingabe As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Allcode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _erfasst As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Date).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfasst_durch As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_D As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_F As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_I As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Leistung_E As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _C1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _C3 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Einheit As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Anzahl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tp_Fr As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Rabatt As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Date)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vp_inkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Add_Total_inkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Add_Total_exkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Ktyp As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _FlagLagerOk As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Boolean)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Anbrucheinheiten As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Anzahl_alt As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Zahnnummer As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.System.Nullable(Of Integer)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Betrag As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MwstBerechnet As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MwstProzent As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, Decimal).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Tp_Wert As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffPos, ReOffPos.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReOffKopf As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _C2 As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Subtotal).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.MWST).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _erfasst_fuer As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffPos, ReOffPos.DetailsClass, Global.LightSwitchApplication.Mitarbeiter).Data
    End Class
End Class
