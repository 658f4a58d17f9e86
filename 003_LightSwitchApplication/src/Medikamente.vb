Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

''' <summary>
''' Defines the Medikamente entity type, whose public properties keep no values of their own: each
''' getter or setter hands the instance and a shared Entry key from
''' DetailsClass.PropertySetProperties to EntityDetails.GetValue or SetValue. Each Entry pairs a
''' property name with shared delegates that reach the per-instance Data slot on DetailsClass,
''' report read-only state, validate, and copy values to and from the IImplementation object behind
''' ImplementationEntity. Date setters store what TruncateDate returns, and the two reference
''' properties go through reference helpers that include a refresh step. DetailsClass's shared
''' constructor registers the entity Entry and makes PropertySetProperties build its property
''' entries at the same time.
''' </summary>
<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public NotInheritable Class Medikamente
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Medikamente, Medikamente.DetailsClass)
    
    ''' <summary>
    ''' Parameterless constructor that chains to the set-taking constructor with Nothing as the
    ''' entity set, so an instance built this way still reaches the same EntityDetails.Initialize
    ''' call as one built for a set.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' Builds an instance for the given entity set. The base constructor runs first and
    ''' EntityDetails.Initialize runs second, so every property accessor below, all of which go
    ''' through EntityDetails, is used only after Initialize has been called for this instance.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of Medikamente))
        MyBase.New(entitySet)
        ' This call has to follow MyBase.New, because VB requires the base constructor call to be
        ' the first statement of a constructor. Passing Me ties the details initialization to this
        ' exact object.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).Initialize(Me)
    End Sub
    
    ''' <summary>
    ''' Private shortcut to LightSwitchApplication.Application.Current, typed as IApplication over
    ''' this application's DataWorkspace. It reads the shared current application on every access
    ''' and keeps no state on the entity.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property Application() As Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
        Get
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    ''' <summary>
    ''' Reaches the workspace through a chain of Details objects: this entity's Details, then its
    ''' EntitySet, then that set's DataService, then the service's DataWorkspace.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
        Get
            ' CType on a reference type throws InvalidCastException if the object at the end of
            ' the chain is not a LightSwitchApplication.DataWorkspace. The chain assumes that the
            ' entity belongs to an entity set.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, LightSwitchApplication.DataWorkspace)
        End Get
    End Property
    
    ''' <summary>
    ''' Integer property whose getter and setter never touch a field of this class. Both hand Me and
    ''' the Id entry to EntityDetails, and that entry's delegates reach the _Id slot and
    ''' ImplementationEntity.Id. As a plain Integer it has no empty state, so assigning Nothing in
    ''' VB stores 0.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' GetValue is closed over Integer, the same type argument as the Id entry. Changing
            ' this property's type means changing the entry, the Data field, the PropertySet
            ' accessor, both implementation delegates and the IImplementation member together.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Integer)(Me, Medikamente.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' value is the setter's implicit parameter and is passed on as is. No range check
            ' happens here, so 0 or a negative number reaches SetValue unchanged.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Integer)(Me, Medikamente.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Public Byte() property that EditorBrowsableState.Advanced keeps out of the default
    ''' IntelliSense lists. As an array type it can be Nothing, and the setter hands the caller's
    ''' reference to SetValue without checking its length.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Byte())(Me, Medikamente.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Byte())(Me, Medikamente.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Integer, in which Nothing is a separate state from 0. Callers should test HasValue
    ''' before reading Value, because Value throws InvalidOperationException when there is no value.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Medi_Nr() As Global.System.Nullable(Of Integer)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Integer))(Me, Medikamente.DetailsClass.PropertySetProperties.Medi_Nr)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Integer))(Me, Medikamente.DetailsClass.PropertySetProperties.Medi_Nr, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property with no length or pattern rule anywhere in this class. Its Validate delegate
    ''' is empty and its setter forwards the value, so Nothing and text of any length reach SetValue
    ''' as given.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Erfassungscode() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Erfassungscode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Erfassungscode, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same string plumbing as Erfassungscode but has its own entry and Data slot. The two
    ''' never share storage, so setting one leaves the other untouched.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Bezeichnung() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Bezeichnung)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Bezeichnung, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Ean_Code is typed String, not numeric, so a value such as "0012" keeps its leading zeros
    ''' exactly as written.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Ean_Code() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Ean_Code)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Ean_Code, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property bound to the Iks_Code entry. Nothing here checks its format, and no other
    ''' member reads it, so changing its type affects only its own chain of members.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Iks_Code() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Iks_Code)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Iks_Code, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as text like the other code strings. The setter neither trims nor changes the case of
    ''' the value before SetValue.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Pharma_Code() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Pharma_Code)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Pharma_Code, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Boolean with three states: True, False and Nothing. In VB, If m.Anbruch Then treats
    ''' Nothing like False, so a test for "not set" needs HasValue rather than the plain condition.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anbruch() As Global.System.Nullable(Of Boolean)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Boolean))(Me, Medikamente.DetailsClass.PropertySetProperties.Anbruch)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Boolean))(Me, Medikamente.DetailsClass.PropertySetProperties.Anbruch, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal, in which Nothing and 0D are different stored values. Decimal keeps the
    ''' exact decimal digits of a figure such as 12.35 instead of a binary approximation.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property EP_Exkl() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.EP_Exkl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.EP_Exkl, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Its entry string is "Ep_Exkl_Neu" with exactly this casing, which differs from the "EP_"
    ''' prefix used by EP_Exkl. VB identifier lookup ignores case, but the text passed to each Entry
    ''' stays as written.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Ep_Exkl_Neu() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.Ep_Exkl_Neu)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.Ep_Exkl_Neu, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Date. Its implementation setter passes the value through TruncateDate before
    ''' storing it, so the implementation holds TruncateDate's result rather than the exact Date the
    ''' caller supplied.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Ep_Exkl_Date() As Global.System.Nullable(Of Date)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Date))(Me, Medikamente.DetailsClass.PropertySetProperties.Ep_Exkl_Date)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Date))(Me, Medikamente.DetailsClass.PropertySetProperties.Ep_Exkl_Date, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal with the same plumbing as EP_Exkl, but with its own slot and its own entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vp_Exkl() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal. No member here copies it into Vp_Exkl or compares the two; each property
    ''' has a separate slot and a separate entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vp_Exkl_Neu() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl_Neu)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl_Neu, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Second of the three Date properties whose implementation setter applies TruncateDate. The
    ''' getter returns whatever the details layer reports for the Vp_Exkl_Date entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vp_Exkl_Date() As Global.System.Nullable(Of Date)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Date))(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl_Date)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Date))(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl_Date, value)
        End Set
    End Property
    
    ''' <summary>
    ''' The only Decimal property here that is not Nullable, so it always holds a number. Assigning
    ''' Nothing in VB stores 0D, and readers never need a HasValue check.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vp_Inkl() As Decimal
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Decimal)(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Inkl)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Decimal)(Me, Medikamente.DetailsClass.PropertySetProperties.Vp_Inkl, value)
        End Set
    End Property
    
    ''' <summary>
    ''' First of twelve String properties, Frei1 to Frei12, that use identical plumbing. Adding
    ''' another such property needs a public property, a PropertySet accessor, an Entry field, its
    ''' six delegates, an IImplementation member and a Data field, all kept in step.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei1)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei1, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Frei2 uses its own Frei2 entry. A slip that pointed this getter at the Frei1 entry would
    ''' still compile, since both entries are typed String, and it would then read Frei1's value.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei2() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei2)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei2, value)
        End Set
    End Property
    
    ''' <summary>
    ''' As with every Frei property, the getter and the setter must name the same entry, or reads
    ''' and writes would go to different slots.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei3() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei3)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei3, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Can be Nothing. No default text is assigned when an instance is created, because the Created
    ''' hook in DetailsClass is empty.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei4() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei4)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei4, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Plain String pass-through to the Frei5 entry, with no conversion in either direction.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei5() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei5)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei5, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as the other Frei properties, with storage in _Frei6 on DetailsClass.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei6() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei6)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei6, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String pass-through whose read-only flag comes from _Frei7_ComputeIsReadOnly, which always
    ''' returns False.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei7() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei7)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei7, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Its validation delegate _Frei8_Validate is empty, so any text is accepted by this class.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei8() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei8)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei8, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String pass-through bound to the Frei9 entry.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei9() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei9)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei9, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Because the name has two digits, Frei10 is a distinct identifier and entry string from
    ''' Frei1; the entries are matched by their whole name, not by a prefix.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei10() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei10)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei10, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String pass-through bound to the Frei11 entry and the _Frei11 slot.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei11() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei11)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei11, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the twelve Frei strings. Its change hook _Frei12_OnValueChanged is empty, so setting
    ''' it triggers no other update here.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei12() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei12)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Frei12, value)
        End Set
    End Property
    
    ''' <summary>
    ''' String property with no length or content check here. It follows the same storage path as
    ''' the Frei properties.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Bemerkung() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Bemerkung)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of String)(Me, Medikamente.DetailsClass.PropertySetProperties.Bemerkung, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Integer, like Medi_Nr, but with a separate entry and slot. Nothing here ties the
    ''' two numbers together.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Nr_Mde_LB() As Global.System.Nullable(Of Integer)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Integer))(Me, Medikamente.DetailsClass.PropertySetProperties.Nr_Mde_LB)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Integer))(Me, Medikamente.DetailsClass.PropertySetProperties.Nr_Mde_LB, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal. Unlike Vp_Inkl it can be Nothing, so code that moves a value from here
    ''' into Vp_Inkl must decide what Nothing becomes; GetValueOrDefault(), for example, yields 0D.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property VP_inkl_Neu() As Global.System.Nullable(Of Decimal)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.VP_inkl_Neu)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Decimal))(Me, Medikamente.DetailsClass.PropertySetProperties.VP_inkl_Neu, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Third Date property, also truncated by TruncateDate in its implementation setter. Its entry
    ''' string keeps the mixed casing "VP_inkl_Date".
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property VP_inkl_Date() As Global.System.Nullable(Of Date)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.System.Nullable(Of Date))(Me, Medikamente.DetailsClass.PropertySetProperties.VP_inkl_Date)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.System.Nullable(Of Date))(Me, Medikamente.DetailsClass.PropertySetProperties.VP_inkl_Date, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Holds one MWST entity, typed as MWST rather than as a collection type. It is backed by an
    ''' EntityReferenceProperty entry, whose delegates convert between the MWST wrapper and the
    ''' IEntityImplementation stored on ImplementationEntity.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property MWSTCollection() As Global.LightSwitchApplication.MWST
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.LightSwitchApplication.MWST)(Me, Medikamente.DetailsClass.PropertySetProperties.MWSTCollection)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.LightSwitchApplication.MWST)(Me, Medikamente.DetailsClass.PropertySetProperties.MWSTCollection, value)
        End Set
    End Property
    
    ''' <summary>
    ''' The property and its type share the name Numbers, so the type is written
    ''' Global.LightSwitchApplication.Numbers. Inside this class an unqualified Numbers would
    ''' resolve to the property itself.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Numbers() As Global.LightSwitchApplication.Numbers
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).GetValue(Of Global.LightSwitchApplication.Numbers)(Me, Medikamente.DetailsClass.PropertySetProperties.Numbers)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).SetValue(Of Global.LightSwitchApplication.Numbers)(Me, Medikamente.DetailsClass.PropertySetProperties.Numbers, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Per-instance companion to Medikamente that owns a Data slot for every property and exposes
    ''' typed Commands, Methods and Properties. Its generic base is closed over this entity, this
    ''' details type, IImplementation, PropertySet and the command and method sets, so the shadowing
    ''' properties below return concrete types without casts.
    ''' </summary>
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass, Medikamente.DetailsClass.IImplementation, Medikamente.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Medikamente, Medikamente.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Medikamente, Medikamente.DetailsClass))
        
        ''' <summary>
        ''' Shared constructor that runs once, before DetailsClass is first used. It builds the
        ''' entity-level Entry from three shared callbacks: one that creates an instance, one that
        ''' runs after creation, and one that answers whether saving with errors is allowed.
        ''' </summary>
        Shared Sub New()
            __MedikamenteEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).Entry(AddressOf __Medikamente_CreateNew, AddressOf __Medikamente_Created, AddressOf __Medikamente_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties makes that class run its shared
            ' field initializers, so all 34 property entries exist once this constructor finishes.
            ' The local variable itself is never read.
            Dim initializeEntry = Medikamente.DetailsClass.PropertySetProperties.Id
        End Sub
        
        ''' <summary>
        ''' Factory given to the entity Entry. It builds a Medikamente through the set-taking
        ''' constructor, so instances created this way follow the same Initialize path as instances
        ''' created in code.
        ''' </summary>
        Private Shared Function __Medikamente_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.Medikamente)) As LightSwitchApplication.Medikamente
            Return New LightSwitchApplication.Medikamente(es)
        End Function
        
        ''' <summary>
        ''' Post-creation hook with an empty body, so a new instance gets no default values beyond
        ''' what its constructor does.
        ''' </summary>
        Private Shared Sub __Medikamente_Created(ByVal e As LightSwitchApplication.Medikamente)
        End Sub
        
        ''' <summary>
        ''' Returns False for every instance, whatever its state; the local result variable only
        ''' holds that constant.
        ''' </summary>
        Private Shared Function __Medikamente_AllowSaveWithErrors(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
            Dim result As Boolean = false
            Return result
        End Function
        
        ''' <summary>
        ''' Public constructor with an empty body. Per-instance state lives in the Data fields
        ''' declared at the end of this class.
        ''' </summary>
        Public Sub New()
        End Sub
        
        ''' <summary>
        ''' Shadows the base Commands with the same object, retyped as this entity's
        ''' EntityCommandSet, so callers need no cast.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Medikamente, Medikamente.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows the base Methods with the same object, retyped as this entity's EntityMethodSet.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Medikamente, Medikamente.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the base Properties typed as PropertySet. This gives one typed accessor per
        ''' property, such as Details.Properties.Bezeichnung, instead of lookups by string name.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Medikamente.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        ''' <summary>
        ''' Typed view over the base property set. Each accessor looks up the item registered under
        ''' its shared Entry and returns it as the matching EntityStorageProperty or
        ''' EntityReferenceProperty.
        ''' </summary>
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Medikamente, Medikamente.DetailsClass)
            
            ''' <summary>
            ''' Empty constructor; all lookups go through MyBase.GetItem with the shared entries.
            ''' </summary>
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' TryCast returns Nothing instead of throwing when the item stored under this entry is
            ''' not an EntityStorageProperty over Integer. A type mismatch between this accessor and
            ''' the Id entry therefore shows up as a Nothing result, not an exception.
            ''' </summary>
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Integer))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed over Byte(), which matches the RowVersion entry field. If the two type
            ''' arguments disagreed, the TryCast would return Nothing.
            ''' </summary>
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Byte()))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed over Nullable(Of Integer), the same as the Medi_Nr entry and the _Medi_Nr
            ''' slot.
            ''' </summary>
            Public ReadOnly Property Medi_Nr() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Medi_Nr), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)))
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the String storage property for Erfassungscode, found through the
            ''' Erfassungscode entry.
            ''' </summary>
            Public ReadOnly Property Erfassungscode() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Erfassungscode), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' The lookup key is the shared Bezeichnung entry object, not the text "Bezeichnung".
            ''' </summary>
            Public ReadOnly Property Bezeichnung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Bezeichnung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Ean_Code, found through its entry.
            ''' </summary>
            Public ReadOnly Property Ean_Code() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Ean_Code), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Iks_Code, found through its entry.
            ''' </summary>
            Public ReadOnly Property Iks_Code() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Iks_Code), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Pharma_Code, found through its entry.
            ''' </summary>
            Public ReadOnly Property Pharma_Code() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Pharma_Code), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed over Nullable(Of Boolean), so it matches the three-state Anbruch entry.
            ''' </summary>
            Public ReadOnly Property Anbruch() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Anbruch), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Boolean)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Decimal storage property for EP_Exkl.
            ''' </summary>
            Public ReadOnly Property EP_Exkl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.EP_Exkl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            ''' <summary>
            ''' Uses the Ep_Exkl_Neu entry. Because VB member names ignore case, this accessor's
            ''' name cannot be reused for a second member that differs only by case.
            ''' </summary>
            Public ReadOnly Property Ep_Exkl_Neu() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Ep_Exkl_Neu), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Date storage property. The truncation applied on write happens in the
            ''' implementation setter, not in this accessor.
            ''' </summary>
            Public ReadOnly Property Ep_Exkl_Date() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Ep_Exkl_Date), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Decimal storage property for Vp_Exkl.
            ''' </summary>
            Public ReadOnly Property Vp_Exkl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Decimal storage property for Vp_Exkl_Neu.
            ''' </summary>
            Public ReadOnly Property Vp_Exkl_Neu() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl_Neu), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Date storage property for Vp_Exkl_Date.
            ''' </summary>
            Public ReadOnly Property Vp_Exkl_Date() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Vp_Exkl_Date), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed over plain Decimal, not Nullable, matching the non-nullable Vp_Inkl property.
            ''' Using Nullable(Of Decimal) here would make the TryCast return Nothing.
            ''' </summary>
            Public ReadOnly Property Vp_Inkl() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Vp_Inkl), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Decimal))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei1. The twelve Frei accessors differ only in the
            ''' entry they pass.
            ''' </summary>
            Public ReadOnly Property Frei1() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei1), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei2.
            ''' </summary>
            Public ReadOnly Property Frei2() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei2), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei3.
            ''' </summary>
            Public ReadOnly Property Frei3() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei3), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei4.
            ''' </summary>
            Public ReadOnly Property Frei4() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei4), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei5.
            ''' </summary>
            Public ReadOnly Property Frei5() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei5), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei6.
            ''' </summary>
            Public ReadOnly Property Frei6() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei6), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei7.
            ''' </summary>
            Public ReadOnly Property Frei7() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei7), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei8.
            ''' </summary>
            Public ReadOnly Property Frei8() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei8), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei9.
            ''' </summary>
            Public ReadOnly Property Frei9() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei9), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei10.
            ''' </summary>
            Public ReadOnly Property Frei10() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei10), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei11.
            ''' </summary>
            Public ReadOnly Property Frei11() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei11), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Frei12.
            ''' </summary>
            Public ReadOnly Property Frei12() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Frei12), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' String storage property for Bemerkung.
            ''' </summary>
            Public ReadOnly Property Bemerkung() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Bemerkung), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Integer storage property for Nr_Mde_LB.
            ''' </summary>
            Public ReadOnly Property Nr_Mde_LB() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Nr_Mde_LB), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Decimal storage property for VP_inkl_Neu.
            ''' </summary>
            Public ReadOnly Property VP_inkl_Neu() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.VP_inkl_Neu), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)))
                End Get
            End Property
            
            ''' <summary>
            ''' Nullable Date storage property for VP_inkl_Date.
            ''' </summary>
            Public ReadOnly Property VP_inkl_Date() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date))
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.VP_inkl_Date), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)))
                End Get
            End Property
            
            ''' <summary>
            ''' Unlike the accessors above, this one casts to EntityReferenceProperty, because
            ''' MWSTCollection is registered with a reference entry.
            ''' </summary>
            Public ReadOnly Property MWSTCollection() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.MWST)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.MWSTCollection), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.MWST))
                End Get
            End Property
            
            ''' <summary>
            ''' Reference-property accessor for Numbers. It is closed over the Numbers entity type,
            ''' written with Global to avoid clashing with the property name.
            ''' </summary>
            Public ReadOnly Property Numbers() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.Numbers)
                Get
                    Return TryCast(MyBase.GetItem(Medikamente.DetailsClass.PropertySetProperties.Numbers), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.Numbers))
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Friend holder of one shared Entry per property: 32 storage entries and 2 reference
        ''' entries. Each Entry is created once per type and shared by every Medikamente, while
        ''' per-instance values live in DetailsClass's Data fields, reached through the Stub
        ''' delegates.
        ''' </summary>
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            ''' <summary>
            ''' Storage Entry arguments, in order, are the property name, then the Stub,
            ''' ComputeIsReadOnly, Validate, GetImplementationValue, SetImplementationValue and
            ''' OnValueChanged delegates. The name text matches the property name exactly, including
            ''' case.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            ''' <summary>
            ''' RowVersion entry, built over Byte(). Its delegates are the _RowVersion_ methods,
            ''' passed in the same order as for Id.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Medi_Nr entry over Nullable(Of Integer). The six AddressOf targets must all match
            ''' that type, or the delegate conversion would not compile.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Medi_Nr As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Entry("Medi_Nr", AddressOf _Medi_Nr_Stub, AddressOf _Medi_Nr_ComputeIsReadOnly, AddressOf _Medi_Nr_Validate, AddressOf _Medi_Nr_GetImplementationValue, AddressOf _Medi_Nr_SetImplementationValue, AddressOf _Medi_Nr_OnValueChanged)
            
            ''' <summary>
            ''' Erfassungscode entry over String, wired to the _Erfassungscode_ delegates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Erfassungscode", AddressOf _Erfassungscode_Stub, AddressOf _Erfassungscode_ComputeIsReadOnly, AddressOf _Erfassungscode_Validate, AddressOf _Erfassungscode_GetImplementationValue, AddressOf _Erfassungscode_SetImplementationValue, AddressOf _Erfassungscode_OnValueChanged)
            
            ''' <summary>
            ''' Bezeichnung entry over String. The public property, the PropertySet accessor and
            ''' both implementation delegates all use this one shared object.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Bezeichnung", AddressOf _Bezeichnung_Stub, AddressOf _Bezeichnung_ComputeIsReadOnly, AddressOf _Bezeichnung_Validate, AddressOf _Bezeichnung_GetImplementationValue, AddressOf _Bezeichnung_SetImplementationValue, AddressOf _Bezeichnung_OnValueChanged)
            
            ''' <summary>
            ''' Ean_Code entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Ean_Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Ean_Code", AddressOf _Ean_Code_Stub, AddressOf _Ean_Code_ComputeIsReadOnly, AddressOf _Ean_Code_Validate, AddressOf _Ean_Code_GetImplementationValue, AddressOf _Ean_Code_SetImplementationValue, AddressOf _Ean_Code_OnValueChanged)
            
            ''' <summary>
            ''' Iks_Code entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Iks_Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Iks_Code", AddressOf _Iks_Code_Stub, AddressOf _Iks_Code_ComputeIsReadOnly, AddressOf _Iks_Code_Validate, AddressOf _Iks_Code_GetImplementationValue, AddressOf _Iks_Code_SetImplementationValue, AddressOf _Iks_Code_OnValueChanged)
            
            ''' <summary>
            ''' Pharma_Code entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Pharma_Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Pharma_Code", AddressOf _Pharma_Code_Stub, AddressOf _Pharma_Code_ComputeIsReadOnly, AddressOf _Pharma_Code_Validate, AddressOf _Pharma_Code_GetImplementationValue, AddressOf _Pharma_Code_SetImplementationValue, AddressOf _Pharma_Code_OnValueChanged)
            
            ''' <summary>
            ''' Anbruch entry over Nullable(Of Boolean).
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Anbruch As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Boolean)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Boolean)).Entry("Anbruch", AddressOf _Anbruch_Stub, AddressOf _Anbruch_ComputeIsReadOnly, AddressOf _Anbruch_Validate, AddressOf _Anbruch_GetImplementationValue, AddressOf _Anbruch_SetImplementationValue, AddressOf _Anbruch_OnValueChanged)
            
            ''' <summary>
            ''' EP_Exkl entry, named with the upper-case "EP_" prefix.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly EP_Exkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("EP_Exkl", AddressOf _EP_Exkl_Stub, AddressOf _EP_Exkl_ComputeIsReadOnly, AddressOf _EP_Exkl_Validate, AddressOf _EP_Exkl_GetImplementationValue, AddressOf _EP_Exkl_SetImplementationValue, AddressOf _EP_Exkl_OnValueChanged)
            
            ''' <summary>
            ''' Ep_Exkl_Neu entry, named with the mixed-case "Ep_" prefix, unlike EP_Exkl.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Ep_Exkl_Neu As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Ep_Exkl_Neu", AddressOf _Ep_Exkl_Neu_Stub, AddressOf _Ep_Exkl_Neu_ComputeIsReadOnly, AddressOf _Ep_Exkl_Neu_Validate, AddressOf _Ep_Exkl_Neu_GetImplementationValue, AddressOf _Ep_Exkl_Neu_SetImplementationValue, AddressOf _Ep_Exkl_Neu_OnValueChanged)
            
            ''' <summary>
            ''' Ep_Exkl_Date entry. Its SetImplementationValue delegate is one of the three that
            ''' call TruncateDate.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Ep_Exkl_Date As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Entry("Ep_Exkl_Date", AddressOf _Ep_Exkl_Date_Stub, AddressOf _Ep_Exkl_Date_ComputeIsReadOnly, AddressOf _Ep_Exkl_Date_Validate, AddressOf _Ep_Exkl_Date_GetImplementationValue, AddressOf _Ep_Exkl_Date_SetImplementationValue, AddressOf _Ep_Exkl_Date_OnValueChanged)
            
            ''' <summary>
            ''' Vp_Exkl entry over Nullable(Of Decimal).
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Vp_Exkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Vp_Exkl", AddressOf _Vp_Exkl_Stub, AddressOf _Vp_Exkl_ComputeIsReadOnly, AddressOf _Vp_Exkl_Validate, AddressOf _Vp_Exkl_GetImplementationValue, AddressOf _Vp_Exkl_SetImplementationValue, AddressOf _Vp_Exkl_OnValueChanged)
            
            ''' <summary>
            ''' Vp_Exkl_Neu entry over Nullable(Of Decimal).
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Vp_Exkl_Neu As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("Vp_Exkl_Neu", AddressOf _Vp_Exkl_Neu_Stub, AddressOf _Vp_Exkl_Neu_ComputeIsReadOnly, AddressOf _Vp_Exkl_Neu_Validate, AddressOf _Vp_Exkl_Neu_GetImplementationValue, AddressOf _Vp_Exkl_Neu_SetImplementationValue, AddressOf _Vp_Exkl_Neu_OnValueChanged)
            
            ''' <summary>
            ''' Vp_Exkl_Date entry over Nullable(Of Date), with a truncating setter delegate.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Vp_Exkl_Date As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Entry("Vp_Exkl_Date", AddressOf _Vp_Exkl_Date_Stub, AddressOf _Vp_Exkl_Date_ComputeIsReadOnly, AddressOf _Vp_Exkl_Date_Validate, AddressOf _Vp_Exkl_Date_GetImplementationValue, AddressOf _Vp_Exkl_Date_SetImplementationValue, AddressOf _Vp_Exkl_Date_OnValueChanged)
            
            ''' <summary>
            ''' Vp_Inkl entry over plain Decimal, the only non-nullable Decimal entry here.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Vp_Inkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Decimal).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Decimal).Entry("Vp_Inkl", AddressOf _Vp_Inkl_Stub, AddressOf _Vp_Inkl_ComputeIsReadOnly, AddressOf _Vp_Inkl_Validate, AddressOf _Vp_Inkl_GetImplementationValue, AddressOf _Vp_Inkl_SetImplementationValue, AddressOf _Vp_Inkl_OnValueChanged)
            
            ''' <summary>
            ''' Frei1 entry. Each of the twelve Frei entries names its own set of delegates, so none
            ''' of them share callbacks.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei1", AddressOf _Frei1_Stub, AddressOf _Frei1_ComputeIsReadOnly, AddressOf _Frei1_Validate, AddressOf _Frei1_GetImplementationValue, AddressOf _Frei1_SetImplementationValue, AddressOf _Frei1_OnValueChanged)
            
            ''' <summary>
            ''' Frei2 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei2 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei2", AddressOf _Frei2_Stub, AddressOf _Frei2_ComputeIsReadOnly, AddressOf _Frei2_Validate, AddressOf _Frei2_GetImplementationValue, AddressOf _Frei2_SetImplementationValue, AddressOf _Frei2_OnValueChanged)
            
            ''' <summary>
            ''' Frei3 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei3 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei3", AddressOf _Frei3_Stub, AddressOf _Frei3_ComputeIsReadOnly, AddressOf _Frei3_Validate, AddressOf _Frei3_GetImplementationValue, AddressOf _Frei3_SetImplementationValue, AddressOf _Frei3_OnValueChanged)
            
            ''' <summary>
            ''' Frei4 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei4 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei4", AddressOf _Frei4_Stub, AddressOf _Frei4_ComputeIsReadOnly, AddressOf _Frei4_Validate, AddressOf _Frei4_GetImplementationValue, AddressOf _Frei4_SetImplementationValue, AddressOf _Frei4_OnValueChanged)
            
            ''' <summary>
            ''' Frei5 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei5 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei5", AddressOf _Frei5_Stub, AddressOf _Frei5_ComputeIsReadOnly, AddressOf _Frei5_Validate, AddressOf _Frei5_GetImplementationValue, AddressOf _Frei5_SetImplementationValue, AddressOf _Frei5_OnValueChanged)
            
            ''' <summary>
            ''' Frei6 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei6 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei6", AddressOf _Frei6_Stub, AddressOf _Frei6_ComputeIsReadOnly, AddressOf _Frei6_Validate, AddressOf _Frei6_GetImplementationValue, AddressOf _Frei6_SetImplementationValue, AddressOf _Frei6_OnValueChanged)
            
            ''' <summary>
            ''' Frei7 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei7 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei7", AddressOf _Frei7_Stub, AddressOf _Frei7_ComputeIsReadOnly, AddressOf _Frei7_Validate, AddressOf _Frei7_GetImplementationValue, AddressOf _Frei7_SetImplementationValue, AddressOf _Frei7_OnValueChanged)
            
            ''' <summary>
            ''' Frei8 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei8 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei8", AddressOf _Frei8_Stub, AddressOf _Frei8_ComputeIsReadOnly, AddressOf _Frei8_Validate, AddressOf _Frei8_GetImplementationValue, AddressOf _Frei8_SetImplementationValue, AddressOf _Frei8_OnValueChanged)
            
            ''' <summary>
            ''' Frei9 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei9", AddressOf _Frei9_Stub, AddressOf _Frei9_ComputeIsReadOnly, AddressOf _Frei9_Validate, AddressOf _Frei9_GetImplementationValue, AddressOf _Frei9_SetImplementationValue, AddressOf _Frei9_OnValueChanged)
            
            ''' <summary>
            ''' Frei10 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei10", AddressOf _Frei10_Stub, AddressOf _Frei10_ComputeIsReadOnly, AddressOf _Frei10_Validate, AddressOf _Frei10_GetImplementationValue, AddressOf _Frei10_SetImplementationValue, AddressOf _Frei10_OnValueChanged)
            
            ''' <summary>
            ''' Frei11 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei11 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei11", AddressOf _Frei11_Stub, AddressOf _Frei11_ComputeIsReadOnly, AddressOf _Frei11_Validate, AddressOf _Frei11_GetImplementationValue, AddressOf _Frei11_SetImplementationValue, AddressOf _Frei11_OnValueChanged)
            
            ''' <summary>
            ''' Frei12 entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei12 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Frei12", AddressOf _Frei12_Stub, AddressOf _Frei12_ComputeIsReadOnly, AddressOf _Frei12_Validate, AddressOf _Frei12_GetImplementationValue, AddressOf _Frei12_SetImplementationValue, AddressOf _Frei12_OnValueChanged)
            
            ''' <summary>
            ''' Bemerkung entry over String.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Bemerkung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Entry("Bemerkung", AddressOf _Bemerkung_Stub, AddressOf _Bemerkung_ComputeIsReadOnly, AddressOf _Bemerkung_Validate, AddressOf _Bemerkung_GetImplementationValue, AddressOf _Bemerkung_SetImplementationValue, AddressOf _Bemerkung_OnValueChanged)
            
            ''' <summary>
            ''' Nr_Mde_LB entry over Nullable(Of Integer).
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Nr_Mde_LB As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Entry("Nr_Mde_LB", AddressOf _Nr_Mde_LB_Stub, AddressOf _Nr_Mde_LB_ComputeIsReadOnly, AddressOf _Nr_Mde_LB_Validate, AddressOf _Nr_Mde_LB_GetImplementationValue, AddressOf _Nr_Mde_LB_SetImplementationValue, AddressOf _Nr_Mde_LB_OnValueChanged)
            
            ''' <summary>
            ''' VP_inkl_Neu entry over Nullable(Of Decimal).
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly VP_inkl_Neu As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Entry("VP_inkl_Neu", AddressOf _VP_inkl_Neu_Stub, AddressOf _VP_inkl_Neu_ComputeIsReadOnly, AddressOf _VP_inkl_Neu_Validate, AddressOf _VP_inkl_Neu_GetImplementationValue, AddressOf _VP_inkl_Neu_SetImplementationValue, AddressOf _VP_inkl_Neu_OnValueChanged)
            
            ''' <summary>
            ''' VP_inkl_Date entry, the third one whose setter truncates dates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly VP_inkl_Date As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Entry("VP_inkl_Date", AddressOf _VP_inkl_Date_Stub, AddressOf _VP_inkl_Date_ComputeIsReadOnly, AddressOf _VP_inkl_Date_Validate, AddressOf _VP_inkl_Date_GetImplementationValue, AddressOf _VP_inkl_Date_SetImplementationValue, AddressOf _VP_inkl_Date_OnValueChanged)
            
            ''' <summary>
            ''' Reference entries take eight delegates instead of six. GetCoreImplementationValue
            ''' follows Validate, and Refresh comes between SetImplementationValue and
            ''' OnValueChanged; the first returns the raw IEntityImplementation, the second calls
            ''' RefreshNavigationProperty.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MWSTCollection As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.MWST).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.MWST).Entry("MWSTCollection", AddressOf _MWSTCollection_Stub, AddressOf _MWSTCollection_ComputeIsReadOnly, AddressOf _MWSTCollection_Validate, AddressOf _MWSTCollection_GetCoreImplementationValue, AddressOf _MWSTCollection_GetImplementationValue, AddressOf _MWSTCollection_SetImplementationValue, AddressOf _MWSTCollection_Refresh, AddressOf _MWSTCollection_OnValueChanged)
            
            ''' <summary>
            ''' Numbers reference entry, wired in the same eight-delegate order as MWSTCollection.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Numbers As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.Numbers).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.Numbers).Entry("Numbers", AddressOf _Numbers_Stub, AddressOf _Numbers_ComputeIsReadOnly, AddressOf _Numbers_Validate, AddressOf _Numbers_GetCoreImplementationValue, AddressOf _Numbers_GetImplementationValue, AddressOf _Numbers_SetImplementationValue, AddressOf _Numbers_Refresh, AddressOf _Numbers_OnValueChanged)
            
            ''' <summary>
            ''' Empty constructor; this class is used only through its shared members.
            ''' </summary>
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            ''' <summary>
            ''' Stub delegate: it calls c with the details instance d, that instance's _Id Data
            ''' field and the state value sf. This gives shared code access to a per-instance
            ''' private field without a lookup by name.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Integer).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity, so this callback never reports Id as read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty, so this method adds no results to r for Id.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Id straight from the IImplementation object behind the details instance.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes v unchanged into the implementation. A value of 42 goes in and comes back as
            ''' 42 through _Id_GetImplementationValue.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            ''' <summary>
            ''' No-op change hook; no other property is recalculated when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Passes d._RowVersion to the callback. Because each Stub names its own field,
            ''' pointing two Stubs at one field would make two properties share a slot.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Byte()).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Byte()
                ' Returns the implementation's array reference without checking its length or
                ' contents.
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            ''' <summary>
            ''' Empty change hook for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Medi_Nr. sf is passed through untouched, so whatever state the caller
            ''' supplies reaches the callback unchanged.
            ''' </summary>
            Private Shared Sub _Medi_Nr_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Medi_Nr, sf)
            End Sub
            
            Private Shared Function _Medi_Nr_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Medi_Nr_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads the implementation's Nullable Integer. A missing value comes back as Nothing,
            ''' not as 0.
            ''' </summary>
            Private Shared Function _Medi_Nr_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Integer)
                Return d.ImplementationEntity.Medi_Nr
            End Function
            
            Private Shared Sub _Medi_Nr_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                ' Stores v including its no-value state, with no coercion to 0.
                d.ImplementationEntity.Medi_Nr = v
            End Sub
            
            Private Shared Sub _Medi_Nr_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Erfassungscode that hands the _Erfassungscode slot to the callback.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Erfassungscode, sf)
            End Sub
            
            Private Shared Function _Erfassungscode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            ''' <summary>
            ''' Empty validator, so r receives no results for Erfassungscode from this method.
            ''' </summary>
            Private Shared Sub _Erfassungscode_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Erfassungscode_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Erfassungscode
            End Function
            
            Private Shared Sub _Erfassungscode_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Assigns the string reference as given; Nothing stays Nothing.
                d.ImplementationEntity.Erfassungscode = v
            End Sub
            
            Private Shared Sub _Erfassungscode_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Bezeichnung that hands the _Bezeichnung slot to the callback.
            ''' </summary>
            Private Shared Sub _Bezeichnung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Bezeichnung, sf)
            End Sub
            
            Private Shared Function _Bezeichnung_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Bezeichnung_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Bezeichnung_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                ' Reads Bezeichnung from the implementation object.
                Return d.ImplementationEntity.Bezeichnung
            End Function
            
            Private Shared Sub _Bezeichnung_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Stores v without trimming or any length check.
                d.ImplementationEntity.Bezeichnung = v
            End Sub
            
            Private Shared Sub _Bezeichnung_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Ean_Code that hands the _Ean_Code slot to the callback.
            ''' </summary>
            Private Shared Sub _Ean_Code_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Ean_Code, sf)
            End Sub
            
            Private Shared Function _Ean_Code_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Ean_Code_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Ean_Code_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Ean_Code
            End Function
            
            Private Shared Sub _Ean_Code_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes the Ean_Code text unchanged, leading zeros included.
                d.ImplementationEntity.Ean_Code = v
            End Sub
            
            Private Shared Sub _Ean_Code_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Iks_Code that hands the _Iks_Code slot to the callback.
            ''' </summary>
            Private Shared Sub _Iks_Code_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Iks_Code, sf)
            End Sub
            
            Private Shared Function _Iks_Code_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Iks_Code_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Iks_Code_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Iks_Code
            End Function
            
            Private Shared Sub _Iks_Code_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Iks_Code unchanged.
                d.ImplementationEntity.Iks_Code = v
            End Sub
            
            Private Shared Sub _Iks_Code_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Pharma_Code that hands the _Pharma_Code slot to the callback.
            ''' </summary>
            Private Shared Sub _Pharma_Code_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Pharma_Code, sf)
            End Sub
            
            Private Shared Function _Pharma_Code_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Pharma_Code_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Pharma_Code_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Pharma_Code
            End Function
            
            Private Shared Sub _Pharma_Code_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Pharma_Code unchanged.
                d.ImplementationEntity.Pharma_Code = v
            End Sub
            
            Private Shared Sub _Pharma_Code_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Anbruch that hands the _Anbruch slot to the callback.
            ''' </summary>
            Private Shared Sub _Anbruch_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Boolean)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Anbruch, sf)
            End Sub
            
            Private Shared Function _Anbruch_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Anbruch_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Anbruch_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Boolean)
                ' Returns True, False or Nothing as stored on the implementation.
                Return d.ImplementationEntity.Anbruch
            End Function
            
            Private Shared Sub _Anbruch_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Boolean))
                ' Stores all three Nullable Boolean states as given.
                d.ImplementationEntity.Anbruch = v
            End Sub
            
            Private Shared Sub _Anbruch_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for EP_Exkl that hands the _EP_Exkl slot to the callback.
            ''' </summary>
            Private Shared Sub _EP_Exkl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._EP_Exkl, sf)
            End Sub
            
            Private Shared Function _EP_Exkl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _EP_Exkl_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _EP_Exkl_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Decimal)
                ' Reads the Nullable Decimal from the implementation with no rounding.
                Return d.ImplementationEntity.EP_Exkl
            End Function
            
            Private Shared Sub _EP_Exkl_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                ' Stores v with no rounding or scale change, so 12.345 stays 12.345.
                d.ImplementationEntity.EP_Exkl = v
            End Sub
            
            Private Shared Sub _EP_Exkl_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Ep_Exkl_Neu that hands the _Ep_Exkl_Neu slot to the callback.
            ''' </summary>
            Private Shared Sub _Ep_Exkl_Neu_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Ep_Exkl_Neu, sf)
            End Sub
            
            Private Shared Function _Ep_Exkl_Neu_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Ep_Exkl_Neu_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Ep_Exkl_Neu_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Ep_Exkl_Neu
            End Function
            
            Private Shared Sub _Ep_Exkl_Neu_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                ' Stores the new Decimal value without touching EP_Exkl.
                d.ImplementationEntity.Ep_Exkl_Neu = v
            End Sub
            
            Private Shared Sub _Ep_Exkl_Neu_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Ep_Exkl_Date that hands the _Ep_Exkl_Date slot to the callback.
            ''' </summary>
            Private Shared Sub _Ep_Exkl_Date_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Ep_Exkl_Date, sf)
            End Sub
            
            Private Shared Function _Ep_Exkl_Date_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Ep_Exkl_Date_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Ep_Exkl_Date_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Date)
                ' If the value was last written through the setter below, this returns
                ' TruncateDate's output rather than the original argument.
                Return d.ImplementationEntity.Ep_Exkl_Date
            End Function
            
            Private Shared Sub _Ep_Exkl_Date_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Date))
                ' Unlike the Decimal, Integer and String setters, this one passes v through
                ' TruncateDate first, so the implementation receives TruncateDate(v) rather than
                ' v. A Nothing value reaches TruncateDate as a Nullable with no value.
                d.ImplementationEntity.Ep_Exkl_Date = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of Medikamente, Medikamente.DetailsClass).TruncateDate(v)
            End Sub
            
            Private Shared Sub _Ep_Exkl_Date_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Vp_Exkl that hands the _Vp_Exkl slot to the callback.
            ''' </summary>
            Private Shared Sub _Vp_Exkl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Vp_Exkl, sf)
            End Sub
            
            Private Shared Function _Vp_Exkl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Vp_Exkl_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Vp_Exkl_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Vp_Exkl
            End Function
            
            Private Shared Sub _Vp_Exkl_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                ' Stores v unchanged.
                d.ImplementationEntity.Vp_Exkl = v
            End Sub
            
            Private Shared Sub _Vp_Exkl_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Vp_Exkl_Neu that hands the _Vp_Exkl_Neu slot to the callback.
            ''' </summary>
            Private Shared Sub _Vp_Exkl_Neu_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Vp_Exkl_Neu, sf)
            End Sub
            
            Private Shared Function _Vp_Exkl_Neu_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Vp_Exkl_Neu_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Vp_Exkl_Neu_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.Vp_Exkl_Neu
            End Function
            
            Private Shared Sub _Vp_Exkl_Neu_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                ' Stores v unchanged; Vp_Exkl is not updated here.
                d.ImplementationEntity.Vp_Exkl_Neu = v
            End Sub
            
            Private Shared Sub _Vp_Exkl_Neu_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Vp_Exkl_Date that hands the _Vp_Exkl_Date slot to the callback.
            ''' </summary>
            Private Shared Sub _Vp_Exkl_Date_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Vp_Exkl_Date, sf)
            End Sub
            
            Private Shared Function _Vp_Exkl_Date_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Vp_Exkl_Date_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Vp_Exkl_Date_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Date)
                Return d.ImplementationEntity.Vp_Exkl_Date
            End Function
            
            Private Shared Sub _Vp_Exkl_Date_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Date))
                ' Same truncation step as Ep_Exkl_Date. The value stored is whatever TruncateDate
                ' returns for v.
                d.ImplementationEntity.Vp_Exkl_Date = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of Medikamente, Medikamente.DetailsClass).TruncateDate(v)
            End Sub
            
            Private Shared Sub _Vp_Exkl_Date_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Vp_Inkl that hands the _Vp_Inkl slot to the callback.
            ''' </summary>
            Private Shared Sub _Vp_Inkl_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Decimal).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Vp_Inkl, sf)
            End Sub
            
            Private Shared Function _Vp_Inkl_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Vp_Inkl_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Vp_Inkl_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Decimal
                ' Returns a plain Decimal, so there is no Nothing case to handle.
                Return d.ImplementationEntity.Vp_Inkl
            End Function
            
            Private Shared Sub _Vp_Inkl_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Decimal)
                ' Stores v. Since v cannot be Nothing, a caller that passed Nothing to the public
                ' property arrives here with 0D.
                d.ImplementationEntity.Vp_Inkl = v
            End Sub
            
            Private Shared Sub _Vp_Inkl_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Frei1. The Frei1 to Frei12 groups below differ only in the field and the
            ''' implementation member they name.
            ''' </summary>
            Private Shared Sub _Frei1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Frei1, sf)
            End Sub
            
            Private Shared Function _Frei1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei1_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei1_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                ' Reads Frei1 from the implementation.
                Return d.ImplementationEntity.Frei1
            End Function
            
            Private Shared Sub _Frei1_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei1 unchanged.
                d.ImplementationEntity.Frei1 = v
            End Sub
            
            Private Shared Sub _Frei1_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei2_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei2 slot to the callback.
                c(d, d._Frei2, sf)
            End Sub
            
            Private Shared Function _Frei2_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei2_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei2_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei2
            End Function
            
            Private Shared Sub _Frei2_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei2 unchanged.
                d.ImplementationEntity.Frei2 = v
            End Sub
            
            Private Shared Sub _Frei2_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei3_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei3 slot to the callback.
                c(d, d._Frei3, sf)
            End Sub
            
            Private Shared Function _Frei3_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei3_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei3_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei3
            End Function
            
            Private Shared Sub _Frei3_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei3 unchanged.
                d.ImplementationEntity.Frei3 = v
            End Sub
            
            Private Shared Sub _Frei3_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei4_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei4 slot to the callback.
                c(d, d._Frei4, sf)
            End Sub
            
            Private Shared Function _Frei4_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei4_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei4_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei4
            End Function
            
            Private Shared Sub _Frei4_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei4 unchanged.
                d.ImplementationEntity.Frei4 = v
            End Sub
            
            Private Shared Sub _Frei4_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei5_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei5 slot to the callback.
                c(d, d._Frei5, sf)
            End Sub
            
            Private Shared Function _Frei5_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei5_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei5_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei5
            End Function
            
            Private Shared Sub _Frei5_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei5 unchanged.
                d.ImplementationEntity.Frei5 = v
            End Sub
            
            Private Shared Sub _Frei5_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei6_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei6 slot to the callback.
                c(d, d._Frei6, sf)
            End Sub
            
            Private Shared Function _Frei6_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei6_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei6_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei6
            End Function
            
            Private Shared Sub _Frei6_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei6 unchanged.
                d.ImplementationEntity.Frei6 = v
            End Sub
            
            Private Shared Sub _Frei6_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei7_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei7 slot to the callback.
                c(d, d._Frei7, sf)
            End Sub
            
            Private Shared Function _Frei7_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei7_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei7_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei7
            End Function
            
            Private Shared Sub _Frei7_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei7 unchanged.
                d.ImplementationEntity.Frei7 = v
            End Sub
            
            Private Shared Sub _Frei7_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei8_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei8 slot to the callback.
                c(d, d._Frei8, sf)
            End Sub
            
            Private Shared Function _Frei8_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei8_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei8_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei8
            End Function
            
            Private Shared Sub _Frei8_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei8 unchanged.
                d.ImplementationEntity.Frei8 = v
            End Sub
            
            Private Shared Sub _Frei8_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei9_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei9 slot to the callback.
                c(d, d._Frei9, sf)
            End Sub
            
            Private Shared Function _Frei9_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei9_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei9_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei9
            End Function
            
            Private Shared Sub _Frei9_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei9 unchanged.
                d.ImplementationEntity.Frei9 = v
            End Sub
            
            Private Shared Sub _Frei9_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei10_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei10 slot to the callback.
                c(d, d._Frei10, sf)
            End Sub
            
            Private Shared Function _Frei10_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei10_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei10_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei10
            End Function
            
            Private Shared Sub _Frei10_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei10 unchanged.
                d.ImplementationEntity.Frei10 = v
            End Sub
            
            Private Shared Sub _Frei10_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei11_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei11 slot to the callback.
                c(d, d._Frei11, sf)
            End Sub
            
            Private Shared Function _Frei11_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei11_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei11_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei11
            End Function
            
            Private Shared Sub _Frei11_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei11 unchanged.
                d.ImplementationEntity.Frei11 = v
            End Sub
            
            Private Shared Sub _Frei11_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Frei12_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Hands the _Frei12 slot to the callback.
                c(d, d._Frei12, sf)
            End Sub
            
            Private Shared Function _Frei12_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei12_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei12_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Frei12
            End Function
            
            Private Shared Sub _Frei12_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Frei12 unchanged.
                d.ImplementationEntity.Frei12 = v
            End Sub
            
            Private Shared Sub _Frei12_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Bemerkung_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Stub for Bemerkung that hands the _Bemerkung slot to the callback.
                c(d, d._Bemerkung, sf)
            End Sub
            
            Private Shared Function _Bemerkung_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Bemerkung_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Bemerkung_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As String
                Return d.ImplementationEntity.Bemerkung
            End Function
            
            Private Shared Sub _Bemerkung_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As String)
                ' Writes Bemerkung unchanged.
                d.ImplementationEntity.Bemerkung = v
            End Sub
            
            Private Shared Sub _Bemerkung_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _Nr_Mde_LB_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Stub for Nr_Mde_LB that hands the _Nr_Mde_LB slot to the callback.
                c(d, d._Nr_Mde_LB, sf)
            End Sub
            
            Private Shared Function _Nr_Mde_LB_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Nr_Mde_LB_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Nr_Mde_LB_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Integer)
                Return d.ImplementationEntity.Nr_Mde_LB
            End Function
            
            Private Shared Sub _Nr_Mde_LB_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                ' Stores the Nullable Integer as given, including Nothing.
                d.ImplementationEntity.Nr_Mde_LB = v
            End Sub
            
            Private Shared Sub _Nr_Mde_LB_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _VP_inkl_Neu_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Stub for VP_inkl_Neu that hands the _VP_inkl_Neu slot to the callback.
                c(d, d._VP_inkl_Neu, sf)
            End Sub
            
            Private Shared Function _VP_inkl_Neu_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _VP_inkl_Neu_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _VP_inkl_Neu_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Decimal)
                Return d.ImplementationEntity.VP_inkl_Neu
            End Function
            
            Private Shared Sub _VP_inkl_Neu_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Decimal))
                ' Stores v without touching Vp_Inkl.
                d.ImplementationEntity.VP_inkl_Neu = v
            End Sub
            
            Private Shared Sub _VP_inkl_Neu_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            Private Shared Sub _VP_inkl_Date_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                ' Stub for VP_inkl_Date that hands the _VP_inkl_Date slot to the callback.
                c(d, d._VP_inkl_Date, sf)
            End Sub
            
            Private Shared Function _VP_inkl_Date_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _VP_inkl_Date_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _VP_inkl_Date_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.System.Nullable(Of Date)
                Return d.ImplementationEntity.VP_inkl_Date
            End Function
            
            Private Shared Sub _VP_inkl_Date_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.System.Nullable(Of Date))
                ' Third and last setter that passes its value through TruncateDate before storing
                ' it.
                d.ImplementationEntity.VP_inkl_Date = Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of Medikamente, Medikamente.DetailsClass).TruncateDate(v)
            End Sub
            
            Private Shared Sub _VP_inkl_Date_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for the reference property. The callback receives an EntityReferenceProperty
            ''' Data slot rather than a storage one.
            ''' </summary>
            Private Shared Sub _MWSTCollection_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.MWST).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._MWSTCollection, sf)
            End Sub
            
            Private Shared Function _MWSTCollection_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _MWSTCollection_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _MWSTCollection_GetCoreImplementationValue(ByVal d As Medikamente.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the implementation's raw reference, typed only as IEntityImplementation.
                ' The typed MWST object comes from _MWSTCollection_GetImplementationValue.
                Return d.ImplementationEntity.MWSTCollection
            End Function
            
            Private Shared Function _MWSTCollection_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.LightSwitchApplication.MWST
                ' Calls d.GetImplementationValue with the MWSTCollection entry and this instance's
                ' _MWSTCollection slot, closed over MWST and MWST.DetailsClass, so the result is
                ' typed as an MWST entity.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.MWST, Global.LightSwitchApplication.MWST.DetailsClass)(Medikamente.DetailsClass.PropertySetProperties.MWSTCollection, d._MWSTCollection)
            End Function
            
            Private Shared Sub _MWSTCollection_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.LightSwitchApplication.MWST)
                ' The shared helper gets the entry, the slot, an assignment lambda and the new
                ' MWST value v. The lambda is the only place that names the IImplementation member
                ' to write, and it assigns whatever ev it is given.
                d.SetImplementationValue(Of Global.LightSwitchApplication.MWST, Global.LightSwitchApplication.MWST.DetailsClass)(Medikamente.DetailsClass.PropertySetProperties.MWSTCollection, d._MWSTCollection, Sub(i, ev) i.MWSTCollection = ev, v)
            End Sub
            
            Private Shared Sub _MWSTCollection_Refresh(ByVal d As Medikamente.DetailsClass)
                ' Registered as the Refresh delegate of the MWSTCollection entry. It calls
                ' RefreshNavigationProperty with that entry and slot.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.MWST)(Medikamente.DetailsClass.PropertySetProperties.MWSTCollection, d._MWSTCollection)
            End Sub
            
            ''' <summary>
            ''' Empty change hook, so changing the MWST reference triggers no other update here.
            ''' </summary>
            Private Shared Sub _MWSTCollection_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
            
            ''' <summary>
            ''' Stub for Numbers that hands the _Numbers reference slot to the callback.
            ''' </summary>
            Private Shared Sub _Numbers_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Medikamente.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.Numbers).Data), ByVal d As Medikamente.DetailsClass, ByVal sf As Object)
                c(d, d._Numbers, sf)
            End Sub
            
            Private Shared Function _Numbers_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Medikamente) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Numbers_Validate(ByVal e As LightSwitchApplication.Medikamente, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Numbers_GetCoreImplementationValue(ByVal d As Medikamente.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Raw implementation reference for Numbers, typed as IEntityImplementation.
                Return d.ImplementationEntity.Numbers
            End Function
            
            Private Shared Function _Numbers_GetImplementationValue(ByVal d As Medikamente.DetailsClass) As Global.LightSwitchApplication.Numbers
                ' Closed over Numbers and Numbers.DetailsClass, so the value returned is typed as
                ' a Numbers entity.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Numbers, Global.LightSwitchApplication.Numbers.DetailsClass)(Medikamente.DetailsClass.PropertySetProperties.Numbers, d._Numbers)
            End Function
            
            Private Shared Sub _Numbers_SetImplementationValue(ByVal d As Medikamente.DetailsClass, ByVal v As Global.LightSwitchApplication.Numbers)
                ' Same shape as the MWSTCollection setter, except that the lambda assigns
                ' i.Numbers.
                d.SetImplementationValue(Of Global.LightSwitchApplication.Numbers, Global.LightSwitchApplication.Numbers.DetailsClass)(Medikamente.DetailsClass.PropertySetProperties.Numbers, d._Numbers, Sub(i, ev) i.Numbers = ev, v)
            End Sub
            
            Private Shared Sub _Numbers_Refresh(ByVal d As Medikamente.DetailsClass)
                ' Registered as the Refresh delegate of the Numbers entry.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Numbers)(Medikamente.DetailsClass.PropertySetProperties.Numbers, d._Numbers)
            End Sub
            
            Private Shared Sub _Numbers_OnValueChanged(ByVal e As LightSwitchApplication.Medikamente)
            End Sub
        End Class
        
        ''' <summary>
        ''' Shared entity-level Entry. ReadOnly lets only the shared constructor assign it, and that
        ''' constructor does so exactly once.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __MedikamenteEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Medikamente, Medikamente.DetailsClass).Entry
        
        ''' <summary>
        ''' Contract for the object behind ImplementationEntity. Each storage member has the same
        ''' name and type as its public property, while the two reference members are typed
        ''' IEntityImplementation and are converted to MWST and Numbers objects by the
        ''' GetImplementationValue helpers.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Read and written in this class only by _Id_GetImplementationValue and
            ''' _Id_SetImplementationValue.
            ''' </summary>
            Property Id() As Integer
            
            ''' <summary>
            ''' Byte() on the implementation side as well, so no conversion happens between the two
            ''' sides.
            ''' </summary>
            Property RowVersion() As Byte()
            
            Property Medi_Nr() As Global.System.Nullable(Of Integer)
            
            Property Erfassungscode() As String
            
            Property Bezeichnung() As String
            
            Property Ean_Code() As String
            
            Property Iks_Code() As String
            
            Property Pharma_Code() As String
            
            Property Anbruch() As Global.System.Nullable(Of Boolean)
            
            Property EP_Exkl() As Global.System.Nullable(Of Decimal)
            
            Property Ep_Exkl_Neu() As Global.System.Nullable(Of Decimal)
            
            ''' <summary>
            ''' When written by this class's setter, this value has passed through TruncateDate; the
            ''' same holds for Vp_Exkl_Date and VP_inkl_Date.
            ''' </summary>
            Property Ep_Exkl_Date() As Global.System.Nullable(Of Date)
            
            Property Vp_Exkl() As Global.System.Nullable(Of Decimal)
            
            Property Vp_Exkl_Neu() As Global.System.Nullable(Of Decimal)
            
            Property Vp_Exkl_Date() As Global.System.Nullable(Of Date)
            
            ''' <summary>
            ''' Non-nullable on the implementation side too, which matches the public Vp_Inkl.
            ''' </summary>
            Property Vp_Inkl() As Decimal
            
            ''' <summary>
            ''' The twelve Frei members are plain Strings, with no nullability difference between
            ''' the wrapper and implementation sides.
            ''' </summary>
            Property Frei1() As String
            
            Property Frei2() As String
            
            Property Frei3() As String
            
            Property Frei4() As String
            
            Property Frei5() As String
            
            Property Frei6() As String
            
            Property Frei7() As String
            
            Property Frei8() As String
            
            Property Frei9() As String
            
            Property Frei10() As String
            
            Property Frei11() As String
            
            Property Frei12() As String
            
            Property Bemerkung() As String
            
            Property Nr_Mde_LB() As Global.System.Nullable(Of Integer)
            
            Property VP_inkl_Neu() As Global.System.Nullable(Of Decimal)
            
            Property VP_inkl_Date() As Global.System.Nullable(Of Date)
            
            ''' <summary>
            ''' Raw reference written through the lambda in _MWSTCollection_SetImplementationValue
            ''' and read by _MWSTCollection_GetCoreImplementationValue.
            ''' </summary>
            Property MWSTCollection() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Raw reference for Numbers, used in the same way as MWSTCollection.
            ''' </summary>
            Property Numbers() As Microsoft.LightSwitch.Internal.IEntityImplementation
        End Interface
        
        ''' <summary>
        ''' One Data slot per property follows. Each is Private to DetailsClass, yet the shared Stub
        ''' methods in the nested PropertySetProperties can use it, because VB lets nested types
        ''' reach their containing type's private members.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Slot for RowVersion, reached only through _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Byte()).Data
        
        ''' <summary>
        ''' Slot for Medi_Nr.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Medi_Nr As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Data
        
        ''' <summary>
        ''' Slot for Erfassungscode.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Erfassungscode As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Bezeichnung.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Bezeichnung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Ean_Code.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Ean_Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Iks_Code.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Iks_Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Pharma_Code.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Pharma_Code As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Anbruch.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Anbruch As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Boolean)).Data
        
        ''' <summary>
        ''' Slot for EP_Exkl.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _EP_Exkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        ''' <summary>
        ''' Slot for Ep_Exkl_Neu.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Ep_Exkl_Neu As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        ''' <summary>
        ''' Slot for Ep_Exkl_Date.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Ep_Exkl_Date As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Data
        
        ''' <summary>
        ''' Slot for Vp_Exkl.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vp_Exkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        ''' <summary>
        ''' Slot for Vp_Exkl_Neu.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vp_Exkl_Neu As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        ''' <summary>
        ''' Slot for Vp_Exkl_Date.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vp_Exkl_Date As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Data
        
        ''' <summary>
        ''' Slot for Vp_Inkl, typed over plain Decimal.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vp_Inkl As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Decimal).Data
        
        ''' <summary>
        ''' Slot for Frei1. Frei1 to Frei12 each have their own slot.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei2 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei3 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei4 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei5 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei6 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei7 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei8 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei11 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei12 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Bemerkung.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Bemerkung As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, String).Data
        
        ''' <summary>
        ''' Slot for Nr_Mde_LB.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Nr_Mde_LB As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Integer)).Data
        
        ''' <summary>
        ''' Slot for VP_inkl_Neu.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _VP_inkl_Neu As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Decimal)).Data
        
        ''' <summary>
        ''' Slot for VP_inkl_Date.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _VP_inkl_Date As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Medikamente, Medikamente.DetailsClass, Global.System.Nullable(Of Date)).Data
        
        ''' <summary>
        ''' Reference-property Data slot for MWSTCollection. It is passed both to the Stub and to
        ''' the Get, Set and Refresh helpers.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MWSTCollection As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.MWST).Data
        
        ''' <summary>
        ''' Reference-property Data slot for Numbers, used the same way as _MWSTCollection.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Numbers As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Medikamente, Medikamente.DetailsClass, Global.LightSwitchApplication.Numbers).Data
    End Class
End Class
