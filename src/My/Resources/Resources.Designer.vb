Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Radio_HD_.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _1394797635_YouTube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394797635_YouTube", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394797675_YouTube() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394797675_YouTube", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394797885_gnome_status() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394797885_gnome-status", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394799487_volume_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394799487_volume-up", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394799487_volume_up_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394799487_volume-up 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394799487_volume_up1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394799487_volume-up1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394806512_Volume_Not_Running() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394806512_Volume_Not_Running", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394806512_Volume_Not_Running_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394806512_Volume_Not_Running 2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394807644_gtk_media_stop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394807644_gtk-media-stop", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394807644_gtk_media_stop1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394807644_gtk-media-stop1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394898345_519672_178_Download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394898345_519672-178_Download", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394900207_Eye() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394900207_Eye", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394900368_info_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394900368_info-g", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1394900526_exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1394900526_exit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("181", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _24x7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("24x7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a9radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("a9radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Adom_1063FM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Adom 1063FM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property afsana() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("afsana", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property airtamil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("airtamil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AKTARA__Bangla_Online_Radio__Kolkata__Dhaka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AKTARA  Bangla Online Radio  Kolkata  Dhaka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property back_to_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("back to back", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bakti_malargal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bakti malargal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bangala() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bangala", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bangalanew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bangalanew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BanglaWadio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BanglaWadio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property banner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banner", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property banner_copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("banner copy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property black_beats() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("black beats", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property City_FM_Classic_Rock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("City FM Classic Rock", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Classic_Top_Tunes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Classic Top Tunes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cool_Fhrenheit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cool Fhrenheit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property desi_non_stop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("desi non stop", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property desinetwork() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("desinetwork", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property desizone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("desizone", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dushh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dushh", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ebc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ebc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property English() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("English", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Englishnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Englishnew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EuropaFM() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EuropaFM", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gaanam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gaanam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property global_malayalam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("global malayalam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hindi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hindi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hindinew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hindinew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hits_of_bollywood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hits of bollywood", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hungama() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hungama", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hungama1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hungama1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property idobi_Radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("idobi Radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kalasam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kalasam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kerala_radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kerala radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kiss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kiss", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lankasri() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lankasri", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lankasri___II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lankasri - II", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lankasri___III() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lankasri - III", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Magic_FM_Romania() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Magic FM Romania", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property magic_radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("magic radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Malayalam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Malayalam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Malayalamnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Malayalamnew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mast() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mast", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Maximum_Rock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Maximum Rock", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property naadam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("naadam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property non_stop_hindi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("non stop hindi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nxt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nxt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property psalms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("psalms", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_2_fun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio 2 fun", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Radio_Athinhal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Radio Athinhal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_chann() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio chann", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_chann___II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio chann - II", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_city_malayalam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio city malayalam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_city_tamil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio city tamil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_hsl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio hsl", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Radio_Kolahol_24hr_Live_Online_Bengle_Radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Radio Kolahol-24hr Live Online Bengle Radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Radio_Love_Bangla() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Radio Love Bangla", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radio_malabar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radio malabar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radiokerala() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radiokerala", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property radoi_chilli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("radoi chilli", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ragam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ragam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property requestradio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("requestradio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rmg_live() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rmg live", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sada_bahar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sada bahar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sai_bhakti_radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sai bhakti radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SALSARANI_MALAYALAM_RADIO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SALSARANI MALAYALAM RADIO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Soft_Classic_Rock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Soft Classic Rock", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property souparnika() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("souparnika", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Star_FM_Berlin_87() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Star FM Berlin 87", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sun_fm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sun fm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property taal_fm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taal fm", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tamil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tamil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tamil_flash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tamil flash", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tamil_khushi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tamil khushi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tamil_kuyil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tamil kuyil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tamil_melisai() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tamil melisai", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tamilnew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Tamilnew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tamilsun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tamilsun", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TDI_Radio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TDI Radio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property teen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property teen1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teen1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property teen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teen2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property varnam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("varnam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property velicham() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("velicham", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vengam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vengam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property waizon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("waizon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zu", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
