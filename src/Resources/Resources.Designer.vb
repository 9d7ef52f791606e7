Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SETUP.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Artifact__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Artifact (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ashen__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ashen (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ashes_Cricket_2009__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ashes Cricket 2009 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Brotherhood__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Brotherhood (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_II__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed II (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_III__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed III (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Odyssey__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Odyssey (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Origins__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Origins (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Revelations__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Revelations (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Rogue__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Rogue (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Syndicate__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Syndicate (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_Creed_Unity__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's Creed Unity (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assetto_Corsa_Competizione__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assetto Corsa Competizione (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Attack_on_Titan_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Attack on Titan 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Batman_Arkham_Knight__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Batman Arkham Knight (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Batman_The_Enemy_Within__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Batman The Enemy Within (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Battalion_1944__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Battalion 1944 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Battlefield_1__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Battlefield 1 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Battlefield_V__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Battlefield V (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Battletech__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Battletech (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BioShock_Infinite__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BioShock Infinite (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BlazBlue_Cross_Tag_Battle__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BlazBlue Cross Tag Battle (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Blodd_Fresh_Supply__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blodd Fresh Supply (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Blood___Truth__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blood & Truth (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Blood_bowl_II__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blood bowl II (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bloodborne__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bloodborne (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Borderlands__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Borderlands (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Borderlands_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Borderlands 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Borderlands_3__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Borderlands 3 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Brawl_Stars__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Brawl Stars (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Brian_Lara_International_Cricker_2007__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Brian Lara International Cricker 2007 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bus_Simulator__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bus Simulator (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_4_Modern_Warfare__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty 4 Modern Warfare (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_Black_Ops_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty Black Ops 4 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_Black_Ops_III__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty Black Ops III (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_Modern_Warfare_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty Modern Warfare 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_Modern_Warfare_3__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty Modern Warfare 3 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_World_at_War__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty World at War (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_WWII__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty WWII (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Car_Mechanic_simulator_2018__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Car Mechanic simulator 2018 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Celeste__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Celeste (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Championship_manager_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Championship manager 4 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F1_2014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1_2014", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gif", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GTA_v() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GTA_v", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_78032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_78032", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_maly_language() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_maly_language", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_professional_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield-professional-3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading70", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property normal_folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("normal_folder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
