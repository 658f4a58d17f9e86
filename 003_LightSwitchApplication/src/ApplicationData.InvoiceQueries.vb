' Exposes typed entry points on the LightSwitch data service for fetching single records by Id and
' for running named, parameterised queries. Every method takes the same path: it looks up the
' matching operation on Details.Methods, builds an invocation from its arguments with
' CreateInvocation, and returns what Execute yields. No state is held here, and no call order is
' required, because each call stands alone. Paired _Single and _SingleOrDefault methods exist for
' each entity set, and the query methods return composable queryables rather than materialised
' lists.
Imports Microsoft.LightSwitch

Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    ''' <summary>
    ''' Passes the nullable Id through unchanged, so a Nothing value reaches the invocation as is.
    ''' The result type comes from the generic Execute of the named operation.
    ''' </summary>
    Public Function ModusTarifChildSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ModusTarifChild
        Return Me.Details.Methods.ModusTarifChildSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    ''' <summary>
    ''' Builds its invocation exactly as ModusTarifChildSet_Single does. Any difference in behaviour
    ''' when no row matches comes from the separately named SingleOrDefault operation, not from this
    ''' wrapper.
    ''' </summary>
    Public Function ModusTarifChildSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ModusTarifChild
        Return Me.Details.Methods.ModusTarifChildSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    ''' <summary>
    ''' Follows the same Single and SingleOrDefault pattern as the tariff child set, here for
    ''' ModusLabor records.
    ''' </summary>
    Public Function ModusLaborSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ModusLabor
        Return Me.Details.Methods.ModusLaborSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ModusLaborSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ModusLabor
        Return Me.Details.Methods.ModusLaborSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ModusLaborChildSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ModusLaborChild
        Return Me.Details.Methods.ModusLaborChildSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ModusLaborChildSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ModusLaborChild
        Return Me.Details.Methods.ModusLaborChildSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    ''' <summary>
    ''' The ReOffKopf lookups by Id pair with QryRgOffSearch below, which returns the same entity
    ''' type as a queryable rather than a single record.
    ''' </summary>
    Public Function ReOffKopfSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ReOffKopf
        Return Me.Details.Methods.ReOffKopfSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ReOffKopfSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ReOffKopf
        Return Me.Details.Methods.ReOffKopfSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ReOffPosSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ReOffPos
        Return Me.Details.Methods.ReOffPosSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ReOffPosSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.ReOffPos
        Return Me.Details.Methods.ReOffPosSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    ''' <summary>
    ''' Arguments are passed to CreateInvocation in declaration order, Id first and then the date.
    ''' Swapping them would bind values to the wrong query parameters. Either argument may be
    ''' Nothing, since both are nullable.
    ''' </summary>
    Public Function QryModusDetail(ByVal ParamId As System.Nullable(Of Integer), ByVal ParamGueltig_ab As System.Nullable(Of Date)) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.ModusTarifChild)
        Return Me.Details.Methods.QryModusDetail.CreateInvocation(ParamId, ParamGueltig_ab).Execute()
    End Function
    
    ''' <summary>
    ''' Mirrors QryModusDetail for labor child rows. The date parameter here is ParamTp_Datum rather
    ''' than ParamGueltig_ab, so callers must supply the date that the operation expects.
    ''' </summary>
    Public Function QryModusLaborDetail(ByVal ParamId As System.Nullable(Of Integer), ByVal ParamTp_Datum As System.Nullable(Of Date)) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.ModusLaborChild)
        Return Me.Details.Methods.QryModusLaborDetail.CreateInvocation(ParamId, ParamTp_Datum).Execute()
    End Function
    
    Public Function ParameterSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.Parameter
        Return Me.Details.Methods.ParameterSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function ParameterSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.Parameter
        Return Me.Details.Methods.ParameterSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    ''' <summary>
    ''' Forwards the code string unchanged, so trimming or case handling, if any, happens inside the
    ''' operation.
    ''' </summary>
    Public Function QryParameterSearch(ByVal ParamCode As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.Parameter)
        Return Me.Details.Methods.QryParameterSearch.CreateInvocation(ParamCode).Execute()
    End Function
    
    ''' <summary>
    ''' Takes no parameters, so it hands CreateInvocation an empty Object array (New Object(-1) {}
    ''' declares an upper bound of -1, giving zero elements). This keeps the call shape the same as
    ''' in the parameterised methods.
    ''' </summary>
    Public Function QryBehandelnder() As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.Mitarbeiter)
        Return Me.Details.Methods.QryBehandelnder.CreateInvocation(New Object(-1) {}).Execute()
    End Function
    
    ''' <summary>
    ''' Unlike the other queries, the parameter name here carries no Param prefix. Only its position
    ''' matters, because the value is passed positionally.
    ''' </summary>
    Public Function QrySubtotalSearch(ByVal Bezeichnung_D As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.Subtotal)
        Return Me.Details.Methods.QrySubtotalSearch.CreateInvocation(Bezeichnung_D).Execute()
    End Function
    
    Public Function TarifBlockSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.TarifBlock
        Return Me.Details.Methods.TarifBlockSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function TarifBlockSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.TarifBlock
        Return Me.Details.Methods.TarifBlockSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    Public Function TarifBlockDetailSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.TarifBlockDetail
        Return Me.Details.Methods.TarifBlockDetailSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function TarifBlockDetailSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.TarifBlockDetail
        Return Me.Details.Methods.TarifBlockDetailSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    Public Function Table1ItemSet_Single(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.Table1Item
        Return Me.Details.Methods.Table1ItemSet_Single.CreateInvocation(Id).Execute()
    End Function
    
    Public Function Table1ItemSet_SingleOrDefault(ByVal Id As System.Nullable(Of Integer)) As LightSwitchApplication.Table1Item
        Return Me.Details.Methods.Table1ItemSet_SingleOrDefault.CreateInvocation(Id).Execute()
    End Function
    
    ''' <summary>
    ''' Returns a queryable of TarifBlock rather than a single block, so a caller expecting one
    ''' match must pick it from the results itself.
    ''' </summary>
    Public Function QryTarifBlockErfassungsCode(ByVal ParamErfassungscode As String) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.TarifBlock)
        Return Me.Details.Methods.QryTarifBlockErfassungsCode.CreateInvocation(ParamErfassungscode).Execute()
    End Function
    
    ''' <summary>
    ''' Takes a nullable Id but returns a queryable of ReOffKopf rather than one record, unlike
    ''' ReOffKopfSet_Single.
    ''' </summary>
    Public Function QryRgOffSearch(ByVal ParamId As System.Nullable(Of Integer)) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.ReOffKopf)
        Return Me.Details.Methods.QryRgOffSearch.CreateInvocation(ParamId).Execute()
    End Function
    
    ''' <summary>
    ''' Named with a Search prefix, unlike QryRgOffSearch, yet it follows the same pattern: a
    ''' nullable Id goes in and a queryable of ReOffPos comes out.
    ''' </summary>
    Public Function QrySearchReOffPos(ByVal Id As System.Nullable(Of Integer)) As Microsoft.LightSwitch.IDataServiceQueryable(Of LightSwitchApplication.ReOffPos)
        Return Me.Details.Methods.QrySearchReOffPos.CreateInvocation(Id).Execute()
    End Function
End Class
