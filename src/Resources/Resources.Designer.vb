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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GAMESPC.Resources", GetType(Resources).Assembly)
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
            Set()
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4x4_Hummer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("4x4 Hummer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Age_of_Empires_II_The_age_of_the_kings() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Age of Empires II The age of the kings", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property airline_tycoon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("airline tycoon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property airline_tycoon_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("airline tycoon 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Auta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Auta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Beach_Life() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Beach Life", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Black___White_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Black & White 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Burnout_Paradise_The_Ultimate_Box() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Burnout Paradise The Ultimate Box", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cabela_s_Dangerous_Hunts_2013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cabela's Dangerous Hunts 2013", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Command___Conquer_Red_Alert_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Command & Conquer Red Alert 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Commandos_Za_linią_wroga() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Commandos Za linią wroga", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crashday() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crashday", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Creatures_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Creatures 4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CSI_Kryminalne_Zagadki_Miami() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CSI Kryminalne Zagadki Miami", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dave_Mirra_Freestyle_BMX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dave Mirra Freestyle BMX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Desperados_Wanted_Dead_or_Alive() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Desperados Wanted Dead or Alive", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dying_Light() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dying Light", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fallout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fallout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fallout_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fallout 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property final_fantasy_VII() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("final fantasy VII", resourceCulture)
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
        Friend ReadOnly Property god_of_war() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("god of war", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property god_of_war_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("god of war II", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gothic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gothic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Gothic_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gothic II", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gothic2kruk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gothic2kruk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gta_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gta V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Half_life() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Half-life", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property half_life_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("half-life 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property heroes_of_might_and_magic_III() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("heroes of might and magic III", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property heroes_of_might_and_magic_III1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("heroes of might and magic III1", resourceCulture)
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
        Friend ReadOnly Property Mafia_The_City_of_Lost_Heaven() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mafia The City of Lost Heaven", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Max_Payne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Max Payne", resourceCulture)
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

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property planescape_torment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("planescape torment", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property portal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property portal_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portal 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property season_two() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("season two", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property silent_Hill() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silent Hill", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property silent_Hill_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("silent Hill 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Southpark_Kijek_Prawdy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Southpark Kijek Prawdy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Starcraft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Starcraft", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property starcraft_II_Wings_of_Liberty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("starcraft II Wings of Liberty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_elder_scrolls_III() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The elder scrolls III", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Longes_Journey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Longes Journey", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Neverhood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Neverhood", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property the_walking_dead_season_one() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("the walking dead season one", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property the_wolf_among_us() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("the wolf among us", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property War_Craft_3_Reign_of_Chaos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("War Craft 3 Reign of Chaos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property warcraf_III_the_frozen_throne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("warcraf III the frozen throne", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
