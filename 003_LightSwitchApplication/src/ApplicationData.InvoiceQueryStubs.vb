Option Strict Off
Option Explicit On

Partial Public Class ApplicationData
    Inherits Global.Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

#Region "Details type"

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, DetailsClass, DetailsClass.PropertySet, DetailsClass.MethodSet)

#Region "Customizable method set class"

        Partial Friend Class MethodSetProperties
#Region "Query - ModusTarifSet_Single"

            ''' <summary>
            ''' Hands a caller-supplied callback the ModusTarif single-result query member of the
            ''' given DetailsClass instance. The method is Shared and keeps no state of its own, so
            ''' one stub serves every DetailsClass object. The per-instance data lives on d and is
            ''' picked out here, which lets the callback work on that member without naming it.
            ''' </summary>
            Private Shared Sub _ModusTarifSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusTarif).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Arguments reach the callback in the order details, member, sf, and sf is passed
                ' on exactly as received. The callback's second type argument fixes which member
                ' type it accepts, so the member chosen here must be the CreateScalarQueryMethod
                ' Data for ModusTarif.
                c.Invoke(d, d._ModusTarifSet_Single, sf)
            End Sub


#End Region

#Region "Query - ModusTarifSet_SingleOrDefault"

            ''' <summary>
            ''' Routes the callback the same way as the Single stub above, but selects d's
            ''' ModusTarif SingleOrDefault member. Both stubs share one callback type, so the member
            ''' chosen on the next line is the only thing that tells them apart.
            ''' </summary>
            Private Shared Sub _ModusTarifSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusTarif).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Nothing is checked before the call: a Nothing d fails here on the member access,
                ' while a Nothing sf is simply forwarded to the callback.
                c.Invoke(d, d._ModusTarifSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - ModusTarifChildSet_Single"

            ''' <summary>
            ''' Routes the callback to d's ModusTarifChild single-result member. The entity in c's
            ''' signature is ModusTarifChild, not ModusTarif, so this stub and the ModusTarif stubs
            ''' cannot stand in for each other.
            ''' </summary>
            Private Shared Sub _ModusTarifChildSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusTarifChild).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModusTarifChildSet_Single, sf)
            End Sub


#End Region

#Region "Query - ModusTarifChildSet_SingleOrDefault"

            ''' <summary>
            ''' SingleOrDefault counterpart for ModusTarifChild, with the same shape as the Single
            ''' stub above and differing only in the member passed to c.
            ''' </summary>
            Private Shared Sub _ModusTarifChildSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusTarifChild).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModusTarifChildSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - ModusLaborSet_Single"

            ''' <summary>
            ''' Routes the callback to d's ModusLabor single-result member, keeping the details,
            ''' member, sf argument order used by every stub in this class.
            ''' </summary>
            Private Shared Sub _ModusLaborSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusLabor).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModusLaborSet_Single, sf)
            End Sub


#End Region

#Region "Query - ModusLaborSet_SingleOrDefault"

            ''' <summary>
            ''' ModusLabor SingleOrDefault counterpart. Its callback type is identical to the Single
            ''' stub's, so only the selected member differs.
            ''' </summary>
            Private Shared Sub _ModusLaborSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusLabor).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModusLaborSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - ModusLaborChildSet_Single"

            ''' <summary>
            ''' Routes the callback to d's ModusLaborChild single-result member. Its typing is
            ''' separate from the ModusLabor stubs, just as the ModusTarif and ModusTarifChild pairs
            ''' are kept apart.
            ''' </summary>
            Private Shared Sub _ModusLaborChildSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusLaborChild).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModusLaborChildSet_Single, sf)
            End Sub


#End Region

#Region "Query - ModusLaborChildSet_SingleOrDefault"

            ''' <summary>
            ''' ModusLaborChild SingleOrDefault counterpart. Together with the Single stub above, it
            ''' gives that entity's two scalar query members their accessors.
            ''' </summary>
            Private Shared Sub _ModusLaborChildSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ModusLaborChild).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModusLaborChildSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - ReOffKopfSet_Single"

            ''' <summary>
            ''' Routes the callback to d's ReOffKopf single-result member.
            ''' </summary>
            Private Shared Sub _ReOffKopfSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ReOffKopf).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ReOffKopfSet_Single, sf)
            End Sub


#End Region

#Region "Query - ReOffKopfSet_SingleOrDefault"

            ''' <summary>
            ''' ReOffKopf SingleOrDefault counterpart; a change to the ReOffKopf entity type must be
            ''' carried into both of these stubs' callback signatures.
            ''' </summary>
            Private Shared Sub _ReOffKopfSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ReOffKopf).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ReOffKopfSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - ReOffPosSet_Single"

            ''' <summary>
            ''' Routes the callback to d's ReOffPos single-result member.
            ''' </summary>
            Private Shared Sub _ReOffPosSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ReOffPos).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ReOffPosSet_Single, sf)
            End Sub


#End Region

#Region "Query - ReOffPosSet_SingleOrDefault"

            ''' <summary>
            ''' ReOffPos SingleOrDefault counterpart of the stub above.
            ''' </summary>
            Private Shared Sub _ReOffPosSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, ReOffPos).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ReOffPosSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - QryModusDetail"

            ''' <summary>
            ''' Unlike the scalar stubs above, c here is typed over CreateQueryMethod rather than
            ''' CreateScalarQueryMethod. It therefore targets a query member whose element type is
            ''' ModusTarifChild, which the name QryModusDetail does not reveal.
            ''' </summary>
            Private Shared Sub _QryModusDetail_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, ModusTarifChild).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' Passes d's QryModusDetail member. Changing that member's element type means
                ' changing the type argument in c's signature in step, or the two no longer match.
                c.Invoke(d, d._QryModusDetail, sf)
            End Sub


#End Region

#Region "Query - QryModusLaborDetail"

            ''' <summary>
            ''' Query-method stub whose element type is ModusLaborChild. It mirrors the
            ''' QryModusDetail stub, which uses ModusTarifChild, for the labor entities.
            ''' </summary>
            Private Shared Sub _QryModusLaborDetail_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, ModusLaborChild).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryModusLaborDetail, sf)
            End Sub


#End Region

#Region "Query - ParameterSet_Single"

            ''' <summary>
            ''' Routes the callback to d's Parameter single-result member.
            ''' </summary>
            Private Shared Sub _ParameterSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Parameter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ParameterSet_Single, sf)
            End Sub


