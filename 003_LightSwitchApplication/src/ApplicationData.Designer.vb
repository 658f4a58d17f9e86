Option Infer Off

Partial Public Class ApplicationData
    Inherits Global.Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        Partial Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.DataServicePropertySet(Of ApplicationData, ApplicationData.DetailsClass)

            Public Overloads ReadOnly Property MedikamenteSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Medikamente)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.MedikamenteSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Medikamente))
                End Get
            End Property
            Public Overloads ReadOnly Property ZahlungskonditionenSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ZahlungskonditionenSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Zahlungskonditionen))
                End Get
            End Property
            Public Overloads ReadOnly Property TarifSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.TarifSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifSetItem))
                End Get
            End Property
            Public Overloads ReadOnly Property SubtotalSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Subtotal)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.SubtotalSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Subtotal))
                End Get
            End Property
            Public Overloads ReadOnly Property TarifChildSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.TarifChildSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChildSetItem))
                End Get
            End Property
            Public Overloads ReadOnly Property LaborSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.LaborSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor))
                End Get
            End Property
            Public Overloads ReadOnly Property LaborChildSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.LaborChildSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChildSetItem))
                End Get
            End Property
            Public Overloads ReadOnly Property Labor01Set() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor01)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.Labor01Set), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Labor01))
                End Get
            End Property
            Public Overloads ReadOnly Property LaborChild01Set() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.LaborChild01Set), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, LaborChild01))
                End Get
            End Property
            Public Overloads ReadOnly Property Tarif01Set() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Tarif01)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.Tarif01Set), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Tarif01))
                End Get
            End Property
            Public Overloads ReadOnly Property TarifChild01Set() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.TarifChild01Set), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifChild01))
                End Get
            End Property
            Public Overloads ReadOnly Property ModusTarifSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ModusTarifSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarif))
                End Get
            End Property
            Public Overloads ReadOnly Property ModusTarifChildSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ModusTarifChildSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusTarifChild))
                End Get
            End Property
            Public Overloads ReadOnly Property ModusLaborSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ModusLaborSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLabor))
                End Get
            End Property
            Public Overloads ReadOnly Property ModusLaborChildSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ModusLaborChildSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ModusLaborChild))
                End Get
            End Property
            Public Overloads ReadOnly Property ReOffKopfSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ReOffKopfSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffKopf))
                End Get
            End Property
            Public Overloads ReadOnly Property ReOffPosSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ReOffPosSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, ReOffPos))
                End Get
            End Property
            Public Overloads ReadOnly Property ParameterSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Parameter)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ParameterSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Parameter))
                End Get
            End Property
            Public Overloads ReadOnly Property TarifBlockSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.TarifBlockSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlock))
                End Get
            End Property
            Public Overloads ReadOnly Property TarifBlockDetailSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.TarifBlockDetailSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, TarifBlockDetail))
                End Get
            End Property
            Public Overloads ReadOnly Property Table1ItemSet() As Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Table1Item)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.Table1ItemSet), Global.Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Table1Item))
                End Get
            End Property
        End Class
    End Class
End Class
