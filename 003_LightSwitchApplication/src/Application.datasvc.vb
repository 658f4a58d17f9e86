' Gives typed, read-only access to the query methods and entity sets of the ApplicationData data
' service. DetailsClass nests MethodSet for query methods and PropertySet for entity sets, and
' each builds on a LightSwitch base set. Every accessor passes a key from MethodSetProperties or
' PropertySetProperties to the inherited GetItem, then narrows the result with TryCast to the
' generic wrapper for one entity type. The nested classes declare no fields, so each lookup reads
' state kept by the base sets. An item of another type yields Nothing rather than an exception.
Partial Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        Partial Public NotInheritable Class MethodSet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceMethodSet(Of ApplicationData, ApplicationData.DetailsClass)

            ''' <summary>
            ''' Labor01 is the one entity in MethodSet that gets only the SingleOrDefault scalar
            ''' form. Every other entity with scalar accessors here has both a Single and a
            ''' SingleOrDefault property.
            ''' </summary>
            Public ReadOnly Property Labor01Set_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Labor01)
                Get
                    ' TryCast is used rather than DirectCast. If GetItem hands back Nothing or an
                    ' object of another type, this getter returns Nothing instead of throwing, so
                    ' callers must test the result before using it.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Labor01Set_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Labor01))
                End Get
            End Property

            ''' <summary>
            ''' The strict scalar lookup for LaborChild01. It and the SingleOrDefault property below
            ''' share the same wrapper type and differ only in the key they pass to GetItem.
            ''' </summary>
            Public ReadOnly Property LaborChild01Set_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.LaborChild01)
                Get
                    ' The key, not the property name, decides which registered method comes back.
                    ' If this line read the SingleOrDefault key, the two properties would silently
                    ' return the same item.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.LaborChild01Set_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.LaborChild01))
                End Get
            End Property

            ''' <summary>
            ''' The lenient partner of LaborChild01Set_Single, typed identically as a scalar query
            ''' method over LaborChild01.
            ''' </summary>
            Public ReadOnly Property LaborChild01Set_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.LaborChild01)
                Get
                    ' No value is kept between calls. Each read of the property runs GetItem
                    ' again, so a replaced item in the base set shows up on the next access.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.LaborChild01Set_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.LaborChild01))
                End Get
            End Property

            ''' <summary>
            ''' Unlike the scalar properties above, this is a CreateQueryMethod, the collection
            ''' wrapper type. Its element type, Labor01, is the same entity that
            ''' Labor01Set_SingleOrDefault resolves.
            ''' </summary>
            Public ReadOnly Property QryLabor01Search() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Labor01)
                Get
                    ' Casting to CreateScalarQueryMethod here would always yield Nothing if the
                    ' stored item is the collection wrapper. The target type must match what is
                    ' registered under this key.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryLabor01Search), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Labor01))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for Tarif01, paired with Tarif01Set_SingleOrDefault below and
            ''' sharing the entity with QryTarif01Search.
            ''' </summary>
            Public ReadOnly Property Tarif01Set_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Tarif01)
                Get
                    ' If the item under this key were a CreateQueryMethod of Tarif01 instead of
                    ' the scalar wrapper, TryCast would give Nothing. A caller dereferencing it
                    ' would then get a NullReferenceException.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Tarif01Set_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Tarif01))
                End Get
            End Property

            ''' <summary>
            ''' The lenient scalar form for Tarif01. Its declared type matches Tarif01Set_Single
            ''' exactly, so only the key separates them.
            ''' </summary>
            Public ReadOnly Property Tarif01Set_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Tarif01)
                Get
                    ' All three generic arguments must agree with the stored item: the service
                    ' type, the details class and Tarif01. A mismatch in any one makes the cast
                    ' return Nothing.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Tarif01Set_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Tarif01))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for TarifChild01, the child-named counterpart of Tarif01 in
            ''' this set.
            ''' </summary>
            Public ReadOnly Property TarifChild01Set_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifChild01)
                Get
                    ' The Global prefix on the entity type makes the name resolve from the root
                    ' namespace. A nested type called TarifChild01 inside ApplicationData
                    ' therefore cannot shadow it.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.TarifChild01Set_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifChild01))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for TarifChild01, the partner of TarifChild01Set_Single.
            ''' </summary>
            Public ReadOnly Property TarifChild01Set_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifChild01)
                Get
                    ' Reads the TarifChild01Set_SingleOrDefault key and never the Single key, so
                    ' the two properties stay independent items in the base set.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.TarifChild01Set_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifChild01))
                End Get
            End Property

            ''' <summary>
            ''' Collection query over Tarif01, declared with CreateQueryMethod like QryLabor01Search
            ''' rather than with the scalar wrapper.
            ''' </summary>
            Public ReadOnly Property QryTarif01Search() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Tarif01)
                Get
                    ' Returns Nothing when the stored item is not this exact collection wrapper
                    ' over Tarif01. Callers that chain a call onto the result need a Nothing
                    ' check.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryTarif01Search), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Tarif01))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for ModusTarif. It is declared ReadOnly with no setter, so
            ''' the mapping behind it cannot be replaced through this class.
            ''' </summary>
            Public ReadOnly Property ModusTarifSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarif)
                Get
                    ' Every getter in MethodSet follows this same shape, a key lookup plus a typed
                    ' cast. Adding a query means adding a key to MethodSetProperties and a
                    ' property of this form.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusTarifSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarif))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for ModusTarif, sharing its wrapper type with
            ''' ModusTarifSet_Single.
            ''' </summary>
            Public ReadOnly Property ModusTarifSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarif)
                Get
                    ' Looks up ModusTarifSet_SingleOrDefault. Reusing the Single key here would
                    ' make both properties return one and the same object.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusTarifSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarif))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for ModusTarifChild. That entity is also the element type of
            ''' the collection query QryModusDetail further down.
            ''' </summary>
            Public ReadOnly Property ModusTarifChildSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarifChild)
                Get
                    ' The cast targets ModusTarifChild, not ModusTarif. An item registered for the
                    ' parent type would come back as Nothing here.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusTarifChildSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarifChild))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for ModusTarifChild.
            ''' </summary>
            Public ReadOnly Property ModusTarifChildSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarifChild)
                Get
                    ' Same lookup pattern as the Single form above, with its own key. Nothing in
                    ' this class ties the two keys together.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusTarifChildSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarifChild))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for ModusLabor, the labor-side counterpart of
            ''' ModusTarifSet_Single.
            ''' </summary>
            Public ReadOnly Property ModusLaborSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLabor)
                Get
                    ' Resolves through the inherited GetItem. This class adds no checking of its
                    ' own, so any validation lives in the base set.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusLaborSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLabor))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for ModusLabor.
            ''' </summary>
            Public ReadOnly Property ModusLaborSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLabor)
                Get
                    ' Returns the wrapper for ModusLabor, or Nothing when the stored item's
                    ' generic arguments differ.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusLaborSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLabor))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for ModusLaborChild. That entity is also the element type of
            ''' QryModusLaborDetail.
            ''' </summary>
            Public ReadOnly Property ModusLaborChildSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLaborChild)
                Get
                    ' A renamed property must keep reading this key. GetItem selects by the key
                    ' value, not by the name of the member that calls it.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusLaborChildSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLaborChild))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for ModusLaborChild.
            ''' </summary>
            Public ReadOnly Property ModusLaborChildSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLaborChild)
                Get
                    ' Typed identically to ModusLaborChildSet_Single, so callers can swap one for
                    ' the other without changing the declared type of their variable.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ModusLaborChildSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLaborChild))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for ReOffKopf. The same entity is the element type of the
            ''' collection query QryRgOffSearch.
            ''' </summary>
            Public ReadOnly Property ReOffKopfSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    ' A failed cast here returns Nothing. Downstream code that assumes a
                    ' non-Nothing wrapper would fail at its first member access, not at this line.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ReOffKopfSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for ReOffKopf.
            ''' </summary>
            Public ReadOnly Property ReOffKopfSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    ' Reads the ReOffKopfSet_SingleOrDefault key from MethodSetProperties, the
                    ' same key list every MethodSet property uses.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ReOffKopfSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for ReOffPos. The same entity is returned in bulk by
            ''' QrySearchReOffPos.
            ''' </summary>
            Public ReadOnly Property ReOffPosSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffPos)
                Get
                    ' The cast needs the wrapper to be generic over this service, this details
                    ' class and ReOffPos, in that order.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ReOffPosSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffPos))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for ReOffPos.
            ''' </summary>
            Public ReadOnly Property ReOffPosSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffPos)
                Get
                    ' Another fresh lookup on each read, since this class keeps no copy of the
                    ' wrapper between calls.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ReOffPosSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffPos))
                End Get
            End Property

            ''' <summary>
            ''' The name differs from the element type: this collection query yields ModusTarifChild
            ''' entities, not ModusTarif ones.
            ''' </summary>
            Public ReadOnly Property QryModusDetail() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarifChild)
                Get
                    ' Casting to a wrapper over ModusTarif here would return Nothing, because the
                    ' element type in the cast must match the stored item.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryModusDetail), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusTarifChild))
                End Get
            End Property

            ''' <summary>
            ''' Collection query whose elements are ModusLaborChild. It mirrors QryModusDetail on
            ''' the labor side.
            ''' </summary>
            Public ReadOnly Property QryModusLaborDetail() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLaborChild)
                Get
                    ' Uses the collection wrapper type, so it cannot be read through a
                    ' scalar-typed variable without a cast.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryModusLaborDetail), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ModusLaborChild))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for Parameter, one of the pairs declared alongside the
            ''' collection query QryParameterSearch.
            ''' </summary>
            Public ReadOnly Property ParameterSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Parameter)
                Get
                    ' The Global prefix pins the entity to the root LightSwitchApplication
                    ' namespace, which matters because the name Parameter is short and easily
                    ' shadowed.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ParameterSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Parameter))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for Parameter.
            ''' </summary>
            Public ReadOnly Property ParameterSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Parameter)
                Get
                    ' Reads its own key. Both Parameter scalar properties return the same wrapper
                    ' type, so the key alone distinguishes them.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.ParameterSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Parameter))
                End Get
            End Property

            ''' <summary>
            ''' Collection query over Parameter, typed with CreateQueryMethod like the other
            ''' properties whose names start with Qry.
            ''' </summary>
            Public ReadOnly Property QryParameterSearch() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Parameter)
                Get
                    ' Yields Nothing unless the stored item is the collection wrapper over
                    ' Parameter.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryParameterSearch), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Parameter))
                End Get
            End Property

            ''' <summary>
            ''' Collection query returning Mitarbeiter entities. The same entity type also backs
            ''' MitarbeiterSet in PropertySet, so both paths deliver the same kind of row.
            ''' </summary>
            Public ReadOnly Property QryBehandelnder() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Mitarbeiter)
                Get
                    ' The element type in the cast is Mitarbeiter, regardless of the query's own
                    ' name.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryBehandelnder), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Mitarbeiter))
                End Get
            End Property

            ''' <summary>
            ''' Collection query over Subtotal. In this file Subtotal appears only as the element
            ''' type of this query.
            ''' </summary>
            Public ReadOnly Property QrySubtotalSearch() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Subtotal)
                Get
                    ' Like every getter here, it fetches by key and narrows with TryCast, so a
                    ' type mismatch gives Nothing rather than an exception.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QrySubtotalSearch), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Subtotal))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for TarifBlock. The same entity is the element type of
            ''' QryTarifBlockErfassungsCode.
            ''' </summary>
            Public ReadOnly Property TarifBlockSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlock)
                Get
                    ' Casts to a scalar wrapper over TarifBlock. The collection query over the
                    ' same entity uses a different wrapper type and key.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.TarifBlockSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlock))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for TarifBlock.
            ''' </summary>
            Public ReadOnly Property TarifBlockSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlock)
                Get
                    ' Looks up TarifBlockSet_SingleOrDefault and returns Nothing on a type
                    ' mismatch.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.TarifBlockSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlock))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for TarifBlockDetail, a separate entity type from TarifBlock
            ''' with its own pair of keys.
            ''' </summary>
            Public ReadOnly Property TarifBlockDetailSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail)
                Get
                    ' Returns a wrapper over TarifBlockDetail only. A TarifBlock wrapper stored
                    ' under this key would not pass the cast.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.TarifBlockDetailSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for TarifBlockDetail.
            ''' </summary>
            Public ReadOnly Property TarifBlockDetailSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail)
                Get
                    ' Paired with TarifBlockDetailSet_Single and identical to it except for the
                    ' key value.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.TarifBlockDetailSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlockDetail))
                End Get
            End Property

            ''' <summary>
            ''' Strict scalar accessor for Table1Item.
            ''' </summary>
            Public ReadOnly Property Table1ItemSet_Single() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Table1Item)
                Get
                    ' Same lookup-and-cast shape, with Table1Item as the third generic argument.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Table1ItemSet_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Table1Item))
                End Get
            End Property

            ''' <summary>
            ''' Lenient scalar form for Table1Item.
            ''' </summary>
            Public ReadOnly Property Table1ItemSet_SingleOrDefault() As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Table1Item)
                Get
                    ' Reads the SingleOrDefault key for Table1Item and narrows it to the scalar
                    ' wrapper.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Table1ItemSet_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Table1Item))
                End Get
            End Property

            ''' <summary>
            ''' Collection query whose elements are TarifBlock, the same entity resolved by the
            ''' TarifBlockSet scalar properties.
            ''' </summary>
            Public ReadOnly Property QryTarifBlockErfassungsCode() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlock)
                Get
                    ' The collection wrapper type here must match what is stored under this key,
                    ' or the property returns Nothing.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryTarifBlockErfassungsCode), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.TarifBlock))
                End Get
            End Property

            ''' <summary>
            ''' Collection query over ReOffKopf. Its name uses the prefix as written, RgOff, while
            ''' the entity and the scalar accessors use ReOff.
            ''' </summary>
            Public ReadOnly Property QryRgOffSearch() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffKopf)
                Get
                    ' Narrows to a collection wrapper over ReOffKopf, distinct from the scalar
                    ' wrapper used by ReOffKopfSet_Single.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QryRgOffSearch), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffKopf))
                End Get
            End Property

            ''' <summary>
            ''' Collection query over ReOffPos, the bulk counterpart of the ReOffPosSet scalar
            ''' accessors.
            ''' </summary>
            Public ReadOnly Property QrySearchReOffPos() As Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffPos)
                Get
                    ' The last MethodSet accessor, built the same way: key from
                    ' MethodSetProperties, result narrowed with TryCast.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.MethodSetProperties.QrySearchReOffPos), Microsoft.LightSwitch.Details.Framework.CreateQueryMethod(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ReOffPos))
                End Get
            End Property

        End Class

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
        Partial Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServicePropertySet(Of ApplicationData, ApplicationData.DetailsClass)

            ''' <summary>
            ''' Public parameterless constructor. It does nothing beyond calling the base, so all
            ''' setup of the entity-set store comes from DataServicePropertySet.
            ''' </summary>
            Public Sub New()
                ' Explicitly calls the parameterless base constructor before the class is used; no
                ' other initialisation follows.
                MyBase.New()
            End Sub

            ''' <summary>
            ''' Entity-set accessor for Patient. PropertySet properties use
            ''' DataServiceEntitySetProperty, not the query-method wrappers of MethodSet.
            ''' </summary>
            Public ReadOnly Property PatientSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Patient)
                Get
                    ' Reads its key from PropertySetProperties rather than MethodSetProperties.
                    ' Each nested set draws its keys from its own list.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.PatientSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Patient))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for ZipCode, built the same way as PatientSet.
            ''' </summary>
            Public ReadOnly Property ZipCodeSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ZipCode)
                Get
                    ' Returns Nothing if the item under this key is not an entity-set property
                    ' over ZipCode for this service and details class.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.ZipCodeSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.ZipCode))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for Country.
            ''' </summary>
            Public ReadOnly Property CountrySet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Country)
                Get
                    ' Each read repeats the lookup, because PropertySet holds no field that could
                    ' cache the wrapper.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.CountrySet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Country))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for Language.
            ''' </summary>
            Public ReadOnly Property LanguageSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Language)
                Get
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.LanguageSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Language))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for the entity type Numbers, which is named in the plural as it
            ''' stands.
            ''' </summary>
            Public ReadOnly Property NumbersSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Numbers)
                Get
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.NumbersSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Numbers))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for FreifelderGruppe. It sits next to FreifelderFelderSet, but
            ''' this file declares no link between the two.
            ''' </summary>
            Public ReadOnly Property FreifelderGruppeSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.FreifelderGruppe)
                Get
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.FreifelderGruppeSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.FreifelderGruppe))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for FreifelderFelder.
            ''' </summary>
            Public ReadOnly Property FreifelderFelderSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.FreifelderFelder)
                Get
                    ' Narrowed with TryCast like every other accessor, so a wrong stored type
                    ' surfaces as Nothing at the caller.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.FreifelderFelderSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.FreifelderFelder))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for Garant.
            ''' </summary>
            Public ReadOnly Property GarantSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Garant)
                Get
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.GarantSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Garant))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for Mitarbeiter, the same entity type that the collection query
            ''' QryBehandelnder returns.
            ''' </summary>
            Public ReadOnly Property MitarbeiterSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Mitarbeiter)
                Get
                    ' Returns the set wrapper over Mitarbeiter. QryBehandelnder gives the query
                    ' wrapper instead, so the two are not interchangeable in typed code.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.MitarbeiterSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.Mitarbeiter))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for MWST, declared beside MWSTDetailSet as a separate entity
            ''' type.
            ''' </summary>
            Public ReadOnly Property MWSTSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.MWST)
                Get
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.MWSTSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.MWST))
                End Get
            End Property

            ''' <summary>
            ''' Entity-set accessor for MWSTDetail and the last property of PropertySet.
            ''' </summary>
            Public ReadOnly Property MWSTDetailSet() As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.MWSTDetail)
                Get
                    ' Reads the MWSTDetailSet key and casts to the set wrapper over MWSTDetail,
                    ' returning Nothing if the stored item has another type.
                    Return TryCast(Me.GetItem(ApplicationData.DetailsClass.PropertySetProperties.MWSTDetailSet), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of LightSwitchApplication.ApplicationData, LightSwitchApplication.ApplicationData.DetailsClass, Global.LightSwitchApplication.MWSTDetail))
                End Get
            End Property

        End Class

    End Class

End Class