#End Region

#Region "Query - ParameterSet_SingleOrDefault"

            ''' <summary>
            ''' Parameter SingleOrDefault counterpart of the stub above.
            ''' </summary>
            Private Shared Sub _ParameterSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Parameter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ParameterSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - QryParameterSearch"

            ''' <summary>
            ''' Query-method stub for QryParameterSearch. Its element type is Parameter, the same
            ''' entity the two scalar stubs above serve, but it uses the CreateQueryMethod callback
            ''' type instead of the scalar one.
            ''' </summary>
            Private Shared Sub _QryParameterSearch_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Parameter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryParameterSearch, sf)
            End Sub


#End Region

#Region "Query - QryBehandelnder"

            ''' <summary>
            ''' Query-method stub for QryBehandelnder. Its element type is Mitarbeiter, which
            ''' appears nowhere in the query's name, so check c's signature rather than the name
            ''' when tracing what it returns.
            ''' </summary>
            Private Shared Sub _QryBehandelnder_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Mitarbeiter).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryBehandelnder, sf)
            End Sub


#End Region

#Region "Query - QrySubtotalSearch"

            ''' <summary>
            ''' Query-method stub for QrySubtotalSearch, typed over Subtotal entities.
            ''' </summary>
            Private Shared Sub _QrySubtotalSearch_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, Subtotal).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QrySubtotalSearch, sf)
            End Sub


#End Region

#Region "Query - TarifBlockSet_Single"

            ''' <summary>
            ''' Routes the callback to d's TarifBlock single-result member.
            ''' </summary>
            Private Shared Sub _TarifBlockSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifBlock).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifBlockSet_Single, sf)
            End Sub


#End Region

#Region "Query - TarifBlockSet_SingleOrDefault"

            ''' <summary>
            ''' TarifBlock SingleOrDefault counterpart of the stub above.
            ''' </summary>
            Private Shared Sub _TarifBlockSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifBlock).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifBlockSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - TarifBlockDetailSet_Single"

            ''' <summary>
            ''' Routes the callback to d's TarifBlockDetail single-result member, typed separately
            ''' from the TarifBlock stubs above.
            ''' </summary>
            Private Shared Sub _TarifBlockDetailSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifBlockDetail).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifBlockDetailSet_Single, sf)
            End Sub


#End Region

#Region "Query - TarifBlockDetailSet_SingleOrDefault"

            ''' <summary>
            ''' TarifBlockDetail SingleOrDefault counterpart of the stub above.
            ''' </summary>
            Private Shared Sub _TarifBlockDetailSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, TarifBlockDetail).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._TarifBlockDetailSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - Table1ItemSet_Single"

            ''' <summary>
            ''' Routes the callback to d's Table1Item single-result member.
            ''' </summary>
            Private Shared Sub _Table1ItemSet_Single_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Table1Item).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Table1ItemSet_Single, sf)
            End Sub


#End Region

#Region "Query - Table1ItemSet_SingleOrDefault"

            ''' <summary>
            ''' Table1Item SingleOrDefault counterpart of the stub above.
            ''' </summary>
            Private Shared Sub _Table1ItemSet_SingleOrDefault_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, DetailsClass, Table1Item).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Table1ItemSet_SingleOrDefault, sf)
            End Sub


#End Region

#Region "Query - QryTarifBlockErfassungsCode"

            ''' <summary>
            ''' Query-method stub for QryTarifBlockErfassungsCode. Its element type is TarifBlock,
            ''' the same entity as the TarifBlock scalar stubs, but it uses the CreateQueryMethod
            ''' callback type.
            ''' </summary>
            Private Shared Sub _QryTarifBlockErfassungsCode_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, TarifBlock).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryTarifBlockErfassungsCode, sf)
            End Sub


#End Region

#Region "Query - QryRgOffSearch"

            ''' <summary>
            ''' Query-method stub for QryRgOffSearch. Its element type is ReOffKopf, the same entity
            ''' as the ReOffKopf scalar stubs, even though the query name spells the prefix
            ''' differently.
            ''' </summary>
            Private Shared Sub _QryRgOffSearch_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, ReOffKopf).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._QryRgOffSearch, sf)
            End Sub


#End Region

#Region "Query - QrySearchReOffPos"

            ''' <summary>
            ''' Query-method stub for QrySearchReOffPos, typed over ReOffPos entities like the
            ''' ReOffPos scalar stubs.
            ''' </summary>
            Private Shared Sub _QrySearchReOffPos_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of ApplicationData, DetailsClass, ReOffPos).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' As in every stub here, the Shared method adds no logic of its own; what the
                ' query does is decided by the callback and the selected member of d.
                c.Invoke(d, d._QrySearchReOffPos, sf)
            End Sub


#End Region

        End Class

#End Region
    End Class
#End Region

End Class
