Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports ComponentModel = System.ComponentModel

<CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Partial Public NotInheritable Class Garant
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of Garant, Garant.DetailsClass)
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New()
        Me.New(Nothing)
    End Sub
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of Garant))
        MyBase.New(entitySet)
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).Initialize(Me)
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
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Integer)(Me, Garant.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of Integer)(Me, Garant.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced)> _
    Public Property RowVersion() As Byte()
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Byte())(Me, Garant.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of Byte())(Me, Garant.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Anrede() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Anrede)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Anrede, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Briefanrede() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Briefanrede)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Briefanrede, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Vorname() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Vorname)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Vorname, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Nachname() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Nachname)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Nachname, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Adresse() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Adresse)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Adresse, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Adresse1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Adresse1)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Adresse1, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Telefon() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Telefon)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Telefon, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Telefon1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Telefon1)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Telefon1, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Fax() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Fax)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Fax, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Handy() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Handy)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Handy, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Email() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Email)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Email, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei1() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei1)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei1, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei2() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei2)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei2, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei3() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei3)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei3, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei4() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei4)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei4, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei5() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei5)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei5, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei6() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei6)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei6, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei7() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei7)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei7, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei8() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei8)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei8, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei9() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei9)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei9, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei10() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei10)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei10, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei11() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei11)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei11, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Frei12() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei12)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.Frei12, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Garant_Nr() As Global.System.Nullable(Of Integer)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Global.System.Nullable(Of Integer))(Me, Garant.DetailsClass.PropertySetProperties.Garant_Nr)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of Global.System.Nullable(Of Integer))(Me, Garant.DetailsClass.PropertySetProperties.Garant_Nr, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property FullName() As String
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of String)(Me, Garant.DetailsClass.PropertySetProperties.FullName)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property ZipCode() As Global.LightSwitchApplication.ZipCode
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Global.LightSwitchApplication.ZipCode)(Me, Garant.DetailsClass.PropertySetProperties.ZipCode)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of Global.LightSwitchApplication.ZipCode)(Me, Garant.DetailsClass.PropertySetProperties.ZipCode, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Country() As Global.LightSwitchApplication.Country
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Global.LightSwitchApplication.Country)(Me, Garant.DetailsClass.PropertySetProperties.Country)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of Global.LightSwitchApplication.Country)(Me, Garant.DetailsClass.PropertySetProperties.Country, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public Property Numbers() As Global.LightSwitchApplication.Numbers
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Global.LightSwitchApplication.Numbers)(Me, Garant.DetailsClass.PropertySetProperties.Numbers)
        End Get
        Set
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).SetValue(Of Global.LightSwitchApplication.Numbers)(Me, Garant.DetailsClass.PropertySetProperties.Numbers, value)
        End Set
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffKopfCollection() As Microsoft.LightSwitch.Framework.EntityCollection(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetValue(Of Global.LightSwitchApplication.ReOffKopf)(Me, Garant.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    Public ReadOnly Property ReOffKopfCollectionQuery() As Microsoft.LightSwitch.IDataServiceQueryable(Of Global.LightSwitchApplication.ReOffKopf)
        Get
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).GetQuery(Of Global.LightSwitchApplication.ReOffKopf)(Me, Garant.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property
    
    <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass, Garant.DetailsClass.IImplementation, Garant.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Garant, Garant.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Garant, Garant.DetailsClass))
        
        Shared Sub New()
            __GarantEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).Entry(AddressOf __Garant_CreateNew, AddressOf __Garant_Created, AddressOf __Garant_AllowSaveWithErrors)
            Dim initializeEntry = Garant.DetailsClass.PropertySetProperties.Id
        End Sub
        
        Private Shared Function __Garant_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.Garant)) As LightSwitchApplication.Garant
            Return New LightSwitchApplication.Garant(es)
        End Function
        
        Private Shared Sub __Garant_Created(ByVal e As LightSwitchApplication.Garant)
        End Sub
        
        Private Shared Function __Garant_AllowSaveWithErrors(ByVal e As LightSwitchApplication.Garant) As System.Boolean
            Dim result As Boolean = false
            Return result
        End Function
        
        Public Sub New()
        End Sub
        
        Public Shadows ReadOnly Property Commands() As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Garant, Garant.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property
        
        Public Shadows ReadOnly Property Methods() As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Garant, Garant.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property
        
        Public Shadows ReadOnly Property Properties() As Garant.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property
        
        <DebuggerNonUserCode(), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Garant, Garant.DetailsClass)
            
            Public Sub New()
            End Sub
            
            Public ReadOnly Property Id() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Id), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Integer))
                End Get
            End Property
            
            Public ReadOnly Property RowVersion() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.RowVersion), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Byte()))
                End Get
            End Property
            
            Public ReadOnly Property Anrede() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Anrede), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Briefanrede() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Briefanrede), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Vorname() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Vorname), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Nachname() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Nachname), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Adresse() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Adresse), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Adresse1() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Adresse1), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Telefon() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Telefon), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Telefon1() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Telefon1), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Fax() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Fax), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Handy() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Handy), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Email() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Email), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei1() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei1), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei2() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei2), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei3() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei3), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei4() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei4), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei5() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei5), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei6() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei6), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei7() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei7), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei8() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei8), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei9() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei9), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei10() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei10), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei11() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei11), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Frei12() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Frei12), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property Garant_Nr() As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Global.System.Nullable(Of Integer))
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Garant_Nr), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Global.System.Nullable(Of Integer)))
                End Get
            End Property
            
            Public ReadOnly Property FullName() As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Garant, Garant.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.FullName), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Garant, Garant.DetailsClass, String))
                End Get
            End Property
            
            Public ReadOnly Property ZipCode() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ZipCode)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.ZipCode), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ZipCode))
                End Get
            End Property
            
            Public ReadOnly Property Country() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Country)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Country), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Country))
                End Get
            End Property
            
            Public ReadOnly Property Numbers() As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Numbers)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.Numbers), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Numbers))
                End Get
            End Property
            
            Public ReadOnly Property ReOffKopfCollection() As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    Return TryCast(MyBase.GetItem(Garant.DetailsClass.PropertySetProperties.ReOffKopfCollection), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property
        End Class
        
        <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never), CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Integer).Entry("Id", AddressOf _Id_Stub, AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Byte()).Entry("RowVersion", AddressOf _RowVersion_Stub, AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Anrede As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Anrede", AddressOf _Anrede_Stub, AddressOf _Anrede_ComputeIsReadOnly, AddressOf _Anrede_Validate, AddressOf _Anrede_GetImplementationValue, AddressOf _Anrede_SetImplementationValue, AddressOf _Anrede_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Briefanrede As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Briefanrede", AddressOf _Briefanrede_Stub, AddressOf _Briefanrede_ComputeIsReadOnly, AddressOf _Briefanrede_Validate, AddressOf _Briefanrede_GetImplementationValue, AddressOf _Briefanrede_SetImplementationValue, AddressOf _Briefanrede_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Vorname As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Vorname", AddressOf _Vorname_Stub, AddressOf _Vorname_ComputeIsReadOnly, AddressOf _Vorname_Validate, AddressOf _Vorname_GetImplementationValue, AddressOf _Vorname_SetImplementationValue, AddressOf _Vorname_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Nachname As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Nachname", AddressOf _Nachname_Stub, AddressOf _Nachname_ComputeIsReadOnly, AddressOf _Nachname_Validate, AddressOf _Nachname_GetImplementationValue, AddressOf _Nachname_SetImplementationValue, AddressOf _Nachname_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Adresse As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Adresse", AddressOf _Adresse_Stub, AddressOf _Adresse_ComputeIsReadOnly, AddressOf _Adresse_Validate, AddressOf _Adresse_GetImplementationValue, AddressOf _Adresse_SetImplementationValue, AddressOf _Adresse_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Adresse1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Adresse1", AddressOf _Adresse1_Stub, AddressOf _Adresse1_ComputeIsReadOnly, AddressOf _Adresse1_Validate, AddressOf _Adresse1_GetImplementationValue, AddressOf _Adresse1_SetImplementationValue, AddressOf _Adresse1_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Telefon As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Telefon", AddressOf _Telefon_Stub, AddressOf _Telefon_ComputeIsReadOnly, AddressOf _Telefon_Validate, AddressOf _Telefon_GetImplementationValue, AddressOf _Telefon_SetImplementationValue, AddressOf _Telefon_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Telefon1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Telefon1", AddressOf _Telefon1_Stub, AddressOf _Telefon1_ComputeIsReadOnly, AddressOf _Telefon1_Validate, AddressOf _Telefon1_GetImplementationValue, AddressOf _Telefon1_SetImplementationValue, AddressOf _Telefon1_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Fax As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Fax", AddressOf _Fax_Stub, AddressOf _Fax_ComputeIsReadOnly, AddressOf _Fax_Validate, AddressOf _Fax_GetImplementationValue, AddressOf _Fax_SetImplementationValue, AddressOf _Fax_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Handy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Handy", AddressOf _Handy_Stub, AddressOf _Handy_ComputeIsReadOnly, AddressOf _Handy_Validate, AddressOf _Handy_GetImplementationValue, AddressOf _Handy_SetImplementationValue, AddressOf _Handy_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Email As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Email", AddressOf _Email_Stub, AddressOf _Email_ComputeIsReadOnly, AddressOf _Email_Validate, AddressOf _Email_GetImplementationValue, AddressOf _Email_SetImplementationValue, AddressOf _Email_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei1", AddressOf _Frei1_Stub, AddressOf _Frei1_ComputeIsReadOnly, AddressOf _Frei1_Validate, AddressOf _Frei1_GetImplementationValue, AddressOf _Frei1_SetImplementationValue, AddressOf _Frei1_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei2 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei2", AddressOf _Frei2_Stub, AddressOf _Frei2_ComputeIsReadOnly, AddressOf _Frei2_Validate, AddressOf _Frei2_GetImplementationValue, AddressOf _Frei2_SetImplementationValue, AddressOf _Frei2_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei3 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei3", AddressOf _Frei3_Stub, AddressOf _Frei3_ComputeIsReadOnly, AddressOf _Frei3_Validate, AddressOf _Frei3_GetImplementationValue, AddressOf _Frei3_SetImplementationValue, AddressOf _Frei3_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei4 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei4", AddressOf _Frei4_Stub, AddressOf _Frei4_ComputeIsReadOnly, AddressOf _Frei4_Validate, AddressOf _Frei4_GetImplementationValue, AddressOf _Frei4_SetImplementationValue, AddressOf _Frei4_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei5 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei5", AddressOf _Frei5_Stub, AddressOf _Frei5_ComputeIsReadOnly, AddressOf _Frei5_Validate, AddressOf _Frei5_GetImplementationValue, AddressOf _Frei5_SetImplementationValue, AddressOf _Frei5_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei6 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei6", AddressOf _Frei6_Stub, AddressOf _Frei6_ComputeIsReadOnly, AddressOf _Frei6_Validate, AddressOf _Frei6_GetImplementationValue, AddressOf _Frei6_SetImplementationValue, AddressOf _Frei6_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei7 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei7", AddressOf _Frei7_Stub, AddressOf _Frei7_ComputeIsReadOnly, AddressOf _Frei7_Validate, AddressOf _Frei7_GetImplementationValue, AddressOf _Frei7_SetImplementationValue, AddressOf _Frei7_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei8 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei8", AddressOf _Frei8_Stub, AddressOf _Frei8_ComputeIsReadOnly, AddressOf _Frei8_Validate, AddressOf _Frei8_GetImplementationValue, AddressOf _Frei8_SetImplementationValue, AddressOf _Frei8_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei9", AddressOf _Frei9_Stub, AddressOf _Frei9_ComputeIsReadOnly, AddressOf _Frei9_Validate, AddressOf _Frei9_GetImplementationValue, AddressOf _Frei9_SetImplementationValue, AddressOf _Frei9_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei10", AddressOf _Frei10_Stub, AddressOf _Frei10_ComputeIsReadOnly, AddressOf _Frei10_Validate, AddressOf _Frei10_GetImplementationValue, AddressOf _Frei10_SetImplementationValue, AddressOf _Frei10_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei11 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei11", AddressOf _Frei11_Stub, AddressOf _Frei11_ComputeIsReadOnly, AddressOf _Frei11_Validate, AddressOf _Frei11_GetImplementationValue, AddressOf _Frei11_SetImplementationValue, AddressOf _Frei11_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Frei12 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Entry("Frei12", AddressOf _Frei12_Stub, AddressOf _Frei12_ComputeIsReadOnly, AddressOf _Frei12_Validate, AddressOf _Frei12_GetImplementationValue, AddressOf _Frei12_SetImplementationValue, AddressOf _Frei12_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Garant_Nr As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Global.System.Nullable(Of Integer)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Global.System.Nullable(Of Integer)).Entry("Garant_Nr", AddressOf _Garant_Nr_Stub, AddressOf _Garant_Nr_ComputeIsReadOnly, AddressOf _Garant_Nr_Validate, AddressOf _Garant_Nr_GetImplementationValue, AddressOf _Garant_Nr_SetImplementationValue, AddressOf _Garant_Nr_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FullName As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Garant, Garant.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Garant, Garant.DetailsClass, String).Entry("FullName", AddressOf _FullName_Stub, AddressOf _FullName_Validate, AddressOf _FullName_ComputeValue)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ZipCode As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ZipCode).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ZipCode).Entry("ZipCode", AddressOf _ZipCode_Stub, AddressOf _ZipCode_ComputeIsReadOnly, AddressOf _ZipCode_Validate, AddressOf _ZipCode_GetCoreImplementationValue, AddressOf _ZipCode_GetImplementationValue, AddressOf _ZipCode_SetImplementationValue, AddressOf _ZipCode_Refresh, AddressOf _ZipCode_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Country As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Country).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Country).Entry("Country", AddressOf _Country_Stub, AddressOf _Country_ComputeIsReadOnly, AddressOf _Country_Validate, AddressOf _Country_GetCoreImplementationValue, AddressOf _Country_GetImplementationValue, AddressOf _Country_SetImplementationValue, AddressOf _Country_Refresh, AddressOf _Country_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Numbers As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Numbers).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Numbers).Entry("Numbers", AddressOf _Numbers_Stub, AddressOf _Numbers_ComputeIsReadOnly, AddressOf _Numbers_Validate, AddressOf _Numbers_GetCoreImplementationValue, AddressOf _Numbers_GetImplementationValue, AddressOf _Numbers_SetImplementationValue, AddressOf _Numbers_Refresh, AddressOf _Numbers_OnValueChanged)
            
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ReOffKopfCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry = New Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Entry("ReOffKopfCollection", AddressOf _ReOffKopfCollection_Stub, AddressOf _ReOffKopfCollection_GetReferencedEntities, AddressOf _ReOffKopfCollection_GetEntityCollection)
            
            <DebuggerNonUserCode()> _
            Public Sub New()
            End Sub
            
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Integer).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub
            
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Id_GetImplementationValue(ByVal d As Garant.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            
            Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Byte()).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub
            
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Garant.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub
            
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Anrede_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Anrede, sf)
            End Sub
            
            Private Shared Function _Anrede_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Anrede_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Anrede_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Anrede
            End Function
            
            Private Shared Sub _Anrede_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Anrede = v
            End Sub
            
            Private Shared Sub _Anrede_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Briefanrede_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Briefanrede, sf)
            End Sub
            
            Private Shared Function _Briefanrede_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Briefanrede_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Briefanrede_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Briefanrede
            End Function
            
            Private Shared Sub _Briefanrede_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Briefanrede = v
            End Sub
            
            Private Shared Sub _Briefanrede_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Vorname_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Vorname, sf)
            End Sub
            
            Private Shared Function _Vorname_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Vorname_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Vorname_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Vorname
            End Function
            
            Private Shared Sub _Vorname_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Vorname = v
            End Sub
            
            Private Shared Sub _Vorname_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Nachname_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Nachname, sf)
            End Sub
            
            Private Shared Function _Nachname_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Nachname_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Nachname_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Nachname
            End Function
            
            Private Shared Sub _Nachname_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Nachname = v
            End Sub
            
            Private Shared Sub _Nachname_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Adresse_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Adresse, sf)
            End Sub
            
            Private Shared Function _Adresse_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Adresse_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Adresse_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Adresse
            End Function
            
            Private Shared Sub _Adresse_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Adresse = v
            End Sub
            
            Private Shared Sub _Adresse_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Adresse1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Adresse1, sf)
            End Sub
            
            Private Shared Function _Adresse1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Adresse1_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Adresse1_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Adresse1
            End Function
            
            Private Shared Sub _Adresse1_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Adresse1 = v
            End Sub
            
            Private Shared Sub _Adresse1_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Telefon_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Telefon, sf)
            End Sub
            
            Private Shared Function _Telefon_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Telefon_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Telefon_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Telefon
            End Function
            
            Private Shared Sub _Telefon_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Telefon = v
            End Sub
            
            Private Shared Sub _Telefon_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Telefon1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Telefon1, sf)
            End Sub
            
            Private Shared Function _Telefon1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Telefon1_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Telefon1_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Telefon1
            End Function
            
            Private Shared Sub _Telefon1_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Telefon1 = v
            End Sub
            
            Private Shared Sub _Telefon1_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Fax_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Fax, sf)
            End Sub
            
            Private Shared Function _Fax_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Fax_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Fax_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Fax
            End Function
            
            Private Shared Sub _Fax_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Fax = v
            End Sub
            
            Private Shared Sub _Fax_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Handy_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Handy, sf)
            End Sub
            
            Private Shared Function _Handy_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Handy_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Handy_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Handy
            End Function
            
            Private Shared Sub _Handy_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Handy = v
            End Sub
            
            Private Shared Sub _Handy_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Email_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Email, sf)
            End Sub
            
            Private Shared Function _Email_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Email_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Email_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Email
            End Function
            
            Private Shared Sub _Email_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Email = v
            End Sub
            
            Private Shared Sub _Email_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei1_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei1, sf)
            End Sub
            
            Private Shared Function _Frei1_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei1_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei1_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei1
            End Function
            
            Private Shared Sub _Frei1_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei1 = v
            End Sub
            
            Private Shared Sub _Frei1_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei2_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei2, sf)
            End Sub
            
            Private Shared Function _Frei2_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei2_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei2_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei2
            End Function
            
            Private Shared Sub _Frei2_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei2 = v
            End Sub
            
            Private Shared Sub _Frei2_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei3_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei3, sf)
            End Sub
            
            Private Shared Function _Frei3_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei3_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei3_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei3
            End Function
            
            Private Shared Sub _Frei3_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei3 = v
            End Sub
            
            Private Shared Sub _Frei3_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei4_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei4, sf)
            End Sub
            
            Private Shared Function _Frei4_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei4_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei4_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei4
            End Function
            
            Private Shared Sub _Frei4_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei4 = v
            End Sub
            
            Private Shared Sub _Frei4_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei5_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei5, sf)
            End Sub
            
            Private Shared Function _Frei5_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei5_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei5_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei5
            End Function
            
            Private Shared Sub _Frei5_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei5 = v
            End Sub
            
            Private Shared Sub _Frei5_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei6_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei6, sf)
            End Sub
            
            Private Shared Function _Frei6_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei6_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei6_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei6
            End Function
            
            Private Shared Sub _Frei6_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei6 = v
            End Sub
            
            Private Shared Sub _Frei6_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei7_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei7, sf)
            End Sub
            
            Private Shared Function _Frei7_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei7_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei7_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei7
            End Function
            
            Private Shared Sub _Frei7_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei7 = v
            End Sub
            
            Private Shared Sub _Frei7_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei8_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei8, sf)
            End Sub
            
            Private Shared Function _Frei8_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei8_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei8_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei8
            End Function
            
            Private Shared Sub _Frei8_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei8 = v
            End Sub
            
            Private Shared Sub _Frei8_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei9_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei9, sf)
            End Sub
            
            Private Shared Function _Frei9_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei9_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei9_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei9
            End Function
            
            Private Shared Sub _Frei9_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei9 = v
            End Sub
            
            Private Shared Sub _Frei9_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei10_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei10, sf)
            End Sub
            
            Private Shared Function _Frei10_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei10_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei10_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei10
            End Function
            
            Private Shared Sub _Frei10_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei10 = v
            End Sub
            
            Private Shared Sub _Frei10_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei11_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei11, sf)
            End Sub
            
            Private Shared Function _Frei11_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei11_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei11_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei11
            End Function
            
            Private Shared Sub _Frei11_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei11 = v
            End Sub
            
            Private Shared Sub _Frei11_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Frei12_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Frei12, sf)
            End Sub
            
            Private Shared Function _Frei12_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Frei12_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Frei12_GetImplementationValue(ByVal d As Garant.DetailsClass) As String
                Return d.ImplementationEntity.Frei12
            End Function
            
            Private Shared Sub _Frei12_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Frei12 = v
            End Sub
            
            Private Shared Sub _Frei12_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Garant_Nr_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Global.System.Nullable(Of Integer)).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Garant_Nr, sf)
            End Sub
            
            Private Shared Function _Garant_Nr_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Garant_Nr_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Garant_Nr_GetImplementationValue(ByVal d As Garant.DetailsClass) As Global.System.Nullable(Of Integer)
                Return d.ImplementationEntity.Garant_Nr
            End Function
            
            Private Shared Sub _Garant_Nr_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As Global.System.Nullable(Of Integer))
                d.ImplementationEntity.Garant_Nr = v
            End Sub
            
            Private Shared Sub _Garant_Nr_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _FullName_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Garant, Garant.DetailsClass, String).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._FullName, sf)
            End Sub
            
            Private Shared Sub _FullName_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _FullName_ComputeValue(ByVal e As LightSwitchApplication.Garant) As String
                Dim result As String = Nothing
                e.FullName_Compute(result)
                Return result
            End Function
            
            Private Shared Sub _ZipCode_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ZipCode).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._ZipCode, sf)
            End Sub
            
            Private Shared Function _ZipCode_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _ZipCode_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _ZipCode_GetCoreImplementationValue(ByVal d As Garant.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.ZipCode
            End Function
            
            Private Shared Function _ZipCode_GetImplementationValue(ByVal d As Garant.DetailsClass) As Global.LightSwitchApplication.ZipCode
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.ZipCode, Global.LightSwitchApplication.ZipCode.DetailsClass)(Garant.DetailsClass.PropertySetProperties.ZipCode, d._ZipCode)
            End Function
            
            Private Shared Sub _ZipCode_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As Global.LightSwitchApplication.ZipCode)
                d.SetImplementationValue(Of Global.LightSwitchApplication.ZipCode, Global.LightSwitchApplication.ZipCode.DetailsClass)(Garant.DetailsClass.PropertySetProperties.ZipCode, d._ZipCode, Sub(i, ev) i.ZipCode = ev, v)
            End Sub
            
            Private Shared Sub _ZipCode_Refresh(ByVal d As Garant.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.ZipCode)(Garant.DetailsClass.PropertySetProperties.ZipCode, d._ZipCode)
            End Sub
            
            Private Shared Sub _ZipCode_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Country_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Country).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Country, sf)
            End Sub
            
            Private Shared Function _Country_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Country_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Country_GetCoreImplementationValue(ByVal d As Garant.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Country
            End Function
            
            Private Shared Function _Country_GetImplementationValue(ByVal d As Garant.DetailsClass) As Global.LightSwitchApplication.Country
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Country, Global.LightSwitchApplication.Country.DetailsClass)(Garant.DetailsClass.PropertySetProperties.Country, d._Country)
            End Function
            
            Private Shared Sub _Country_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As Global.LightSwitchApplication.Country)
                d.SetImplementationValue(Of Global.LightSwitchApplication.Country, Global.LightSwitchApplication.Country.DetailsClass)(Garant.DetailsClass.PropertySetProperties.Country, d._Country, Sub(i, ev) i.Country = ev, v)
            End Sub
            
            Private Shared Sub _Country_Refresh(ByVal d As Garant.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Country)(Garant.DetailsClass.PropertySetProperties.Country, d._Country)
            End Sub
            
            Private Shared Sub _Country_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _Numbers_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Numbers).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._Numbers, sf)
            End Sub
            
            Private Shared Function _Numbers_ComputeIsReadOnly(ByVal e As LightSwitchApplication.Garant) As System.Boolean
                Dim result As Boolean = false
                Return result
            End Function
            
            Private Shared Sub _Numbers_Validate(ByVal e As LightSwitchApplication.Garant, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            Private Shared Function _Numbers_GetCoreImplementationValue(ByVal d As Garant.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.Numbers
            End Function
            
            Private Shared Function _Numbers_GetImplementationValue(ByVal d As Garant.DetailsClass) As Global.LightSwitchApplication.Numbers
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.Numbers, Global.LightSwitchApplication.Numbers.DetailsClass)(Garant.DetailsClass.PropertySetProperties.Numbers, d._Numbers)
            End Function
            
            Private Shared Sub _Numbers_SetImplementationValue(ByVal d As Garant.DetailsClass, ByVal v As Global.LightSwitchApplication.Numbers)
                d.SetImplementationValue(Of Global.LightSwitchApplication.Numbers, Global.LightSwitchApplication.Numbers.DetailsClass)(Garant.DetailsClass.PropertySetProperties.Numbers, d._Numbers, Sub(i, ev) i.Numbers = ev, v)
            End Sub
            
            Private Shared Sub _Numbers_Refresh(ByVal d As Garant.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.Numbers)(Garant.DetailsClass.PropertySetProperties.Numbers, d._Numbers)
            End Sub
            
            Private Shared Sub _Numbers_OnValueChanged(ByVal e As LightSwitchApplication.Garant)
            End Sub
            
            Private Shared Sub _ReOffKopfCollection_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of Garant.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data), ByVal d As Garant.DetailsClass, ByVal sf As Object)
                c(d, d._ReOffKopfCollection, sf)
            End Sub
            
            Private Shared Function _ReOffKopfCollection_GetReferencedEntities(ByVal d As Garant.DetailsClass) As System.Collections.Generic.IEnumerable(Of Global.LightSwitchApplication.ReOffKopf)
                Return d.GetReferencedEntities(Of Global.LightSwitchApplication.ReOffKopf, Global.LightSwitchApplication.ReOffKopf.DetailsClass)(Garant.DetailsClass.PropertySetProperties.ReOffKopfCollection, d._ReOffKopfCollection)
            End Function
            
            Private Shared Function _ReOffKopfCollection_GetEntityCollection(ByVal d As Garant.DetailsClass) As System.Collections.IEnumerable
                Return d.ImplementationEntity.ReOffKopfCollection
            End Function
        End Class
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __GarantEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Garant, Garant.DetailsClass).Entry
        
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Id() As Integer
            
            Property RowVersion() As Byte()
            
            Property Anrede() As String
            
            Property Briefanrede() As String
            
            Property Vorname() As String
            
            Property Nachname() As String
            
            Property Adresse() As String
            
            Property Adresse1() As String
            
            Property Telefon() As String
            
            Property Telefon1() As String
            
            Property Fax() As String
            
            Property Handy() As String
            
            Property Email() As String
            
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
            
            Property Garant_Nr() As Global.System.Nullable(Of Integer)
            
            Property ZipCode() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Country() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            Property Numbers() As Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ReadOnly Property ReOffKopfCollection() As System.Collections.IEnumerable
        End Interface
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Integer).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Byte()).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Anrede As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Briefanrede As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Vorname As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Nachname As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Adresse As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Adresse1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Telefon As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Telefon1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Fax As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Handy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Email As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei1 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei2 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei3 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei4 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei5 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei6 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei7 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei8 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei11 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Frei12 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Garant_Nr As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Garant, Garant.DetailsClass, Global.System.Nullable(Of Integer)).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _FullName As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of Garant, Garant.DetailsClass, String).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ZipCode As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ZipCode).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Country As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Country).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Numbers As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.Numbers).Data
        
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ReOffKopfCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of Garant, Garant.DetailsClass, Global.LightSwitchApplication.ReOffKopf).Data
    End Class
End Class
