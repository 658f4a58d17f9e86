' Exposes the application's data service, with one read-only property per entity set and one
' method per named query, all resolved through the Details object that the base DataService
' supplies. Each set property passes Me and a key from DetailsClass.PropertySetProperties to the
' shared DataServiceDetails.GetValue. That key and the generic type argument must name the same
' set. Each query method packs its arguments into a positional object array, builds an invocation
' from the matching Details.Methods entry and executes it, returning either one entity or a
' queryable of entities. These members keep no fields of their own, so every value they return
' comes through the base class's Details.
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)
    
    ''' <summary>
    ''' The EditorBrowsable Never setting hides this constructor from IntelliSense listings, but it
    ''' stays public and can be called like any other constructor.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Sub New()
        ' Only the base DataService constructor runs here, and nothing below adds fields, so
        ' whatever the set properties and query methods rely on is provided through the base class
        ' and its Details object.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' DebuggerNonUserCode on this and every member below marks them as non-user code, so the
    ''' debugger steps over them by default. The getter caches nothing: each read calls the shared
    ''' GetValue again, passing Me so the lookup runs against this service instance and the key that
    ''' names the set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property PatientSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Patient)
        Get
            ' The generic argument Patient, the key PropertySetProperties.PatientSet and the
            ' declared EntitySet(Of Patient) return type all describe one set. When adding or
            ' renaming a set by copying this pattern, change all three together.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Patient)(Me, DetailsClass.PropertySetProperties.PatientSet)
        End Get
    End Property
    
    ''' <summary>
    ''' ZipCodeSet uses the same lookup as PatientSet; only the element type ZipCode and the key
    ''' differ, so the three names on the return line must stay in step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ZipCodeSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ZipCode)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ZipCode)(Me, DetailsClass.PropertySetProperties.ZipCodeSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Like every set property here, CountrySet has no setter, so callers can work with the
    ''' returned EntitySet but cannot replace the set held by the service.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property CountrySet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Country)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Country)(Me, DetailsClass.PropertySetProperties.CountrySet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property LanguageSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Language)
        Get
            ' The key is read as a member of DetailsClass.PropertySetProperties rather than passed
            ' as a string, so a key name with no matching member fails at compile time instead of
            ' at lookup time.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Language)(Me, DetailsClass.PropertySetProperties.LanguageSet)
        End Get
    End Property
    
    ''' <summary>
    ''' The element type is Numbers, which already ends in a plural, so the set name is formed as
    ''' Numbers plus Set; code that looks up this set must use the Numbers type, not a singular
    ''' form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property NumbersSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Numbers)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Numbers)(Me, DetailsClass.PropertySetProperties.NumbersSet)
        End Get
    End Property
    
    ''' <summary>
    ''' FreifelderGruppeSet and FreifelderFelderSet below are read through separate keys and
    ''' separate GetValue calls, and nothing in these getters links a group to its fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property FreifelderGruppeSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.FreifelderGruppe)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.FreifelderGruppe)(Me, DetailsClass.PropertySetProperties.FreifelderGruppeSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property FreifelderFelderSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.FreifelderFelder)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.FreifelderFelder)(Me, DetailsClass.PropertySetProperties.FreifelderFelderSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property GarantSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Garant)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Garant)(Me, DetailsClass.PropertySetProperties.GarantSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property MitarbeiterSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Mitarbeiter)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Mitarbeiter)(Me, DetailsClass.PropertySetProperties.MitarbeiterSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property MWSTSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.MWST)
        Get
            ' MWSTSet and MWSTDetailSet below each have their own key and element type, so reading
            ' one set does not load or return the other.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.MWST)(Me, DetailsClass.PropertySetProperties.MWSTSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property MWSTDetailSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.MWSTDetail)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.MWSTDetail)(Me, DetailsClass.PropertySetProperties.MWSTDetailSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property MedikamenteSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Medikamente)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Medikamente)(Me, DetailsClass.PropertySetProperties.MedikamenteSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ZahlungskonditionenSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Zahlungskonditionen)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Zahlungskonditionen)(Me, DetailsClass.PropertySetProperties.ZahlungskonditionenSet)
        End Get
    End Property
    
    ''' <summary>
    ''' The set is named TarifSet, but its element type is TarifSetItem, not Tarif. Entities from
    ''' this set must be handled as TarifSetItem, while the key passed to GetValue is still
    ''' PropertySetProperties.TarifSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property TarifSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.TarifSetItem)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifSetItem)(Me, DetailsClass.PropertySetProperties.TarifSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property SubtotalSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Subtotal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Subtotal)(Me, DetailsClass.PropertySetProperties.SubtotalSet)
        End Get
    End Property
    
    ''' <summary>
    ''' TarifChildSet holds TarifChildSetItem entities, and LaborChildSet below holds
    ''' LaborChildSetItem. For these sets and TarifSet, the element type cannot be derived by
    ''' dropping the Set suffix from the property name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property TarifChildSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.TarifChildSetItem)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifChildSetItem)(Me, DetailsClass.PropertySetProperties.TarifChildSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property LaborSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Labor)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor)(Me, DetailsClass.PropertySetProperties.LaborSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property LaborChildSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.LaborChildSetItem)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.LaborChildSetItem)(Me, DetailsClass.PropertySetProperties.LaborChildSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Labor01Set and LaborChild01Set below are distinct from LaborSet and LaborChildSet. The 01
    ''' suffix appears in both the key and the element type, so each keeps its own key, element type
    ''' and entity set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property Labor01Set() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Labor01)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Labor01)(Me, DetailsClass.PropertySetProperties.Labor01Set)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property LaborChild01Set() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.LaborChild01)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.LaborChild01)(Me, DetailsClass.PropertySetProperties.LaborChild01Set)
        End Get
    End Property
    
    ''' <summary>
    ''' Tarif01Set and TarifChild01Set mirror the Labor01 pair. Their element types are Tarif01 and
    ''' TarifChild01, with no Item suffix, unlike TarifSetItem and TarifChildSetItem.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property Tarif01Set() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Tarif01)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Tarif01)(Me, DetailsClass.PropertySetProperties.Tarif01Set)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property TarifChild01Set() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.TarifChild01)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifChild01)(Me, DetailsClass.PropertySetProperties.TarifChild01Set)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ModusTarifSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ModusTarif)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusTarif)(Me, DetailsClass.PropertySetProperties.ModusTarifSet)
        End Get
    End Property
    
    ''' <summary>
    ''' ModusTarifChildSet and ModusLaborChildSet keep the plain entity names ModusTarifChild and
    ''' ModusLaborChild. Do not copy the Item-suffixed naming from TarifChildSet or LaborChildSet
    ''' when working with these.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ModusTarifChildSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ModusTarifChild)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusTarifChild)(Me, DetailsClass.PropertySetProperties.ModusTarifChildSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ModusLaborSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ModusLabor)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusLabor)(Me, DetailsClass.PropertySetProperties.ModusLaborSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ModusLaborChildSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ModusLaborChild)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ModusLaborChild)(Me, DetailsClass.PropertySetProperties.ModusLaborChildSet)
        End Get
    End Property
    
    ''' <summary>
    ''' ReOffKopfSet and ReOffPosSet below follow the same keyed lookup, each with an element type
    ''' named exactly as the set minus its Set suffix.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ReOffKopfSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffKopf)(Me, DetailsClass.PropertySetProperties.ReOffKopfSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ReOffPosSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.ReOffPos)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffPos)(Me, DetailsClass.PropertySetProperties.ReOffPosSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Every type in this file is written with the Global.LightSwitchApplication prefix, which
    ''' keeps a common name such as Parameter bound to this application's entity type even if
    ''' another Parameter type is in scope.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property ParameterSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Parameter)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Parameter)(Me, DetailsClass.PropertySetProperties.ParameterSet)
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property TarifBlockSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.TarifBlock)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifBlock)(Me, DetailsClass.PropertySetProperties.TarifBlockSet)
        End Get
    End Property
    
    ''' <summary>
    ''' TarifBlockDetailSet is fetched independently of TarifBlockSet; the getter only returns the
    ''' set and applies no filter by block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property TarifBlockDetailSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.TarifBlockDetail)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.TarifBlockDetail)(Me, DetailsClass.PropertySetProperties.TarifBlockDetailSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Table1ItemSet is the last set. Its element type is Table1Item, and, as with every set
    ''' property here, the PropertySetProperties key has exactly the same name as the property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public ReadOnly Property Table1ItemSet() As Global.Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.Table1Item)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass).GetValue(Of Global.LightSwitchApplication.Table1Item)(Me, DetailsClass.PropertySetProperties.Table1ItemSet)
        End Get
    End Property
    
    ''' <summary>
    ''' Id is a Nullable(Of Integer), so Nothing can be passed. Boxing a Nullable that has no value
    ''' puts a null reference into the argument array, and how the PatientSet_Single entry treats
    ''' that is decided by the entry, not by this method.
    ''' </summary>
    Public Function PatientSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Patient
        ' The argument array is positional, so its order must match the parameters declared on
        ' the PatientSet_Single method entry. Because the call goes through
        ' CreateInvocation and Execute instead of filtering PatientSet directly, it passes
        ' through the service's own method handling for this query.
        Return Me.Details.Methods.PatientSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' This method builds its arguments exactly as PatientSet_Single does; the only difference is
    ''' which Details.Methods entry is invoked. Any different handling of an Id with no matching
    ''' Patient comes from that entry.
    ''' </summary>
    Public Function PatientSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Patient
        ' The result of Execute is returned unchanged as a Patient. If the entry yields Nothing,
        ' the caller receives Nothing and must check for it before reading any fields.
        Return Me.Details.Methods.PatientSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' For example, ZipCodeSet_Single(5) builds the one-element array {5}, holding a boxed Integer
    ''' 5, and passes it to the ZipCodeSet_Single entry; the result comes back typed as ZipCode.
    ''' </summary>
    Public Function ZipCodeSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.ZipCode
        Return Me.Details.Methods.ZipCodeSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' The SingleOrDefault variant takes the same single Id and builds the same one-element array,
    ''' so switching a caller between the two variants changes only which entry runs.
    ''' </summary>
    Public Function ZipCodeSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.ZipCode
        Return Me.Details.Methods.ZipCodeSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' CountrySet_Single and CountrySet_SingleOrDefault below follow the same Id-only pattern as
    ''' the ZipCode pair; neither checks Id before invoking.
    ''' </summary>
    Public Function CountrySet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Country
        Return Me.Details.Methods.CountrySet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    Public Function CountrySet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Country
        Return Me.Details.Methods.CountrySet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' LanguageSet_Single passes Id through untouched, so a negative or zero Id reaches the entry
    ''' as given, and any range rule would have to be enforced there.
    ''' </summary>
    Public Function LanguageSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Language
        Return Me.Details.Methods.LanguageSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' This is the SingleOrDefault counterpart for Language. Apart from the entry name and the
    ''' return type, it is identical to the ZipCode and Country variants above.
    ''' </summary>
    Public Function LanguageSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Language
        Return Me.Details.Methods.LanguageSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' The array order ParaNachName, ParaVorname, ParaGeb_Datum, ParaPat_id must match the order of
    ''' the QryPatientSuchen entry's parameters. For example, QryPatientSuchen("Muster", Nothing,
    ''' Nothing, 12) builds {"Muster", Nothing, Nothing, 12}, and each Nothing is passed on as a
    ''' null element whose meaning the query entry decides. Swapping two String arguments compiles
    ''' without error but sends each value to the wrong parameter.
    ''' </summary>
    Public Function QryPatientSuchen(ByVal ParaNachName As String, ByVal ParaVorname As String, ByVal ParaGeb_Datum As Global.System.Nullable(Of Date), ByVal ParaPat_id As Global.System.Nullable(Of Integer)) As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Patient)
        ' The result is an IDataServiceQueryable(Of Patient), not a single entity, so one search
        ' can yield zero, one or many patients; callers must not assume exactly one match.
        Return Me.Details.Methods.QryPatientSuchen.CreateInvocation(New Object() {ParaNachName, ParaVorname, ParaGeb_Datum, ParaPat_id}).Execute()
    End Function
    
    ''' <summary>
    ''' NumbersSet_Single and NumbersSet_SingleOrDefault below take only an Id and do not use the
    ''' Name filter that QryNumbersSuchen accepts.
    ''' </summary>
    Public Function NumbersSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Numbers
        Return Me.Details.Methods.NumbersSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    Public Function NumbersSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.Numbers
        Return Me.Details.Methods.NumbersSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' QryNumbersSuchen forwards its single Name string as a one-element array. A Nothing Name is
    ''' passed on as a null element, and whether that means no filter or no match is up to the
    ''' entry.
    ''' </summary>
    Public Function QryNumbersSuchen(ByVal Name As String) As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of Numbers)
        ' The queryable returned here is typed to Numbers, so it can be used wherever the
        ' NumbersSet's element type is expected.
        Return Me.Details.Methods.QryNumbersSuchen.CreateInvocation(New Object() {Name}).Execute()
    End Function
    
    ''' <summary>
    ''' FreifelderGruppeSet_Single takes the group's Id; it is unrelated to the window-name search
    ''' in QrySearchFreiFeldGruppe further down.
    ''' </summary>
    Public Function FreifelderGruppeSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.FreifelderGruppe
        Return Me.Details.Methods.FreifelderGruppeSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    Public Function FreifelderGruppeSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.FreifelderGruppe
        Return Me.Details.Methods.FreifelderGruppeSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' The FreifelderFelder lookups below take an Id like all the other Single and SingleOrDefault
    ''' methods; nothing here limits results to one FreifelderGruppe.
    ''' </summary>
    Public Function FreifelderFelderSet_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.FreifelderFelder
        Return Me.Details.Methods.FreifelderFelderSet_Single.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    Public Function FreifelderFelderSet_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Global.LightSwitchApplication.FreifelderFelder
        Return Me.Details.Methods.FreifelderFelderSet_SingleOrDefault.CreateInvocation(New Object() {Id}).Execute()
    End Function
    
    ''' <summary>
    ''' ParamFenstername is the only element of the argument array, so the QrySearchFreiFeldGruppe
    ''' entry must declare exactly one parameter in that position.
    ''' </summary>
    Public Function QrySearchFreiFeldGruppe(ByVal ParamFenstername As String) As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of FreifelderGruppe)
        ' The result is a queryable of FreifelderGruppe rather than one entity, so a window name
        ' that matches several groups or none is a normal outcome that callers must handle.
        Return Me.Details.Methods.QrySearchFreiFeldGruppe.CreateInvocation(New Object() {ParamFenstername}).Execute()
    End Function
    
End Class
