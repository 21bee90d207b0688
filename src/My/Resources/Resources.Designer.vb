Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("club6.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property _001_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_04", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_29", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_40", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_42", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_45", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_48", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_481() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_481", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001_57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("001_57", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_101", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_33", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_36", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_38", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002_74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("002_74", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _064_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("064-512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1023067_20100422042704_ico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1023067.20100422042704.ico", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1666_2565_128_calendar_today_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1666_2565_128_calendar_today_icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1828451() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1828451", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2489081() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2489081", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _32178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("32178", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _469_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("469-512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _58c57fe509e8bc1b42c77937() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("58c57fe509e8bc1b42c77937", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _9_92802_golden_key_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("9-92802_golden-key-icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Erase() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Erase", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_male_user_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_male_user_256", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bell", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property biliyard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("biliyard", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property biliyard2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("biliyard2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property biliyard3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("biliyard3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property border8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("border8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property brush_add() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brush_add", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property caffe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("caffe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cnames() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cnames", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Coffee_B_128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coffee_B-128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Coffee_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Coffee-icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property debt_13_896060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("debt-13-896060", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property debt_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("debt-2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property debt_256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("debt-256", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property debt_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("debt-3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property demo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("demo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property demo3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("demo3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ektab_ltd_gratis_7_png_clip_art_thumbnail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ektab-ltd-gratis-7-png-clip-art-thumbnail", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Email_time_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Email_time-512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("email1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("email2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fast_food() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fast food", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property first1_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("first1-512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property food() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("food", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property food2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("food2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property foosball() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foosball", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property foosball2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("foosball2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gamecllub_pw_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gamecllub(pw)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gamecllub_pw_basic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gamecllub(pw)basic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gamecllub_pw_pro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gamecllub(pw)pro", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gamecllub_pw_ult() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gamecllub(pw)ult", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GH__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GH (1)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GH__2_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GH (2)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gold_bell() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gold-bell", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property green_button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("green button", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hori_photoFrame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hori_photoFrame", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hot_printer_printer_icon_1320195736285739375() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hot+printer+printer+icon-1320195736285739375", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property joystick() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("joystick", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property khamoosh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("khamoosh", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kisspng_fifa_16_xbox_360_logo_xbox_one_xbox_5ab750ab5d9f54_3373459515219631793835() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kisspng-fifa-16-xbox-360-logo-xbox-one-xbox-5ab750ab5d9f54.3373459515219631793835", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_zalvatix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo-zalvatix", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo55", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo551() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo551", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logosmall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logosmall", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Monitor_Error_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Monitor_Error-512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new_cover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new cover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property non() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("non", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property number_146026_640() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("number-146026_640", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property number_6_icon_14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("number-6-icon-14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property number_7_png_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("number-7-png-4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("off", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property old_edit_undo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("old_edit_undo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property onebit_09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onebit_09", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property onebit_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("onebit_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property photo_2018_09_16_15_51_19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("photo_2018-09-16_15-51-19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pingpong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pingpong", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngguru_com() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pngguru.com", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property portable_network_graphics_image_loan_file_format_clip_art_lending() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("portable-network-graphics-image-loan-file-format-clip-art-lending", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ps3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ps3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ps4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ps4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ps41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ps41", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property queue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("queue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reset", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property roshan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("roshan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property search__v2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search--v2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sync() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sync", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Telegram_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Telegram-512", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Telegram_512_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Telegram-512-s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("time", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property unnamed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("unnamed", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property unnamlhhed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("unnamlhhed", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property up2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("up2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property US_dollar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("US-dollar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property US_dollar_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("US-dollar-s", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property US_dollar1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("US-dollar1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property user() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("user", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property username_and_password_icon_png_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("username-and-password-icon-png-2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property v4logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("v4logo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property view_png_icon_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("view-png-icon-4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wall_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wall-down", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wall_down2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wall-down2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wallet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallet", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wallpaper_for_pc_windows_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wallpaper-for-pc-windows-10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wave1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wave1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wave2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wave2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Xbox_360_elite() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Xbox 360 elite", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Xbox_360_Logo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Xbox-360-Logo1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xbox_cover_large() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xbox-cover-large", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xbox_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xbox-icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xbox360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xbox360", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xboxone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xboxone", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yesterday() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yesterday", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
