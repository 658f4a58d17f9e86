' Gives the ReOffKopf entity's details object a property set of read-only accessors. The accessors
' return strongly typed framework property objects for one storage field, twelve computed fields,
' six single references and one collection. Each accessor takes the same path: it asks the
' inherited GetItem lookup for the entry registered under the matching PropertySetProperties key,
' then narrows that entry with TryCast to the exact generic property type. Because TryCast is
' used, an entry of any other type comes back as Nothing instead of raising an exception, so
' callers need to check for Nothing. The accessors hold no state of their own and read everything
' through the base EntityPropertySet.
Partial Public NotInheritable Class ReOffKopf
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of ReOffKopf, ReOffKopf.DetailsClass)

#Region "Dependent Type: DetailsClass"

    Partial Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of ReOffKopf, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of ReOffKopf, DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of ReOffKopf, DetailsClass))

        Partial Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of ReOffKopf, DetailsClass)

            ''' <summary>
            ''' Typ is the only accessor here typed as EntityStorageProperty rather than a computed,
            ''' reference or collection property. Its String type argument must agree with the entry
            ''' registered under its key, or the cast below fails quietly.
            ''' </summary>
            Public ReadOnly Property Typ As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' TryCast yields Nothing when the looked-up entry is Nothing or has a
                    ' different generic type. For example, if the Typ key held an
                    ' EntityStorageProperty over Integer, this getter would return Nothing rather
                    ' than throw.
                    Return TryCast(Me.GetItem(PropertySetProperties.Typ), Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' SubtotBez1 through SubtotBez6 follow one pattern with numbered keys. Each accessor
            ''' must use the key with its own number, since pairing an accessor with a neighbouring
            ''' key would compile and silently return another property's value.
            ''' </summary>
            Public ReadOnly Property SubtotBez1 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    ' The return type and the TryCast target must name the same generic type. If
                    ' only one of them were changed to another value type, the cast would produce
                    ' Nothing.
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotBez1), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property SubtotBez2 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotBez2), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property SubtotBez3 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotBez3), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property SubtotBez4 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotBez4), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Adding a further numbered property means adding a new key and a new accessor
            ''' together. An accessor whose key is never registered only hands back whatever GetItem
            ''' supplies for it, narrowed by TryCast.
            ''' </summary>
            Public ReadOnly Property SubtotBez5 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotBez5), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property SubtotBez6 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotBez6), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' SubtotTP1 through SubtotTP6 repeat the numbered pattern of the SubtotBez accessors,
            ''' but with Decimal as the value type. The Decimal argument appears both in the
            ''' declared type and in the cast, and the two must change together.
            ''' </summary>
            Public ReadOnly Property SubtotTP1 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotTP1), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property

            Public ReadOnly Property SubtotTP2 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotTP2), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property

            Public ReadOnly Property SubtotTP3 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotTP3), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property

            Public ReadOnly Property SubtotTP4 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotTP4), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property

            Public ReadOnly Property SubtotTP5 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotTP5), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' SubtotTP6 is the last of the Decimal computed accessors. Its key follows the same
            ''' numbering as the others, so a seventh would extend that sequence.
            ''' </summary>
            Public ReadOnly Property SubtotTP6 As Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.SubtotTP6), Microsoft.LightSwitch.Details.Framework.EntityComputedProperty(Of ReOffKopf, DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' Patient, ModusTarif, MWST, Garant, Zahlungskonditionen and Numbers are single-valued
            ''' references. Each returns an EntityReferenceProperty whose third type argument is the
            ''' related entity type. Here the property name and the entity type name are identical,
            ''' which is why each name appears twice in its declaration.
            ''' </summary>
            Public ReadOnly Property Patient As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Patient)
                Get
                    ' The reference accessor returns the framework's property object, not the
                    ' related Patient entity itself. Code that needs the entity reads it through
                    ' that object.
                    Return TryCast(Me.GetItem(PropertySetProperties.Patient), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Patient))
                End Get
            End Property

            Public ReadOnly Property ModusTarif As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, ModusTarif)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.ModusTarif), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, ModusTarif))
                End Get
            End Property

            Public ReadOnly Property MWST As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, MWST)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.MWST), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, MWST))
                End Get
            End Property

            Public ReadOnly Property Garant As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Garant)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.Garant), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Garant))
                End Get
            End Property

            Public ReadOnly Property Zahlungskonditionen As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Zahlungskonditionen)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.Zahlungskonditionen), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Zahlungskonditionen))
                End Get
            End Property

            ''' <summary>
            ''' ReOffPosCollection is the only collection accessor. It returns an
            ''' EntityCollectionProperty over ReOffPos, which stands for many related rows rather
            ''' than the single entity that the reference accessors point to.
            ''' </summary>
            Public ReadOnly Property ReOffPosCollection As Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ReOffKopf, DetailsClass, ReOffPos)
                Get
                    ' As with the other accessors, a mismatch between ReOffPos in the declared
                    ' type and in the cast yields Nothing instead of the collection property.
                    Return TryCast(Me.GetItem(PropertySetProperties.ReOffPosCollection), Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of ReOffKopf, DetailsClass, ReOffPos))
                End Get
            End Property

            ''' <summary>
            ''' Numbers is declared after the collection but is again a single reference. The order
            ''' of accessors in this class has no effect, because each one looks up only its own
            ''' key.
            ''' </summary>
            Public ReadOnly Property Numbers As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Numbers)
                Get
                    Return TryCast(Me.GetItem(PropertySetProperties.Numbers), Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of ReOffKopf, DetailsClass, Numbers))
                End Get
            End Property


        End Class ' PropertySet

    End Class  ' DetailsClass 
#End Region

End Class
