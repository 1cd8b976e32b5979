Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Partial Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("お薬事典2022.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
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
        
        Friend ReadOnly Property _3ヨードベンジルグアニジン三角() As String
            Get
                Return ResourceManager.GetString("_3ヨードベンジルグアニジン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _４価髄膜炎菌ワクチン() As String
            Get
                Return ResourceManager.GetString("_４価髄膜炎菌ワクチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _５ＦＵ注三角() As String
            Get
                Return ResourceManager.GetString("_５ＦＵ注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _５ＦＵ軟膏三角() As String
            Get
                Return ResourceManager.GetString("_５ＦＵ軟膏三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＡＢＣ() As String
            Get
                Return ResourceManager.GetString("ＡＢＣ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AKソリタ透析剤() As String
            Get
                Return ResourceManager.GetString("AKソリタ透析剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＡＴＰ() As String
            Get
                Return ResourceManager.GetString("ＡＴＰ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＡＴＰ注() As String
            Get
                Return ResourceManager.GetString("ＡＴＰ注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＡＺ含嗽用配合() As String
            Get
                Return ResourceManager.GetString("ＡＺ含嗽用配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＡＺ点眼() As String
            Get
                Return ResourceManager.GetString("ＡＺ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property A型ボツリヌス毒素() As String
            Get
                Return ResourceManager.GetString("A型ボツリヌス毒素", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property A型肝炎ワクチン() As String
            Get
                Return ResourceManager.GetString("A型肝炎ワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property BackButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BackButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BCGワクチン() As String
            Get
                Return ResourceManager.GetString("BCGワクチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property B型ボツリヌス毒素() As String
            Get
                Return ResourceManager.GetString("B型ボツリヌス毒素", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property B型肝炎ワクチン() As String
            Get
                Return ResourceManager.GetString("B型肝炎ワクチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＣＢスコポラ() As String
            Get
                Return ResourceManager.GetString("ＣＢスコポラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＣＭＣ() As String
            Get
                Return ResourceManager.GetString("ＣＭＣ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｃチステン() As String
            Get
                Return ResourceManager.GetString("Ｃチステン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＤＥＸ点眼Ｔ() As String
            Get
                Return ResourceManager.GetString("ＤＥＸ点眼Ｔ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＤＥＸ眼軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("ＤＥＸ眼軟膏Ｔ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄｌイソプレナリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ｄｌイソプレナリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄｌメチルエフェドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ｄｌメチルエフェドリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄｌメチルエフェドリン塩酸塩ジプロフィリン() As String
            Get
                Return ResourceManager.GetString("ｄｌメチルエフェドリン塩酸塩ジプロフィリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄｌ塩酸イソプレナリン() As String
            Get
                Return ResourceManager.GetString("ｄｌ塩酸イソプレナリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄｌ塩酸メチルエフェドリン() As String
            Get
                Return ResourceManager.GetString("ｄｌ塩酸メチルエフェドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄｌ塩酸メチルエフェドリンジプロフィリン() As String
            Get
                Return ResourceManager.GetString("ｄｌ塩酸メチルエフェドリンジプロフィリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＤＭゾロン点眼() As String
            Get
                Return ResourceManager.GetString("ＤＭゾロン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DTビック() As String
            Get
                Return ResourceManager.GetString("DTビック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄクロルフェニラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("ｄクロルフェニラミンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Dソルビトール() As String
            Get
                Return ResourceManager.GetString("Dソルビトール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Dドライ透析剤() As String
            Get
                Return ResourceManager.GetString("Dドライ透析剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ｄマレイン酸クロルフェニラミン() As String
            Get
                Return ResourceManager.GetString("ｄマレイン酸クロルフェニラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Dマンニトール() As String
            Get
                Return ResourceManager.GetString("Dマンニトール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＥＥエスワン配合三角() As String
            Get
                Return ResourceManager.GetString("ＥＥエスワン配合三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＥＰＬ() As String
            Get
                Return ResourceManager.GetString("ＥＰＬ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＥＳポリタミン配合() As String
            Get
                Return ResourceManager.GetString("ＥＳポリタミン配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｅチステン() As String
            Get
                Return ResourceManager.GetString("Ｅチステン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＦＡＤ() As String
            Get
                Return ResourceManager.GetString("ＦＡＤ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＦＡＤ点眼() As String
            Get
                Return ResourceManager.GetString("ＦＡＤ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＦＫ配合散() As String
            Get
                Return ResourceManager.GetString("ＦＫ配合散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＧＳプラスター() As String
            Get
                Return ResourceManager.GetString("ＧＳプラスター", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property HCG筋注() As String
            Get
                Return ResourceManager.GetString("HCG筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＨＣゾロン点眼() As String
            Get
                Return ResourceManager.GetString("ＨＣゾロン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＨＭＧ() As String
            Get
                Return ResourceManager.GetString("ＨＭＧ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＨＭＧＦ() As String
            Get
                Return ResourceManager.GetString("ＨＭＧＦ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＨＭ散() As String
            Get
                Return ResourceManager.GetString("ＨＭ散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KCL注() As String
            Get
                Return ResourceManager.GetString("KCL注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＫＭ散() As String
            Get
                Return ResourceManager.GetString("ＫＭ散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property LHRH注() As String
            Get
                Return ResourceManager.GetString("LHRH注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＬＬ配合() As String
            Get
                Return ResourceManager.GetString("ＬＬ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Lアスパラギナーゼ三角() As String
            Get
                Return ResourceManager.GetString("Lアスパラギナーゼ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアスパラギン酸Ｃａ() As String
            Get
                Return ResourceManager.GetString("Ｌアスパラギン酸Ｃａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアスパラギン酸カリウム() As String
            Get
                Return ResourceManager.GetString("Ｌアスパラギン酸カリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアスパラギン酸カリウムマグネシウム() As String
            Get
                Return ResourceManager.GetString("Ｌアスパラギン酸カリウムマグネシウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアスパラギン酸カリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("Ｌアスパラギン酸カリウム点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアスパラギン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("Ｌアスパラギン酸カルシウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアルギニン塩酸塩Ｌアルギニン() As String
            Get
                Return ResourceManager.GetString("Ｌアルギニン塩酸塩Ｌアルギニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌアルギニン塩酸塩Ｌグルタミン酸塩水和物() As String
            Get
                Return ResourceManager.GetString("Ｌアルギニン塩酸塩Ｌグルタミン酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌエチルシステイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("Ｌエチルシステイン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌオーネスゲン() As String
            Get
                Return ResourceManager.GetString("Ｌオーネスゲン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌカルボシステイン() As String
            Get
                Return ResourceManager.GetString("Ｌカルボシステイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌキサール() As String
            Get
                Return ResourceManager.GetString("Ｌキサール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌグルタミン() As String
            Get
                Return ResourceManager.GetString("Ｌグルタミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌケフラール() As String
            Get
                Return ResourceManager.GetString("Ｌケフラール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌケフレックス() As String
            Get
                Return ResourceManager.GetString("Ｌケフレックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌシーシーエル() As String
            Get
                Return ResourceManager.GetString("Ｌシーシーエル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌシステイン() As String
            Get
                Return ResourceManager.GetString("Ｌシステイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌパシビドール() As String
            Get
                Return ResourceManager.GetString("Ｌパシビドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌメチルシステイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("Ｌメチルシステイン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lメントール() As String
            Get
                Return ResourceManager.GetString("lメントール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌラスポリジン() As String
            Get
                Return ResourceManager.GetString("Ｌラスポリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Lリシン塩酸塩Lアルギニン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("Lリシン塩酸塩Lアルギニン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｌ塩酸メチルシステイン() As String
            Get
                Return ResourceManager.GetString("Ｌ塩酸メチルシステイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＤＳコーワ() As String
            Get
                Return ResourceManager.GetString("ＭＤＳコーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＭＤ配合散() As String
            Get
                Return ResourceManager.GetString("ＭＭＤ配合散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＭ配合散() As String
            Get
                Return ResourceManager.GetString("ＭＭ配合散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＰ() As String
            Get
                Return ResourceManager.GetString("ＭＰ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＳコンチン三角() As String
            Get
                Return ResourceManager.GetString("ＭＳコンチン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＳツワイスロン三角() As String
            Get
                Return ResourceManager.GetString("ＭＳツワイスロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＳ冷シップ() As String
            Get
                Return ResourceManager.GetString("ＭＳ冷シップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＭＳ温シップ() As String
            Get
                Return ResourceManager.GetString("ＭＳ温シップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｍチステン() As String
            Get
                Return ResourceManager.GetString("Ｍチステン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property NextButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NextButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ＮＥコタニ() As String
            Get
                Return ResourceManager.GetString("ＮＥコタニ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＮＥソフト() As String
            Get
                Return ResourceManager.GetString("ＮＥソフト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＮＩＭ配合散() As String
            Get
                Return ResourceManager.GetString("ＮＩＭ配合散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Ｎメチルスコポラミンメチル硫酸塩() As String
            Get
                Return ResourceManager.GetString("Ｎメチルスコポラミンメチル硫酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＯＭ２号() As String
            Get
                Return ResourceManager.GetString("ＯＭ２号", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ＯＭ配合() As String
            Get
                Return ResourceManager.GetString("ＯＭ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC３Ａマグネシア() As String
            Get
                Return ResourceManager.GetString("OTC３Ａマグネシア", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＡＺプラスＣＰＣのどスプレー() As String
            Get
                Return ResourceManager.GetString("OTCＡＺプラスＣＰＣのどスプレー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＤＨＣ解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("OTCＤＨＣ解熱鎮痛薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＤＳ滋養内服液Ｃ() As String
            Get
                Return ResourceManager.GetString("OTCＤＳ滋養内服液Ｃ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＩＢＵ鎮痛薬ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCＩＢＵ鎮痛薬ＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＩＢ鎮痛薬Ｆ() As String
            Get
                Return ResourceManager.GetString("OTCＩＢ鎮痛薬Ｆ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＪＰＳ熱さまし() As String
            Get
                Return ResourceManager.GetString("OTCＪＰＳ熱さまし", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＭＪリゲイン() As String
            Get
                Return ResourceManager.GetString("OTCＭＪリゲイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＮＹサニー() As String
            Get
                Return ResourceManager.GetString("OTCＮＹサニー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＴＳ胃腸細粒() As String
            Get
                Return ResourceManager.GetString("OTCＴＳ胃腸細粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＶクイック鎮痛薬() As String
            Get
                Return ResourceManager.GetString("OTCＶクイック鎮痛薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCＶゴールド() As String
            Get
                Return ResourceManager.GetString("OTCＶゴールド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアイストローチ() As String
            Get
                Return ResourceManager.GetString("OTCアイストローチ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアイビタエース() As String
            Get
                Return ResourceManager.GetString("OTCアイビタエース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアガラン錠() As String
            Get
                Return ResourceManager.GetString("OTCアガラン錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアクチビア軟膏() As String
            Get
                Return ResourceManager.GetString("OTCアクチビア軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアクティビオ() As String
            Get
                Return ResourceManager.GetString("OTCアクティビオ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアクテージＡＮ錠() As String
            Get
                Return ResourceManager.GetString("OTCアクテージＡＮ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアクテージＳＮ錠() As String
            Get
                Return ResourceManager.GetString("OTCアクテージＳＮ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアジェンテ鎮痛薬ａ() As String
            Get
                Return ResourceManager.GetString("OTCアジェンテ鎮痛薬ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアシノンＺ() As String
            Get
                Return ResourceManager.GetString("OTCアシノンＺ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアシノンＺ胃腸内服液() As String
            Get
                Return ResourceManager.GetString("OTCアシノンＺ胃腸内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスクロン() As String
            Get
                Return ResourceManager.GetString("OTCアスクロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスゲン錠() As String
            Get
                Return ResourceManager.GetString("OTCアスゲン錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスゲン鼻炎錠Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCアスゲン鼻炎錠Ｓ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアストフィリンＳ() As String
            Get
                Return ResourceManager.GetString("OTCアストフィリンＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスパラドリンクＤＸ() As String
            Get
                Return ResourceManager.GetString("OTCアスパラドリンクＤＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスパラドリンクＩＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCアスパラドリンクＩＩＩ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスパラドリンクα() As String
            Get
                Return ResourceManager.GetString("OTCアスパラドリンクα", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアスパラメガ() As String
            Get
                Return ResourceManager.GetString("OTCアスパラメガ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアズレアイうがい液() As String
            Get
                Return ResourceManager.GetString("OTCアズレアイうがい液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセス() As String
            Get
                Return ResourceManager.GetString("OTCアセス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセスＬ() As String
            Get
                Return ResourceManager.GetString("OTCアセスＬ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセスメディクリーン() As String
            Get
                Return ResourceManager.GetString("OTCアセスメディクリーン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセス液() As String
            Get
                Return ResourceManager.GetString("OTCアセス液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセトアミノフェンＫ錠() As String
            Get
                Return ResourceManager.GetString("OTCアセトアミノフェンＫ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセトアミノフェン錠ＨＰ() As String
            Get
                Return ResourceManager.GetString("OTCアセトアミノフェン錠ＨＰ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアセドリン() As String
            Get
                Return ResourceManager.GetString("OTCアセドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアダムＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCアダムＡ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアドレニンエース錠() As String
            Get
                Return ResourceManager.GetString("OTCアドレニンエース錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアナガリスａｓ() As String
            Get
                Return ResourceManager.GetString("OTCアナガリスａｓ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアニマリンＬ錠() As String
            Get
                Return ResourceManager.GetString("OTCアニマリンＬ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアネトンせき止め液() As String
            Get
                Return ResourceManager.GetString("OTCアネトンせき止め液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアネトンせき止め顆粒() As String
            Get
                Return ResourceManager.GetString("OTCアネトンせき止め顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアネロンキャップ() As String
            Get
                Return ResourceManager.GetString("OTCアネロンキャップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアネロンニスキャップ() As String
            Get
                Return ResourceManager.GetString("OTCアネロンニスキャップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアバロンＺ() As String
            Get
                Return ResourceManager.GetString("OTCアバロンＺ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアフタッチＡ() As String
            Get
                Return ResourceManager.GetString("OTCアフタッチＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアベテート整腸薬ＮＡ() As String
            Get
                Return ResourceManager.GetString("OTCアベテート整腸薬ＮＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアラセナＳ() As String
            Get
                Return ResourceManager.GetString("OTCアラセナＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナビタラインＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCアリナビタラインＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミン７() As String
            Get
                Return ResourceManager.GetString("OTCアリナミン７", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＡ() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＡ５０() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＡ５０", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＥＸゴールド() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＥＸゴールド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＥＸプラス() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＥＸプラス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＲ() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＲ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＶ() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＶ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンＶＶＮＥＷ() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンＶＶＮＥＷ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアリナミンゼロ７() As String
            Get
                Return ResourceManager.GetString("OTCアリナミンゼロ７", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルガードクイックチュアブル() As String
            Get
                Return ResourceManager.GetString("OTCアルガードクイックチュアブル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルクイックＩＰａ() As String
            Get
                Return ResourceManager.GetString("OTCアルクイックＩＰａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルドミン錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTCアルドミン錠Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCアルフェＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェＭ１() As String
            Get
                Return ResourceManager.GetString("OTCアルフェＭ１", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェＭＤ() As String
            Get
                Return ResourceManager.GetString("OTCアルフェＭＤ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェＮ１() As String
            Get
                Return ResourceManager.GetString("OTCアルフェＮ１", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェエフィーアップ() As String
            Get
                Return ResourceManager.GetString("OTCアルフェエフィーアップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェネオ() As String
            Get
                Return ResourceManager.GetString("OTCアルフェネオ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルフェミニ() As String
            Get
                Return ResourceManager.GetString("OTCアルフェミニ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルペンこどもかぜ薬Ｊ細粒() As String
            Get
                Return ResourceManager.GetString("OTCアルペンこどもかぜ薬Ｊ細粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアルペンこどもかぜ薬Ｋ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCアルペンこどもかぜ薬Ｋ顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアレギサール鼻炎() As String
            Get
                Return ResourceManager.GetString("OTCアレギサール鼻炎", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアレグラＦＸ() As String
            Get
                Return ResourceManager.GetString("OTCアレグラＦＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアレジオン２０() As String
            Get
                Return ResourceManager.GetString("OTCアレジオン２０", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアレルギール錠() As String
            Get
                Return ResourceManager.GetString("OTCアレルギール錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアロエＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCアロエＡ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアロエ錠ＭＹ() As String
            Get
                Return ResourceManager.GetString("OTCアロエ錠ＭＹ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアロビタール錠() As String
            Get
                Return ResourceManager.GetString("OTCアロビタール錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアロピラリンＳ() As String
            Get
                Return ResourceManager.GetString("OTCアロピラリンＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアンチスタックス() As String
            Get
                Return ResourceManager.GetString("OTCアンチスタックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCアンミナイト() As String
            Get
                Return ResourceManager.GetString("OTCアンミナイト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイーナ錠() As String
            Get
                Return ResourceManager.GetString("OTCイーナ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイスクラ冠元顆粒() As String
            Get
                Return ResourceManager.GetString("OTCイスクラ冠元顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイチジク浣腸() As String
            Get
                Return ResourceManager.GetString("OTCイチジク浣腸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイヅミ糖衣正露丸() As String
            Get
                Return ResourceManager.GetString("OTCイヅミ糖衣正露丸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイノキュアＳ() As String
            Get
                Return ResourceManager.GetString("OTCイノキュアＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイノセアグリーン() As String
            Get
                Return ResourceManager.GetString("OTCイノセアグリーン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイノセアバランス() As String
            Get
                Return ResourceManager.GetString("OTCイノセアバランス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイノセアプラス錠() As String
            Get
                Return ResourceManager.GetString("OTCイノセアプラス錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイノセアワンブロック() As String
            Get
                Return ResourceManager.GetString("OTCイノセアワンブロック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイノセア胃腸内服液() As String
            Get
                Return ResourceManager.GetString("OTCイノセア胃腸内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブ() As String
            Get
                Return ResourceManager.GetString("OTCイブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCイブＡ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブＡ錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCイブＡ錠ＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブクイック頭痛薬() As String
            Get
                Return ResourceManager.GetString("OTCイブクイック頭痛薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブクイック頭痛薬ＤＸ() As String
            Get
                Return ResourceManager.GetString("OTCイブクイック頭痛薬ＤＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブトレックス() As String
            Get
                Return ResourceManager.GetString("OTCイブトレックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブプロフェンソフトカプセル２００キョーワ() As String
            Get
                Return ResourceManager.GetString("OTCイブプロフェンソフトカプセル２００キョーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイブメルト() As String
            Get
                Return ResourceManager.GetString("OTCイブメルト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイボコロリ内服錠() As String
            Get
                Return ResourceManager.GetString("OTCイボコロリ内服錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイララック() As String
            Get
                Return ResourceManager.GetString("OTCイララック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCインテタームＩＢ() As String
            Get
                Return ResourceManager.GetString("OTCインテタームＩＢ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCイントウェル() As String
            Get
                Return ResourceManager.GetString("OTCイントウェル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCウィズワンα() As String
            Get
                Return ResourceManager.GetString("OTCウィズワンα", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCウィズワンエル() As String
            Get
                Return ResourceManager.GetString("OTCウィズワンエル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTCウィズワンプラス() As String
            Get
                Return ResourceManager.GetString("OTCウィズワンプラス", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
