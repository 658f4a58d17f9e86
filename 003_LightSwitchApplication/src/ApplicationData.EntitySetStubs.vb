Imports System
Imports System.Windows
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Client
Imports Microsoft.LightSwitch.Client.Internal
Imports Microsoft.LightSwitch.Utilities
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework.Implementation
Imports System.ComponentModel.Composition
Imports System.ComponentModel.Composition.Hosting

Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    ''' <summary>
    '''  The Details class for ApplicationData
    ''' </summary>
    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        Partial Friend Class PropertySetProperties

            ''' <summary>
            ''' Reads the MWST entity set's data field from d when the call is made and passes it to
            ''' c together with d and sf. The stub does no work of its own. If d is Nothing, the
            ''' field read throws a NullReferenceException before c runs.
            ''' </summary>
            Private Shared Sub _MWSTSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, MWST).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._MWSTSet, sf)
            End Sub

            ''' <summary>
            ''' Works the same way as the stub above, but for the MWSTDetail set. The second type
            ''' argument of the callback must match this field's Data type exactly, so a change to
            ''' the field's entity type must also be made in this signature.
            ''' </summary>
            Private Shared Sub _MWSTDetailSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, MWSTDetail).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._MWSTDetailSet, sf)
            End Sub

            ''' <summary>
            ''' Passes the Medikamente set's data to c. sf is typed Object and the stub never
            ''' inspects it, so whatever state the caller supplies reaches c as it was given.
            ''' </summary>
            Private Shared Sub _MedikamenteSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Medikamente).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._MedikamenteSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the Zahlungskonditionen set's data. The stub is Shared and holds no state
            ''' of its own, so the instance whose field is read comes only from d.
            ''' </summary>
            Private Shared Sub _ZahlungskonditionenSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ZahlungskonditionenSet, sf)
            End Sub

            ''' <summary>
            ''' The field is named _TarifSet but its entity type is TarifSetItem. If either name is
            ''' changed, the generic argument here must stay in step with the field's declared type.
            ''' </summary>
            Private Shared Sub _TarifSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._TarifSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the Subtotal set's data. The arguments go to c in the fixed order details,
            ''' field data, state, which matches the parameter order of DetailsCallback.
            ''' </summary>
            Private Shared Sub _SubtotalSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Subtotal).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._SubtotalSet, sf)
            End Sub

            ''' <summary>
            ''' The field name ends in Set while its entity type is TarifChildSetItem, as with
            ''' _TarifSet. Both names in the signature must follow the field's declaration.
            ''' </summary>
            Private Shared Sub _TarifChildSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._TarifChildSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the Labor set's data. No argument is checked here, so if the callback c is
            ''' Nothing, the invocation itself throws.
            ''' </summary>
            Private Shared Sub _LaborSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._LaborSet, sf)
            End Sub

            ''' <summary>
            ''' Pairs the _LaborChildSet field with the entity type LaborChildSetItem. It forwards
            ''' that field's data in the same way the TarifChildSet stub does.
            ''' </summary>
            Private Shared Sub _LaborChildSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._LaborChildSet, sf)
            End Sub

            ''' <summary>
            ''' Handles the Labor01 set. Labor01 is a different type from Labor, so each gets its
            ''' own stub with its own generic argument, and the two cannot be swapped.
            ''' </summary>
            Private Shared Sub _Labor01Set_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor01).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._Labor01Set, sf)
            End Sub

            ''' <summary>
            ''' Passes on the LaborChild01 set's data. The field is read at the moment c is invoked,
            ''' so c receives whatever value d holds for it at that time.
            ''' </summary>
            Private Shared Sub _LaborChild01Set_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._LaborChild01Set, sf)
            End Sub

            ''' <summary>
            ''' Handles the Tarif01 set. Like the Labor01 stub, it reads the field from the d it is
            ''' given rather than from any shared instance.
            ''' </summary>
            Private Shared Sub _Tarif01Set_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Tarif01).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._Tarif01Set, sf)
            End Sub

            ''' <summary>
            ''' Passes the TarifChild01 field, d and sf to c. The stub itself returns nothing, so
            ''' any outcome has to be kept by the callback.
            ''' </summary>
            Private Shared Sub _TarifChild01Set_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._TarifChild01Set, sf)
            End Sub

            ''' <summary>
            ''' Handles the ModusTarif set. The only things that vary between stubs are the entity
            ''' type in the callback signature and the field that is read.
            ''' </summary>
            Private Shared Sub _ModusTarifSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ModusTarifSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the ModusTarifChild set's data. The entity type here must be
            ''' ModusTarifChild, not ModusTarif, or the field would not match the callback's
            ''' parameter type.
            ''' </summary>
            Private Shared Sub _ModusTarifChildSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ModusTarifChildSet, sf)
            End Sub

            ''' <summary>
            ''' Handles the ModusLabor set. It follows the same rules as the other stubs: d must not
            ''' be Nothing, and sf is passed through without being read.
            ''' </summary>
            Private Shared Sub _ModusLaborSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ModusLaborSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the ModusLaborChild set's data. Its pairing with the ModusLabor stub
            ''' mirrors the ModusTarif and ModusTarifChild pair above.
            ''' </summary>
            Private Shared Sub _ModusLaborChildSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ModusLaborChildSet, sf)
            End Sub

            ''' <summary>
            ''' Handles the ReOffKopf set. The field read and the callback type both name ReOffKopf,
            ''' and they must be changed together.
            ''' </summary>
            Private Shared Sub _ReOffKopfSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ReOffKopfSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the ReOffPos set's data. It is a separate stub from the ReOffKopf one
            ''' because each entity type needs a callback closed over its own Data type.
            ''' </summary>
            Private Shared Sub _ReOffPosSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ReOffPosSet, sf)
            End Sub

            ''' <summary>
            ''' Handles the set of the entity type named Parameter. Here Parameter is that type's
            ''' name, not a method parameter, and the stub treats it like any other entity type.
            ''' </summary>
            Private Shared Sub _ParameterSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Parameter).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._ParameterSet, sf)
            End Sub

            ''' <summary>
            ''' Passes on the TarifBlock set's data. The stub relies on the field and on nothing
            ''' else in d.
            ''' </summary>
            Private Shared Sub _TarifBlockSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._TarifBlockSet, sf)
            End Sub

            ''' <summary>
            ''' Handles the TarifBlockDetail set. Because the field's type is tied to
            ''' TarifBlockDetail, the callback passed in must be built for that same entity type.
            ''' </summary>
            Private Shared Sub _TarifBlockDetailSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._TarifBlockDetailSet, sf)
            End Sub

            ''' <summary>
            ''' The field _Table1ItemSet holds Table1Item entities. As the last stub in the class,
            ''' it follows the same pattern: it reads the field from d and passes it with d and sf
            ''' to c.
            ''' </summary>
            Private Shared Sub _Table1ItemSet_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Table1Item).Data), ByVal d As ApplicationData.DetailsClass, ByVal sf As Object)
                c(d, d._Table1ItemSet, sf)
            End Sub
        End Class

    End Class

End Class
