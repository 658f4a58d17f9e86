Partial Public NotInheritable Class Patient
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of Patient, Patient.DetailsClass)

    ''' <summary>
    ''' Each property here keeps its value in the entity's details object, looked up by a
    ''' PropertySetProperties member, not in a field of this class. A getter and its setter must
    ''' name the same member and the same type argument as the property. Otherwise they read or
    ''' write another property's slot. DebuggerNonUserCode makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Recall_wie_oft As Nullable(Of Integer)
        Get
            ' Nothing means no interval is stored. Test HasValue before doing arithmetic,
            ' because reading Value of an empty Nullable(Of Integer) throws
            ' InvalidOperationException.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Nullable(Of Integer))(Me, Patient.DetailsClass.PropertySetProperties.Recall_wie_oft)
        End Get
        Set(value As Nullable(Of Integer))
            ' The value goes through SetValue rather than a field, so the framework sees the
            ' change. Assigning Nothing clears the value; it does not store zero.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Nullable(Of Integer))(Me, Patient.DetailsClass.PropertySetProperties.Recall_wie_oft, value)
        End Set
    End Property

    ''' <summary>
    ''' Date here is System.DateTime, so the stored value can carry a time of day as well as the
    ''' day. Today is midnight, so a value of 14:30 on the current day compares as later than Today,
    ''' and a test such as Recall_letzter_Termin = Today gives False. Compare
    ''' Recall_letzter_Termin.Value.Date when only the day matters, and only after HasValue is True.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Recall_letzter_Termin As Nullable(Of Date)
        Get
            ' Nothing means no date is set. In VB, comparing an empty Nullable(Of Date) gives
            ' Nothing, and an If treats that as False, so a missing date silently fails every
            ' date test.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Nullable(Of Date))(Me, Patient.DetailsClass.PropertySetProperties.Recall_letzter_Termin)
        End Get
        Set(value As Nullable(Of Date))
            ' Assigning Nothing clears the stored date rather than setting a default date.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Nullable(Of Date))(Me, Patient.DetailsClass.PropertySetProperties.Recall_letzter_Termin, value)
        End Set
    End Property

    ''' <summary>
    ''' Arithmetic on Nullable(Of Integer) carries the missing value along. With Recall_wie holding
    ''' 6, Recall_wie + 1 gives 7. With Nothing, the same expression gives Nothing rather than 1,
    ''' and passing that result back to the setter clears the slot instead of storing a number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Recall_wie As Nullable(Of Integer)
        Get
            ' The same rule applies as for Recall_wie_oft: test HasValue before using the
            ' number.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Nullable(Of Integer))(Me, Patient.DetailsClass.PropertySetProperties.Recall_wie)
        End Get
        Set(value As Nullable(Of Integer))
            ' Zero and Nothing stay distinct here. Setting 0 stores a value whose HasValue is
            ' True, while Nothing stores no value. A test such as Recall_wie.GetValueOrDefault() =
            ' 0 is True in both cases, so it cannot tell them apart.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Nullable(Of Integer))(Me, Patient.DetailsClass.PropertySetProperties.Recall_wie, value)
        End Set
    End Property

    ''' <summary>
    ''' ag_Anrede starts the run of ag_ text properties, which goes on through ag_Email. Ag_PlzOrt
    ''' and ag_Land further down complete the group. Each has its own key, and nothing in this class
    ''' keeps the group consistent. Clearing ag_Name, for example, leaves every other ag_ value in
    ''' place.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ag_Anrede As String
        Get
            ' The employer's text properties can return Nothing as well as an empty string.
            ' Code that builds a letter or address line should treat both as missing.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Anrede)
        End Get
        Set(value As String)
            ' The string goes to SetValue as given. No trimming, length check or turning of an
            ' empty string into Nothing happens in this class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Anrede, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ag_Titel As String
        Get
            ' Each read goes to the details object under the ag_Titel key; no field of this class
            ' caches it. Two reads can therefore differ if the property was set between them.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Titel)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Titel, value)
        End Set
    End Property

    ''' <summary>
    ''' ag_Briefanrede and ag_Anrede are separate slots, and neither is derived from the other.
    ''' Setting one neither fills nor overwrites the other, so code that needs both has to set both.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_Briefanrede As String
        Get
            ' A value made only of spaces is neither Nothing nor empty, so it passes both of those
            ' checks. String.IsNullOrWhiteSpace(ag_Briefanrede) catches all three cases before the
            ' text is placed in a letter.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Briefanrede)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Briefanrede, value)
        End Set
    End Property

    ''' <summary>
    ''' ag_Name and ag_vorname are stored separately, so the caller has to join a full name. In VB,
    ''' &amp; treats Nothing as an empty string. With ag_vorname Nothing and ag_Name "Abc",
    ''' ag_vorname &amp; " " &amp; ag_Name yields " Abc" with a leading space, so test each part
    ''' before adding the separator.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_Name As String
        Get
            ' The text comes back with the casing it was stored with. Under Option Compare Binary,
            ' ag_Name = "abc" is False when the stored value is "Abc".
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Name)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Name, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_vorname As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_vorname)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_vorname, value)
        End Set
    End Property

    ''' <summary>
    ''' The address text sits here as a plain String. Ag_PlzOrt and ag_Land are entity references
    ''' kept under their own keys. A full address for this group is therefore built from up to four
    ''' properties: ag_Adresse, ag_Adresse1, Ag_PlzOrt and ag_Land.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_Adresse As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Adresse)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Adresse, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_Adresse1 As String
        Get
            ' ag_Adresse1 has its own key, separate from ag_Adresse. Writing one never changes
            ' the other.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Adresse1)
        End Get
        Set(value As String)
            ' ag_Adresse1 can hold a value while ag_Adresse is Nothing, because nothing here
            ' orders or links the two lines. Code that prints them together has to skip whichever
            ' one is empty.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Adresse1, value)
        End Set
    End Property

    ''' <summary>
    ''' ag_Tel1, ag_Tel2, ag_Fax, ag_Handy and ag_Email are stored as entered, with no format or
    ''' pattern check in this class. Code that uses them must handle Nothing, empty text and
    ''' free-form values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ag_Tel1 As String
        Get
            ' The number comes back as text, so leading zeros and a leading + are kept. Converting
            ' it to a numeric type would lose them: "0123" becomes 123.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Tel1)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Tel1, value)
        End Set
    End Property

    ''' <summary>
    ''' ag_Tel2 is not a fallback for ag_Tel1, since each getter reads only its own key. A caller
    ''' can pick one with If(ag_Tel1, ag_Tel2), which returns ag_Tel2 only when ag_Tel1 is Nothing.
    ''' If ag_Tel1 is "", the result is "" and not the second number.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_Tel2 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Tel2)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Tel2, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ag_Fax As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Fax)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Fax, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ag_Handy As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Handy)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Handy, value)
        End Set
    End Property

    ''' <summary>
    ''' In VB, ag_Email = "" is also True when ag_Email is Nothing, because the string = operator
    ''' treats Nothing as empty. String.IsNullOrEmpty(ag_Email) gives the same answer without
    ''' depending on that rule.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property ag_Email As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Email)
        End Get
        Set(value As String)
            ' The address is stored exactly as given, surrounding spaces included. A value such as
            ' " a@b " has to be trimmed before it is used as an address.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.ag_Email, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Frei1 As String
        Get
            ' Frei1 to Frei12 each have their own key and share only the naming pattern.
            ' Nothing here offers indexed access to them, so code that handles all twelve has
            ' to name each property.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei1)
        End Get
        Set(value As String)
            ' Writing Frei1 changes only its own slot. Swapping two Frei values therefore needs a
            ' temporary variable: t = Frei1, then Frei1 = Frei2, then Frei2 = t.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei1, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Frei2 As String
        Get
            ' Because the Frei properties can only be reached by name, a loop needs an explicit
            ' array such as {Frei1, Frei2, Frei3}. That array holds the current strings, not links
            ' to the slots, so assigning into its elements does not change the entity. Each change
            ' has to go back through the named property.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei2)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei2, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Frei3 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei3)
        End Get
        Set(value As String)
            ' The property name and both PropertySetProperties references are the three places
            ' that must change together when this block is copied to add another free field.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei3, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Frei4 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei4)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei4, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Frei5 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei5)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei5, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Frei6 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei6)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei6, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Frei7 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei7)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei7, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Frei8 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei8)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei8, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Frei9 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei9)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei9, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Frei10 As String
        Get
            ' Frei10 to Frei12 have two-digit suffixes. Sorting the property names as text gives
            ' Frei1, Frei10, Frei11, Frei12, Frei2, so code that orders them by name must sort on
            ' the number after "Frei".
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei10)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei10, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Frei11 As String
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei11)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei11, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property Frei12 As String
        Get
            ' Frei12 ends the run. Each Frei getter and setter names its own member, so adding
            ' another free field takes a new property and a new key rather than reusing an
            ' existing one.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei12)
        End Get
        Set(value As String)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of String)(Me, Patient.DetailsClass.PropertySetProperties.Frei12, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property PlzOrt As ZipCode
        Get
            ' PlzOrt, e_plzOrt and Ag_PlzOrt are three independent references to ZipCode.
            ' Setting one never changes the others, and Nothing means no postal code is linked
            ' for that address.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of ZipCode)(Me, Patient.DetailsClass.PropertySetProperties.PlzOrt)
        End Get
        Set(value As ZipCode)
            ' Setting Nothing unlinks the postal code for this address and leaves Land as it was.
            ' Setting a ZipCode likewise does nothing to Land.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of ZipCode)(Me, Patient.DetailsClass.PropertySetProperties.PlzOrt, value)
        End Set
    End Property

    ''' <summary>
    ''' e_plzOrt is the postal-code reference of the e_ group and pairs with e_Land. VB ignores case
    ''' in identifiers, so writing e_PlzOrt in code still binds here, while the stored slot is
    ''' always the e_plzOrt key.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property e_plzOrt As ZipCode
        Get
            ' When no postal code is linked, reading a member through e_plzOrt throws
            ' NullReferenceException. Test e_plzOrt IsNot Nothing before reading its members.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of ZipCode)(Me, Patient.DetailsClass.PropertySetProperties.e_plzOrt)
        End Get
        Set(value As ZipCode)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of ZipCode)(Me, Patient.DetailsClass.PropertySetProperties.e_plzOrt, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Ag_PlzOrt As ZipCode
        Get
            ' VB ignores case in identifiers, so a new member that differs from Ag_PlzOrt or
            ' any ag_ member only by letter case would clash with it. Keep the existing
            ' spellings.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of ZipCode)(Me, Patient.DetailsClass.PropertySetProperties.Ag_PlzOrt)
        End Get
        Set(value As ZipCode)
            ' Assigning the same ZipCode object to Ag_PlzOrt and to PlzOrt stores it under two
            ' keys. Later setting either property to Nothing or to another ZipCode leaves the
            ' other one linked.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of ZipCode)(Me, Patient.DetailsClass.PropertySetProperties.Ag_PlzOrt, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Land As Country
        Get
            ' Land, e_Land and ag_Land match the three postal-code properties by prefix. This
            ' class does not check that a chosen Country agrees with the linked ZipCode.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Country)(Me, Patient.DetailsClass.PropertySetProperties.Land)
        End Get
        Set(value As Country)
            ' Setting Land to Nothing leaves PlzOrt linked, and clearing PlzOrt leaves Land set. A
            ' half-filled address is therefore a state that code reading these properties must
            ' handle.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Country)(Me, Patient.DetailsClass.PropertySetProperties.Land, value)
        End Set
    End Property

    ''' <summary>
    ''' e_Land pairs with e_plzOrt. Copying the unprefixed address into the e_ slots takes one
    ''' assignment per slot, such as e_plzOrt = PlzOrt and e_Land = Land, because no member here
    ''' copies a whole group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property e_Land As Country
        Get
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Country)(Me, Patient.DetailsClass.PropertySetProperties.e_Land)
        End Get
        Set(value As Country)
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Country)(Me, Patient.DetailsClass.PropertySetProperties.e_Land, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Property ag_Land As Country
        Get
            ' ag_Land differs in case from Ag_PlzOrt but belongs to the same employer group.
            ' The case-insensitivity rule above applies to it too.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Country)(Me, Patient.DetailsClass.PropertySetProperties.ag_Land)
        End Get
        Set(value As Country)
            ' ag_Land and Land may point to the same Country or to different ones, and this class
            ' keeps no link between the two slots.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Country)(Me, Patient.DetailsClass.PropertySetProperties.ag_Land, value)
        End Set
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Property Numbers As Numbers
        Get
            ' The property has the same name as its type. Nothing means no numbering link is
            ' set.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of Numbers)(Me, Patient.DetailsClass.PropertySetProperties.Numbers)
        End Get
        Set(value As Numbers)
            ' Reading a member through Numbers while it is Nothing throws NullReferenceException,
            ' so test Numbers IsNot Nothing first. Assigning another Numbers entity replaces the
            ' link rather than changing the entity that was linked before.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).SetValue(Of Numbers)(Me, Patient.DetailsClass.PropertySetProperties.Numbers, value)
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public ReadOnly Property ReOffKopfCollection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of ReOffKopf)
        Get
            ' There is no setter, because the entity owns the collection object. Add or remove
            ' ReOffKopf items through it rather than replacing it. The type argument is the
            ' element type ReOffKopf, not the collection type.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetValue(Of ReOffKopf)(Me, Patient.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public ReadOnly Property ReOffKopfCollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of ReOffKopf)
        Get
            ' This uses the same PropertySetProperties member as ReOffKopfCollection, so both
            ' describe one relation; renaming the relation must change both. The result is a
            ' composable query: filters added to it apply when it runs, not to the items
            ' already loaded into the collection.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Patient, Patient.DetailsClass).GetQuery(Of ReOffKopf)(Me, Patient.DetailsClass.PropertySetProperties.ReOffKopfCollection)
        End Get
    End Property

End Class
