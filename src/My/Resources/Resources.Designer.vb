Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Sonnensytem.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _140px_Bundesarchiv_Bild_141_1880__Peenemünde__Start_einer_V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("140px-Bundesarchiv_Bild_141-1880,_Peenemünde,_Start_einer_V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _180px_Bundesarchiv_RH8II_Bild_B0788_42_BSM__Peenemünde__Startvorbereitungen_V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("180px-Bundesarchiv_RH8II_Bild-B0788-42_BSM,_Peenemünde,_Startvorbereitungen_V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _494px_Sir_Isaac_Newton_by_Sir_Godfrey_Kneller__Bt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("494px-Sir_Isaac_Newton_by_Sir_Godfrey_Kneller,_Bt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Apollo_11_Eagle_im_Landeanflug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Apollo 11 Eagle im Landeanflug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Apollo_11_first_step() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Apollo 11 first_step", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Apollo_11_Landebereich() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Apollo 11 Landebereich", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Apollo_11_Start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Apollo 11 Start", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Apollo11_Crew_im_White_House() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Apollo11 Crew im White House", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apollomodules() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apollomodules", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Appollo_11_Nail_Arnstrong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Appollo 11 Nail Arnstrong", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR01LM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01LM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR01RG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01RG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR01RR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01RR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR01UG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01UG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR01UM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01UM", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR03DG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR03DG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AS12_52_7745() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AS12-52-7745", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Bahnspur_sputnik_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bahnspur_sputnik_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bartko03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bartko03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BLACKOPEN1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLACKOPEN1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Comet_wide_angle_view_m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Comet_wide-angle_view_m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Copernicus_Boissard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Copernicus-Boissard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property däniken1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("däniken1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property esa_ARIANE_5_Spaceport_placing_Superbird_7_and_AMC_21_in_orbit_medium() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esa-ARIANE 5_Spaceport_placing_Superbird-7_and_AMC-21_in_orbit_medium", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ESA_HQ_in_Paris() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ESA_HQ_in-Paris", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FRANCE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FRANCE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gagarin_1961_erster_im_all() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gagarin-1961-erster-im-all", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gagarin_1961_wostock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gagarin-1961-wostock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gagarin_first_man() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gagarin-first-man", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gagarin_kremelgrab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gagarin-kremelgrab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Gagarin_space() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gagarin_space", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Galileo_arp_300pix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Galileo.arp.300pix", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GERMANY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GERMANY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon_magnifyingGlass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon_magnifyingGlass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Johannes_Kepler() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Johannes Kepler", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property laden_start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("laden_start", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logo0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Milky_Way_galactic_habitable_zone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Milky_Way_galactic_habitable_zone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Neil_Armstrong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Neil Armstrong", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Peenemünde__Start_einer_V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Peenemünde,_Start_einer_V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Peenemünde__Startvorbereitungen_V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Peenemünde,_Startvorbereitungen_V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Peenemünde_Dornberger_Olbricht_Leeb_v__Braun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Peenemünde Dornberger+Olbricht+Leeb+v._Braun", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pioneer10_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pioneer10-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pioneer10_bauplan2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pioneer10-bauplan2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pioneer10_goldplakette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pioneer10-goldplakette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pioneer10_plakettenort() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pioneer10-plakettenort", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pioneer10_saturn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pioneer10-saturn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pioneerplakete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pioneerplakete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Raumschiff_Soyuz_TMA_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Raumschiff Soyuz TMA-5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rosetta_s_Philae_drill() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rosetta's_Philae_drill", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rosetta_s_Philae_touchdown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rosetta's_Philae_touchdown", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rosetta_s_Philae_touchdown1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rosetta's_Philae_touchdown1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Saturn_V_Start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Saturn V Start", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property scheuklappen_mit_Pferd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("scheuklappen mit Pferd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Solar_Systems_habitable_zone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Solar_Systems_habitable_zone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sputnik() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sputnik", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Start_Pioneer_10_2_03_März_1972() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Start_Pioneer_10-2_03-März-1972", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Start_Pioneer_G__Pioneer_11__06_April_1973() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Start-Pioneer_G_(Pioneer_11)_06-April-1973", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property teethwithgum() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teethwithgum", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Voyager_Goldrecord() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Voyager-Goldrecord", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Voyager_swing_by() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Voyager_swing-by", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Voyager_with_descriptions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Voyager_with_descriptions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Voyager1_spacecraft() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Voyager1_spacecraft", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wernher_von_Braun_mit_seinen_Modellen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wernher von Braun mit seinen Modellen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wostok_Trägerrakete_Sergei_Korolyov_in_VDNH_Ostankino_RAF0540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wostok-Trägerrakete_Sergei_Korolyov_in_VDNH_Ostankino_RAF0540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wostok_Trägerrakete_Sergei_Korolyov_in_VDNH_Ostankino_RAF05401() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wostok-Trägerrakete_Sergei_Korolyov_in_VDNH_Ostankino_RAF05401", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wostok1_Landekapsel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wostok1_Landekapsel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wostok1_Landekapsel1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wostok1_Landekapsel1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
