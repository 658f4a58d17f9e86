Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Partial Public NotInheritable Class ReOffKopf
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of ReOffKopf))
        MyBase.New(entitySet)
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).Initialize(Me)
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
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Byte())(Me, ReOffKopf.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Byte())(Me, ReOffKopf.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property RG_ID() As Global.System.Nullable(Of Integer)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.System.Nullable(Of Integer))(Me, ReOffKopf.DetailsClass.PropertySetProperties.RG_ID)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.System.Nullable(Of Integer))(Me, ReOffKopf.DetailsClass.PropertySetProperties.RG_ID, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property RechOff() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.RechOff)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.RechOff, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Rechnung_An() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Rechnung_An)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Rechnung_An, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Behandlung_von() As Date
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Date)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Behandlung_von)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Date)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Behandlung_von, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Behandlung_bis() As Date
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Date)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Behandlung_bis)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Date)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Behandlung_bis, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Rechnung_abgeschlossen() As Global.System.Nullable(Of Boolean)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.System.Nullable(Of Boolean))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Rechnung_abgeschlossen)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.System.Nullable(Of Boolean))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Rechnung_abgeschlossen, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vers_Nummer() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Vers_Nummer)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Vers_Nummer, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Unfalldatum() As Global.System.Nullable(Of Date)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.System.Nullable(Of Date))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Unfalldatum)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.System.Nullable(Of Date))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Unfalldatum, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Tp_Wert() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Tp_Wert)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Tp_Wert, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anzahlung() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Anzahlung)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, ReOffKopf.DetailsClass.PropertySetProperties.Anzahlung, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReAnrede() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ReAnrede)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffName() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ReOffName)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property PatName() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.PatName)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReAdresse() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ReAdresse)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReAdresse1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ReAdresse1)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property RePlzOrt() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.RePlzOrt)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property PatAdresse() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.PatAdresse)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property PatAdresse1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.PatAdresse1)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property PatPlzOrt() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.PatPlzOrt)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Laufzeit() As Integer
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Integer)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Laufzeit)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property GesamtTotal() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.GesamtTotal)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property PatRecall() As Date
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Date)(Me, ReOffKopf.DetailsClass.PropertySetProperties.PatRecall)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property Abgelaufen() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Abgelaufen)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Typ() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Typ)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Typ, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotBez1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotBez1)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotBez2() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotBez2)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotBez3() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotBez3)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotBez4() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotBez4)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotBez5() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotBez5)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotBez6() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of String)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotBez6)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotTP1() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotTP1)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotTP2() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotTP2)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotTP3() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotTP3)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotTP4() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotTP4)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotTP5() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotTP5)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property SubtotTP6() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Decimal)(Me, ReOffKopf.DetailsClass.PropertySetProperties.SubtotTP6)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Patient() As Global.LightSwitchApplication.Patient
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.Patient)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Patient)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.LightSwitchApplication.Patient)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Patient, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property ModusTarif() As Global.LightSwitchApplication.ModusTarif
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusTarif)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ModusTarif)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.LightSwitchApplication.ModusTarif)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ModusTarif, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property MWST() As Global.LightSwitchApplication.MWST
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.MWST)(Me, ReOffKopf.DetailsClass.PropertySetProperties.MWST)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.LightSwitchApplication.MWST)(Me, ReOffKopf.DetailsClass.PropertySetProperties.MWST, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Garant() As Global.LightSwitchApplication.Garant
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.Garant)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Garant)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.LightSwitchApplication.Garant)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Garant, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Zahlungskonditionen() As Global.LightSwitchApplication.Zahlungskonditionen
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.Zahlungskonditionen)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Zahlungskonditionen)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.LightSwitchApplication.Zahlungskonditionen)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Zahlungskonditionen, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffPosCollection() As Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffPos)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ReOffPosCollection)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffPosCollectionQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetQuery(Of Global.LightSwitchApplication.ReOffPos)(Me, ReOffKopf.DetailsClass.PropertySetProperties.ReOffPosCollection)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Numbers() As Global.LightSwitchApplication.Numbers
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).GetValue(Of Global.LightSwitchApplication.Numbers)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Numbers)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, ReOffKopf.DetailsClass).SetValue(Of Global.LightSwitchApplication.Numbers)(Me, ReOffKopf.DetailsClass.PropertySetProperties.Numbers, value)
        End Set
    End Property
End Class
