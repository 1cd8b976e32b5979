Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  厳密に型指定されたリソース クラス、ローカライズされた文字列などを検索するためのものです。
    '''</summary>
    Partial Friend Module Resources
        
        
        '''<summary>
        '''  OTCベンザブロックトローチ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCベンザブロックトローチ() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックトローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCベンザ調薬Ａ末 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCベンザ調薬Ａ末() As String
            Get
                Return ResourceManager.GetString("OTCベンザ調薬Ａ末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCベンザ鼻炎薬α に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCベンザ鼻炎薬α() As String
            Get
                Return ResourceManager.GetString("OTCベンザ鼻炎薬α", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCボーコレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCボーコレン() As String
            Get
                Return ResourceManager.GetString("OTCボーコレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポード に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポード() As String
            Get
                Return ResourceManager.GetString("OTCポード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCホームラン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCホームラン() As String
            Get
                Return ResourceManager.GetString("OTCホームラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCホスロールＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCホスロールＳ() As String
            Get
                Return ResourceManager.GetString("OTCホスロールＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポパドンＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポパドンＡ() As String
            Get
                Return ResourceManager.GetString("OTCポパドンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポパドンＩＰ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポパドンＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCポパドンＩＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポポンＢフレッシュ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポポンＢフレッシュ() As String
            Get
                Return ResourceManager.GetString("OTCポポンＢフレッシュ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポポンＣホワイト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポポンＣホワイト() As String
            Get
                Return ResourceManager.GetString("OTCポポンＣホワイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポポンＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポポンＳ() As String
            Get
                Return ResourceManager.GetString("OTCポポンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポポンＳプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポポンＳプラス() As String
            Get
                Return ResourceManager.GetString("OTCポポンＳプラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポポンＳローヤル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポポンＳローヤル() As String
            Get
                Return ResourceManager.GetString("OTCポポンＳローヤル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポポンＶＬ整腸薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポポンＶＬ整腸薬() As String
            Get
                Return ResourceManager.GetString("OTCポポンＶＬ整腸薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポラギノールＡ坐剤 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポラギノールＡ坐剤() As String
            Get
                Return ResourceManager.GetString("OTCポラギノールＡ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポラギノールＡ注入軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポラギノールＡ注入軟膏() As String
            Get
                Return ResourceManager.GetString("OTCポラギノールＡ注入軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCボラギノールＡ軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCボラギノールＡ軟膏() As String
            Get
                Return ResourceManager.GetString("OTCボラギノールＡ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポラギノールＭ坐剤 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポラギノールＭ坐剤() As String
            Get
                Return ResourceManager.GetString("OTCポラギノールＭ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCボラギノールＭ軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCボラギノールＭ軟膏() As String
            Get
                Return ResourceManager.GetString("OTCボラギノールＭ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCホワイシスＬＣ錠ＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCホワイシスＬＣ錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCホワイシスＬＣ錠ＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCホワイトピュア に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCホワイトピュア() As String
            Get
                Return ResourceManager.GetString("OTCホワイトピュア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCポンツシン内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCポンツシン内服液() As String
            Get
                Return ResourceManager.GetString("OTCポンツシン内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマーシナリーＩＰａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマーシナリーＩＰａ() As String
            Get
                Return ResourceManager.GetString("OTCマーシナリーＩＰａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマージョンＤＸ３０００α に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマージョンＤＸ３０００α() As String
            Get
                Return ResourceManager.GetString("OTCマージョンＤＸ３０００α", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマージョンＤＸ３０００αゼロ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマージョンＤＸ３０００αゼロ() As String
            Get
                Return ResourceManager.GetString("OTCマージョンＤＸ３０００αゼロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマードレトローチ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマードレトローチ() As String
            Get
                Return ResourceManager.GetString("OTCマードレトローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマイノーゼン錠Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマイノーゼン錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTCマイノーゼン錠Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマスチゲンＢＢゼリー錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマスチゲンＢＢゼリー錠() As String
            Get
                Return ResourceManager.GetString("OTCマスチゲンＢＢゼリー錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマスチゲンＳ内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマスチゲンＳ内服液() As String
            Get
                Return ResourceManager.GetString("OTCマスチゲンＳ内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマスチゲンＳ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマスチゲンＳ錠() As String
            Get
                Return ResourceManager.GetString("OTCマスチゲンＳ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマスチゲンローヤル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマスチゲンローヤル() As String
            Get
                Return ResourceManager.GetString("OTCマスチゲンローヤル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマスチゲン錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマスチゲン錠() As String
            Get
                Return ResourceManager.GetString("OTCマスチゲン錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマルコサラリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマルコサラリン() As String
            Get
                Return ResourceManager.GetString("OTCマルコサラリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマルコミンＥＶ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマルコミンＥＶ() As String
            Get
                Return ResourceManager.GetString("OTCマルコミンＥＶ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマルコミンマイルドＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマルコミンマイルドＡ() As String
            Get
                Return ResourceManager.GetString("OTCマルコミンマイルドＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCマルセケロリＭ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCマルセケロリＭ() As String
            Get
                Return ResourceManager.GetString("OTCマルセケロリＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミオＤコーワ１００α に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミオＤコーワ１００α() As String
            Get
                Return ResourceManager.GetString("OTCミオＤコーワ１００α", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミオＤコーワ２００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミオＤコーワ２００() As String
            Get
                Return ResourceManager.GetString("OTCミオＤコーワ２００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミオＤコーワ５０α に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミオＤコーワ５０α() As String
            Get
                Return ResourceManager.GetString("OTCミオＤコーワ５０α", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミオＤコーワ７０α に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミオＤコーワ７０α() As String
            Get
                Return ResourceManager.GetString("OTCミオＤコーワ７０α", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミヅノーエン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミヅノーエン() As String
            Get
                Return ResourceManager.GetString("OTCミヅノーエン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミヤリサンＵ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミヤリサンＵ錠() As String
            Get
                Return ResourceManager.GetString("OTCミヤリサンＵ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミヤリサンＷ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミヤリサンＷ() As String
            Get
                Return ResourceManager.GetString("OTCミヤリサンＷ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミヤリサン錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミヤリサン錠() As String
            Get
                Return ResourceManager.GetString("OTCミヤリサン錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミヤリッチ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミヤリッチ() As String
            Get
                Return ResourceManager.GetString("OTCミヤリッチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミルコデシロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミルコデシロップ() As String
            Get
                Return ResourceManager.GetString("OTCミルコデシロップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミルコデ錠Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミルコデ錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTCミルコデ錠Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミルマグＬＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミルマグＬＸ() As String
            Get
                Return ResourceManager.GetString("OTCミルマグＬＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミルマグ内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミルマグ内服液() As String
            Get
                Return ResourceManager.GetString("OTCミルマグ内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCミルマグ液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCミルマグ液() As String
            Get
                Return ResourceManager.GetString("OTCミルマグ液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムクトレール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムクトレール() As String
            Get
                Return ResourceManager.GetString("OTCムクトレール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムヒＡＺ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムヒＡＺ錠() As String
            Get
                Return ResourceManager.GetString("OTCムヒＡＺ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムヒのこどもかぜシロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムヒのこどもかぜシロップ() As String
            Get
                Return ResourceManager.GetString("OTCムヒのこどもかぜシロップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムヒのこどもかぜ顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムヒのこどもかぜ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCムヒのこどもかぜ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムヒのこどもせきどめシロップＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムヒのこどもせきどめシロップＳ() As String
            Get
                Return ResourceManager.GetString("OTCムヒのこどもせきどめシロップＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムヒのこども解熱鎮痛顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムヒのこども解熱鎮痛顆粒() As String
            Get
                Return ResourceManager.GetString("OTCムヒのこども解熱鎮痛顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCムヒのこども鼻炎シロップＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCムヒのこども鼻炎シロップＳ() As String
            Get
                Return ResourceManager.GetString("OTCムヒのこども鼻炎シロップＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメデスＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメデスＳ() As String
            Get
                Return ResourceManager.GetString("OTCメデスＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメリドンＥＶ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメリドンＥＶ() As String
            Get
                Return ResourceManager.GetString("OTCメリドンＥＶ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメリドンＩＢ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメリドンＩＢ() As String
            Get
                Return ResourceManager.GetString("OTCメリドンＩＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメルヂンゴールド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメルヂンゴールド() As String
            Get
                Return ResourceManager.GetString("OTCメルヂンゴールド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメルレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメルレン() As String
            Get
                Return ResourceManager.GetString("OTCメルレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメンソレータムメディカルリップｂ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメンソレータムメディカルリップｂ() As String
            Get
                Return ResourceManager.GetString("OTCメンソレータムメディカルリップｂ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメンソレータムメディカルリップｎｃ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメンソレータムメディカルリップｎｃ() As String
            Get
                Return ResourceManager.GetString("OTCメンソレータムメディカルリップｎｃ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメンソレータムリシーナ坐剤Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメンソレータムリシーナ坐剤Ａ() As String
            Get
                Return ResourceManager.GetString("OTCメンソレータムリシーナ坐剤Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメンソレータムリシーナ注入軟膏Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメンソレータムリシーナ注入軟膏Ａ() As String
            Get
                Return ResourceManager.GetString("OTCメンソレータムリシーナ注入軟膏Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCメンソレータムリシーナ軟膏Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCメンソレータムリシーナ軟膏Ａ() As String
            Get
                Return ResourceManager.GetString("OTCメンソレータムリシーナ軟膏Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCモアリップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCモアリップ() As String
            Get
                Return ResourceManager.GetString("OTCモアリップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユースキンメディリップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユースキンメディリップ() As String
            Get
                Return ResourceManager.GetString("OTCユースキンメディリップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユチーフ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユチーフ錠() As String
            Get
                Return ResourceManager.GetString("OTCユチーフ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユニー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユニー() As String
            Get
                Return ResourceManager.GetString("OTCユニー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユニペイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユニペイン() As String
            Get
                Return ResourceManager.GetString("OTCユニペイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユニペインＬ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユニペインＬ() As String
            Get
                Return ResourceManager.GetString("OTCユニペインＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユパエースプライムＢ２６ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユパエースプライムＢ２６() As String
            Get
                Return ResourceManager.GetString("OTCユパエースプライムＢ２６", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユベラックス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユベラックス() As String
            Get
                Return ResourceManager.GetString("OTCユベラックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユリアンストップＡＥプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユリアンストップＡＥプラス() As String
            Get
                Return ResourceManager.GetString("OTCユリアンストップＡＥプラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユリガードＬ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユリガードＬ() As String
            Get
                Return ResourceManager.GetString("OTCユリガードＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユリナール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユリナール() As String
            Get
                Return ResourceManager.GetString("OTCユリナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンゲオール３ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンゲオール３() As String
            Get
                Return ResourceManager.GetString("OTCユンゲオール３", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル1612ＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル1612ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCユンケル1612ＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル1612液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル1612液() As String
            Get
                Return ResourceManager.GetString("OTCユンケル1612液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルＢ１２アクティブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルＢ１２アクティブ() As String
            Get
                Return ResourceManager.GetString("OTCユンケルＢ１２アクティブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルＣ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルＣ() As String
            Get
                Return ResourceManager.GetString("OTCユンケルＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルＤ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルＤ() As String
            Get
                Return ResourceManager.GetString("OTCユンケルＤ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルＥＣ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルＥＣ() As String
            Get
                Return ResourceManager.GetString("OTCユンケルＥＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルＥＣプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルＥＣプラス() As String
            Get
                Return ResourceManager.GetString("OTCユンケルＥＣプラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルスーパー黄帝液ＩＩα に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルスーパー黄帝液ＩＩα() As String
            Get
                Return ResourceManager.GetString("OTCユンケルスーパー黄帝液ＩＩα", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルスター に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルスター() As String
            Get
                Return ResourceManager.GetString("OTCユンケルスター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルファンティ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルファンティ() As String
            Get
                Return ResourceManager.GetString("OTCユンケルファンティ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケルロイヤル黄帝 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケルロイヤル黄帝() As String
            Get
                Return ResourceManager.GetString("OTCユンケルロイヤル黄帝", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝Ｄ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝Ｄ() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝Ｄ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝Ｌ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝Ｌ() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝Ｌ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝Ｌ４０ＤＣＦ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝Ｌ４０ＤＣＦ() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝Ｌ４０ＤＣＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝ゴールド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝ゴールド() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝ゴールド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝ロイヤル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝ロイヤル() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝ロイヤル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝ロイヤル２ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝ロイヤル２() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝ロイヤル２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝液() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝液４０ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝液４０() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝液４０", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝液ＤＣＦ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝液ＤＣＦ() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝液ＤＣＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝液プレミアム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝液プレミアム() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝液プレミアム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝顆粒() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCユンケル黄帝顆粒ＤＣＦ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCユンケル黄帝顆粒ＤＣＦ() As String
            Get
                Return ResourceManager.GetString("OTCユンケル黄帝顆粒ＤＣＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCヨクイノーゲンＢＣ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCヨクイノーゲンＢＣ錠() As String
            Get
                Return ResourceManager.GetString("OTCヨクイノーゲンＢＣ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCヨネール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCヨネール() As String
            Get
                Return ResourceManager.GetString("OTCヨネール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラクネクア に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラクネクア() As String
            Get
                Return ResourceManager.GetString("OTCラクネクア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラクリア に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラクリア() As String
            Get
                Return ResourceManager.GetString("OTCラクリア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラックル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラックル() As String
            Get
                Return ResourceManager.GetString("OTCラックル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラックル速溶錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラックル速溶錠() As String
            Get
                Return ResourceManager.GetString("OTCラックル速溶錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラッパ整腸薬ＢＦ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラッパ整腸薬ＢＦ() As String
            Get
                Return ResourceManager.GetString("OTCラッパ整腸薬ＢＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラナンキュラスぢエース坐剤 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラナンキュラスぢエース坐剤() As String
            Get
                Return ResourceManager.GetString("OTCラナンキュラスぢエース坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラナンキュラスぢエース軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラナンキュラスぢエース軟膏() As String
            Get
                Return ResourceManager.GetString("OTCラナンキュラスぢエース軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラナンキュラスぢ坐剤Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラナンキュラスぢ坐剤Ａ() As String
            Get
                Return ResourceManager.GetString("OTCラナンキュラスぢ坐剤Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラナンキュラスぢ軟膏Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラナンキュラスぢ軟膏Ａ() As String
            Get
                Return ResourceManager.GetString("OTCラナンキュラスぢ軟膏Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラナンキュラス注入軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラナンキュラス注入軟膏() As String
            Get
                Return ResourceManager.GetString("OTCラナンキュラス注入軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラフェルサ解熱鎮痛錠Ｂ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラフェルサ解熱鎮痛錠Ｂ() As String
            Get
                Return ResourceManager.GetString("OTCラフェルサ解熱鎮痛錠Ｂ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCラレー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCラレー() As String
            Get
                Return ResourceManager.GetString("OTCラレー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリーザＬ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリーザＬ() As String
            Get
                Return ResourceManager.GetString("OTCリーザＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリゲイン３０００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリゲイン３０００() As String
            Get
                Return ResourceManager.GetString("OTCリゲイン３０００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリゲインＺＥＲＯ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリゲインＺＥＲＯ() As String
            Get
                Return ResourceManager.GetString("OTCリゲインＺＥＲＯ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリコリスゼンヤクエース に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリコリスゼンヤクエース() As String
            Get
                Return ResourceManager.GetString("OTCリコリスゼンヤクエース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリコリスゼンヤク小児用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリコリスゼンヤク小児用() As String
            Get
                Return ResourceManager.GetString("OTCリコリスゼンヤク小児用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリコリプラスエースａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリコリプラスエースａ() As String
            Get
                Return ResourceManager.GetString("OTCリコリプラスエースａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポスミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポスミン() As String
            Get
                Return ResourceManager.GetString("OTCリポスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタン１１ｓ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタン１１ｓ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタン１１ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタン８Ｒ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタン８Ｒ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタン８Ｒ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンＤ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンＤ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンＤ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンＤＰＲＯ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンＤＰＲＯ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンＤＰＲＯ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンＤＷ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンＤＷ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンＤＷ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンＤキッズ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンＤキッズ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンＤキッズ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンＤスーパー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンＤスーパー() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンＤスーパー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンＤライト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンＤライト() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンＤライト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンゴールドＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンゴールドＸ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンゴールドＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンノンカフェ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンノンカフェ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンノンカフェ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンファインＮ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンファインＮ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンファインＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンフィール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンフィール() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンフィール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリポビタンフィールＮ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリポビタンフィールＮ() As String
            Get
                Return ResourceManager.GetString("OTCリポビタンフィールＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリングルアイビー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリングルアイビー() As String
            Get
                Return ResourceManager.GetString("OTCリングルアイビー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリングルアイビー２００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリングルアイビー２００() As String
            Get
                Return ResourceManager.GetString("OTCリングルアイビー２００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリングルアイビーα２００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリングルアイビーα２００() As String
            Get
                Return ResourceManager.GetString("OTCリングルアイビーα２００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリングルアイビー錠２００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリングルアイビー錠２００() As String
            Get
                Return ResourceManager.GetString("OTCリングルアイビー錠２００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCリングルアイビー錠α２００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCリングルアイビー錠α２００() As String
            Get
                Return ResourceManager.GetString("OTCリングルアイビー錠α２００", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルキノンエース錠ＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルキノンエース錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCルキノンエース錠ＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルキノン解熱鎮痛薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルキノン解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("OTCルキノン解熱鎮痛薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルナールｉ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルナールｉ() As String
            Get
                Return ResourceManager.GetString("OTCルナールｉ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルビーナ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルビーナ() As String
            Get
                Return ResourceManager.GetString("OTCルビーナ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルミフェン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルミフェン() As String
            Get
                Return ResourceManager.GetString("OTCルミフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルアタックＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルアタックＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCルルアタックＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルアタックＦＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルアタックＦＸ() As String
            Get
                Return ResourceManager.GetString("OTCルルアタックＦＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルアタックＮＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルアタックＮＸ() As String
            Get
                Return ResourceManager.GetString("OTCルルアタックＮＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルうがい薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルうがい薬() As String
            Get
                Return ResourceManager.GetString("OTCルルうがい薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルカゼブロックＩＢ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルカゼブロックＩＢ() As String
            Get
                Return ResourceManager.GetString("OTCルルカゼブロックＩＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルかぜ内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルかぜ内服液() As String
            Get
                Return ResourceManager.GetString("OTCルルかぜ内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルせき止めミニカプセル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルせき止めミニカプセル() As String
            Get
                Return ResourceManager.GetString("OTCルルせき止めミニカプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルのど飴ＤＸＧ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルのど飴ＤＸＧ() As String
            Get
                Return ResourceManager.GetString("OTCルルのど飴ＤＸＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルのど飴ＯＲ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルのど飴ＯＲ() As String
            Get
                Return ResourceManager.GetString("OTCルルのど飴ＯＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルルメディカルドロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルルメディカルドロップ() As String
            Get
                Return ResourceManager.GetString("OTCルルメディカルドロップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルル内服液麻黄湯 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルル内服液麻黄湯() As String
            Get
                Return ResourceManager.GetString("OTCルル内服液麻黄湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCルル滋養内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCルル滋養内服液() As String
            Get
                Return ResourceManager.GetString("OTCルル滋養内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレーケン錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレーケン錠() As String
            Get
                Return ResourceManager.GetString("OTCレーケン錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレオピンファイブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレオピンファイブ() As String
            Get
                Return ResourceManager.GetString("OTCレオピンファイブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレオピンファイブキャブレットＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレオピンファイブキャブレットＳ() As String
            Get
                Return ResourceManager.GetString("OTCレオピンファイブキャブレットＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレオピンファイブネオ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレオピンファイブネオ() As String
            Get
                Return ResourceManager.GetString("OTCレオピンファイブネオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレスタミンコーワ糖衣錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレスタミンコーワ糖衣錠() As String
            Get
                Return ResourceManager.GetString("OTCレスタミンコーワ糖衣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレスフィーナ細粒分包 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレスフィーナ細粒分包() As String
            Get
                Return ResourceManager.GetString("OTCレスフィーナ細粒分包", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレスラックＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレスラックＡ() As String
            Get
                Return ResourceManager.GetString("OTCレスラックＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレックＨ坐剤 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレックＨ坐剤() As String
            Get
                Return ResourceManager.GetString("OTCレックＨ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレックＳ坐剤 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレックＳ坐剤() As String
            Get
                Return ResourceManager.GetString("OTCレックＳ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレディガードコーワ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレディガードコーワ() As String
            Get
                Return ResourceManager.GetString("OTCレディガードコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレナートＥＶ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレナートＥＶ錠() As String
            Get
                Return ResourceManager.GetString("OTCレナートＥＶ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレノビーゴ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレノビーゴ() As String
            Get
                Return ResourceManager.GetString("OTCレノビーゴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレバウルソ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレバウルソ() As String
            Get
                Return ResourceManager.GetString("OTCレバウルソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレバコールＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレバコールＳ() As String
            Get
                Return ResourceManager.GetString("OTCレバコールＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCレビオ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCレビオ() As String
            Get
                Return ResourceManager.GetString("OTCレビオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロイマシンＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロイマシンＡ() As String
            Get
                Return ResourceManager.GetString("OTCロイマシンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCローカスタＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCローカスタＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCローカスタＥＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCローシンＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCローシンＡ() As String
            Get
                Return ResourceManager.GetString("OTCローシンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロートアルガード鼻炎内服薬ゴールドＺ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロートアルガード鼻炎内服薬ゴールドＺ() As String
            Get
                Return ResourceManager.GetString("OTCロートアルガード鼻炎内服薬ゴールドＺ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロート防己黄耆湯錠ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロート防己黄耆湯錠ａ() As String
            Get
                Return ResourceManager.GetString("OTCロート防己黄耆湯錠ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソニンＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソニンＳ() As String
            Get
                Return ResourceManager.GetString("OTCロキソニンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソニンＳプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソニンＳプラス() As String
            Get
                Return ResourceManager.GetString("OTCロキソニンＳプラス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソニンＳプレミアム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソニンＳプレミアム() As String
            Get
                Return ResourceManager.GetString("OTCロキソニンＳプレミアム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェンＴ液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェンＴ液() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェンＴ液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェン錠ＡＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェン錠ＡＸ() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェン錠ＡＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェン錠ＧＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェン錠ＧＸ() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェン錠ＧＸ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェン錠ＪＧ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェン錠ＪＧ() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェン錠ＪＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェン錠ＬＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェン錠ＬＳ() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェン錠ＬＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェン錠Ｍ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェン錠Ｍ() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェン錠Ｍ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロキソプロフェン錠クニヒロ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロキソプロフェン錠クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTCロキソプロフェン錠クニヒロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロコアップス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロコアップス錠() As String
            Get
                Return ResourceManager.GetString("OTCロコアップス錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロコフィットＧＬ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロコフィットＧＬ() As String
            Get
                Return ResourceManager.GetString("OTCロコフィットＧＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロックミンゴールド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロックミンゴールド() As String
            Get
                Return ResourceManager.GetString("OTCロックミンゴールド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCロペラマックサット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCロペラマックサット() As String
            Get
                Return ResourceManager.GetString("OTCロペラマックサット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCわかもと整腸薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCわかもと整腸薬() As String
            Get
                Return ResourceManager.GetString("OTCわかもと整腸薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCワカモト消化薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCワカモト消化薬() As String
            Get
                Return ResourceManager.GetString("OTCワカモト消化薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCワダカルシューム錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCワダカルシューム錠() As String
            Get
                Return ResourceManager.GetString("OTCワダカルシューム錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTCワンツー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCワンツー() As String
            Get
                Return ResourceManager.GetString("OTCワンツー", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
