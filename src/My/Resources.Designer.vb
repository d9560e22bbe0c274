Namespace My.Resources

    'このクラスは StronglyTypedResourceBuilder によって自動生成されました。
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("簡単家計簿.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _005_矢印() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_005_矢印"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _052_ﾉｰﾄ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_052_ﾉｰﾄ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _064_ほほえむ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_064_ほほえむ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _068_ほほえむ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_068_ほほえむ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _069_怒る() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_069_怒る"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _071_考える() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_071_考える"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _075_養護の先生() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_075_養護の先生"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _087_唐草() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_087_唐草"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _088_唐草() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_088_唐草"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _089_唐草() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_089_唐草"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _090_唐草() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_090_唐草"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _096_母() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_096_母"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _10_保険() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_10_保険"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _11_利息() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_11_利息"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _126_ﾗｲﾝ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_126_ﾗｲﾝ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _12_授受() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_12_授受"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _140_吹き出し() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_140_吹き出し"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _145_3月() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_145_3月"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1_食費() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_1_食費"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2＿家財() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_2＿家財"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3_光熱() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_3_光熱"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _4_衣服() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_4_衣服"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _5_医療2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_5_医療2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _6_教育() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_6_教育"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _7_教養娯楽() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_7_教養娯楽"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _8_交際() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_8_交際"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _９_交通() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_９_交通"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property f_cdt1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("f_cdt1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property グラフ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("グラフ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property タイトル() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("タイトル"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 三角右向き() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("三角右向き"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 三角左向き() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("三角左向き"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 前のページ2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("前のページ2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 支出明細表() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("支出明細表"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 明細() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("明細"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 月次統計() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("月次統計"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 次のページ2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("次のページ2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 残高入力() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("残高入力"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 現金入力() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("現金入力"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 現金週計表() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("現金週計表"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 現金選択() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("現金選択"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 統計光熱費() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("統計光熱費"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 統計最低残高() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("統計最低残高"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 線2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("線2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 通帳() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("通帳"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 通帳統計() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("通帳統計"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
