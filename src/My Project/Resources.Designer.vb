Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SIPINTER.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property BlackRightArrowTua() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlackRightArrowTua", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BlankHead() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlankHead", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BlueDownArrow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlueDownArrow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BlueDownArrowTua() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlueDownArrowTua", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BlueRightArrow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlueRightArrow", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BlueRightArrowTua() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BlueRightArrowTua", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cpanel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cpanel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property diambil() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("diambil", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dik0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dik0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dik1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dik1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dik2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dik2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fail() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fail", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flat_simanja() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flat_simanja", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gol0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gol0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gol1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gol1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property gol2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("gol2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property har0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("har0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property har1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("har1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property har2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("har2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property head() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("head", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property headrepa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("headrepa", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jab0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jab0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jab1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jab1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jab2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jab2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kirim() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kirim", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lat0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lat0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lat1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lat1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lat2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lat2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Layanan() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Layanan", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftArrowBlack() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftArrowBlack", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftArrowGray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftArrowGray", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftArrowWhite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftArrowWhite", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LoginPerson() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LoginPerson", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoLanrivik() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoLanrivik", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property masuk() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("masuk", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property personal0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("personal0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property personal1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("personal1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property personal2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("personal2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pintarHead() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pintarHead", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Proses() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Proses", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property selesai() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("selesai", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property siDAK() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("siDAK", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_andik() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_andik", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_ankop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_ankop", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_anlat() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_anlat", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_anlatstr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_anlatstr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_gelar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_gelar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_ibel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_ibel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sidak_sekolah() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Sidak_sekolah", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_tubel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_tubel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidak_up() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sidak_up", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property siPINTER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("siPINTER", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sipinter_0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sipinter_0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sirepa_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sirepa_icon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tam0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tam0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tam1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tam1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tam2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tam2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ttd() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ttd", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
