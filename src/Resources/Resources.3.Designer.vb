Namespace My.Resources

    Partial Friend Module Resources


        '''<summary>
        '''  OTCこどもセンパアＳ液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCこどもセンパアＳ液() As String
            Get
                Return ResourceManager.GetString("OTCこどもセンパアＳ液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCこどもパブロンせき止め液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCこどもパブロンせき止め液() As String
            Get
                Return ResourceManager.GetString("OTCこどもパブロンせき止め液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCこどもパブロン坐薬 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCこどもパブロン坐薬() As String
            Get
                Return ResourceManager.GetString("OTCこどもパブロン坐薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコナリスＩＰ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコナリスＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCコナリスＩＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコフト顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコフト顆粒() As String
            Get
                Return ResourceManager.GetString("OTCコフト顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコランチルＡ顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコランチルＡ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCコランチルＡ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコリホグス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコリホグス() As String
            Get
                Return ResourceManager.GetString("OTCコリホグス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワＩＢ２ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワＩＢ２() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワＩＢ２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワＩＢカプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワＩＢカプセル() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワＩＢカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワＩＢ透明カプセルα に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワＩＢ透明カプセルα() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワＩＢ透明カプセルα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワＩＢ錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワＩＢ錠() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワＩＢ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワＩＢ錠ＴＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワＩＢ錠ＴＸ() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワＩＢ錠ＴＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワせき止め液ＰＬＵＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワせき止め液ＰＬＵＳ() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワせき止め液ＰＬＵＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ内服液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ内服液() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ液体かぜ薬 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ液体かぜ薬() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ液体かぜ薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鎮痛解熱ＬＸα に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鎮痛解熱ＬＸα() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鎮痛解熱ＬＸα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鼻炎ジェルカプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鼻炎ジェルカプセル() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鼻炎ジェルカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鼻炎ソフトミニカプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鼻炎ソフトミニカプセル() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鼻炎ソフトミニカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鼻炎ソフトミニカプセル子ども用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鼻炎ソフトミニカプセル子ども用() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鼻炎ソフトミニカプセル子ども用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鼻炎フィルム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鼻炎フィルム() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鼻炎フィルム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鼻炎フィルムクール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鼻炎フィルムクール() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鼻炎フィルムクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコルゲンコーワ鼻炎持続カプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコルゲンコーワ鼻炎持続カプセル() As String
            Get
                Return ResourceManager.GetString("OTCコルゲンコーワ鼻炎持続カプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコレスチトールａ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコレスチトールａ() As String
            Get
                Return ResourceManager.GetString("OTCコレスチトールａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコレステガード に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコレステガード() As String
            Get
                Return ResourceManager.GetString("OTCコレステガード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコレストン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコレストン() As String
            Get
                Return ResourceManager.GetString("OTCコレストン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンコン咳止め液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンコン咳止め液() As String
            Get
                Return ResourceManager.GetString("OTCコンコン咳止め液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンジスイＱ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンジスイＱ() As String
            Get
                Return ResourceManager.GetString("OTCコンジスイＱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンタック６００ファースト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンタック６００ファースト() As String
            Get
                Return ResourceManager.GetString("OTCコンタック６００ファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンタック総合かぜ薬昼夜タイプ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンタック総合かぜ薬昼夜タイプ() As String
            Get
                Return ResourceManager.GetString("OTCコンタック総合かぜ薬昼夜タイプ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンタック総合感冒薬ＥＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンタック総合感冒薬ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCコンタック総合感冒薬ＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンタック鼻炎Ｚ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンタック鼻炎Ｚ() As String
            Get
                Return ResourceManager.GetString("OTCコンタック鼻炎Ｚ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンドロイチンＺＳ錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンドロイチンＺＳ錠() As String
            Get
                Return ResourceManager.GetString("OTCコンドロイチンＺＳ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコンドロハイ９００ゼリー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコンドロハイ９００ゼリー() As String
            Get
                Return ResourceManager.GetString("OTCコンドロハイ９００ゼリー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCザガードコーワ整腸錠ＰＣ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCザガードコーワ整腸錠ＰＣ() As String
            Get
                Return ResourceManager.GetString("OTCザガードコーワ整腸錠ＰＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサクロフィール錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサクロフィール錠() As String
            Get
                Return ResourceManager.GetString("OTCサクロフィール錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサクロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサクロン() As String
            Get
                Return ResourceManager.GetString("OTCサクロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサクロンＱ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサクロンＱ() As String
            Get
                Return ResourceManager.GetString("OTCサクロンＱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサクロンＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサクロンＳ() As String
            Get
                Return ResourceManager.GetString("OTCサクロンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCササキノーカイ散剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCササキノーカイ散剤() As String
            Get
                Return ResourceManager.GetString("OTCササキノーカイ散剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCササラック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCササラック() As String
            Get
                Return ResourceManager.GetString("OTCササラック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCザジテンＡＬ鼻炎カプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCザジテンＡＬ鼻炎カプセル() As String
            Get
                Return ResourceManager.GetString("OTCザジテンＡＬ鼻炎カプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCザッツ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCザッツ() As String
            Get
                Return ResourceManager.GetString("OTCザッツ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCザッツ２１ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCザッツ２１() As String
            Get
                Return ResourceManager.GetString("OTCザッツ２１", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCさとういたみ止め に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCさとういたみ止め() As String
            Get
                Return ResourceManager.GetString("OTCさとういたみ止め", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサトウ口内軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサトウ口内軟膏() As String
            Get
                Return ResourceManager.GetString("OTCサトウ口内軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCさとう鎮痛錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCさとう鎮痛錠() As String
            Get
                Return ResourceManager.GetString("OTCさとう鎮痛錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサトラックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサトラックス() As String
            Get
                Return ResourceManager.GetString("OTCサトラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサトラックスビオファイブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサトラックスビオファイブ() As String
            Get
                Return ResourceManager.GetString("OTCサトラックスビオファイブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサプス軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサプス軟膏() As String
            Get
                Return ResourceManager.GetString("OTCサプス軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサブロン顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサブロン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCサブロン顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサリゲンＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサリゲンＳ() As String
            Get
                Return ResourceManager.GetString("OTCサリゲンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサリドンA に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサリドンA() As String
            Get
                Return ResourceManager.GetString("OTCサリドンA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサリドンＷｉ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサリドンＷｉ() As String
            Get
                Return ResourceManager.GetString("OTCサリドンＷｉ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサリドンエース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサリドンエース() As String
            Get
                Return ResourceManager.GetString("OTCサリドンエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサリドン顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサリドン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCサリドン顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサワヤカゲン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサワヤカゲン() As String
            Get
                Return ResourceManager.GetString("OTCサワヤカゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサワリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサワリン() As String
            Get
                Return ResourceManager.GetString("OTCサワリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCサンコーミョウ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCサンコーミョウ() As String
            Get
                Return ResourceManager.GetString("OTCサンコーミョウ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシーイツ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシーイツ() As String
            Get
                Return ResourceManager.GetString("OTCシーイツ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシーイツシズメチールＴ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシーイツシズメチールＴ() As String
            Get
                Return ResourceManager.GetString("OTCシーイツシズメチールＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジーフォーＬ注入軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジーフォーＬ注入軟膏() As String
            Get
                Return ResourceManager.GetString("OTCジーフォーＬ注入軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジーフォーＬ軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジーフォーＬ軟膏() As String
            Get
                Return ResourceManager.GetString("OTCジーフォーＬ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジェントスルーコーワ細粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジェントスルーコーワ細粒() As String
            Get
                Return ResourceManager.GetString("OTCジェントスルーコーワ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシオノギ胃腸薬Ｋ細粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシオノギ胃腸薬Ｋ細粒() As String
            Get
                Return ResourceManager.GetString("OTCシオノギ胃腸薬Ｋ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシオノギ解熱鎮痛薬ＡＣＥ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシオノギ解熱鎮痛薬ＡＣＥ() As String
            Get
                Return ResourceManager.GetString("OTCシオノギ解熱鎮痛薬ＡＣＥ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシガノンＣＱ１透明パッチ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシガノンＣＱ１透明パッチ() As String
            Get
                Return ResourceManager.GetString("OTCシガノンＣＱ１透明パッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシガノンＣＱ２透明パッチ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシガノンＣＱ２透明パッチ() As String
            Get
                Return ResourceManager.GetString("OTCシガノンＣＱ２透明パッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニンＣ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニンＣ() As String
            Get
                Return ResourceManager.GetString("OTCジキニンＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニン液Ｄ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニン液Ｄ() As String
            Get
                Return ResourceManager.GetString("OTCジキニン液Ｄ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニン錠エースＩＰ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニン錠エースＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCジキニン錠エースＩＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニン顆粒Ａ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニン顆粒Ａ() As String
            Get
                Return ResourceManager.GetString("OTCジキニン顆粒Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニン顆粒ＩＰ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニン顆粒ＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCジキニン顆粒ＩＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニン顆粒エース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニン顆粒エース() As String
            Get
                Return ResourceManager.GetString("OTCジキニン顆粒エース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジキニン鼻炎ＡＧ顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジキニン鼻炎ＡＧ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCジキニン鼻炎ＡＧ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシスティナＣ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシスティナＣ() As String
            Get
                Return ResourceManager.GetString("OTCシスティナＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシナールＥＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシナールＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCシナールＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCジョイントアルファＺ鼻炎カプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCジョイントアルファＺ鼻炎カプセル() As String
            Get
                Return ResourceManager.GetString("OTCジョイントアルファＺ鼻炎カプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシロンＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシロンＳ() As String
            Get
                Return ResourceManager.GetString("OTCシロンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシンケロＡ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシンケロＡ() As String
            Get
                Return ResourceManager.GetString("OTCシンケロＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシンコー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシンコー() As String
            Get
                Return ResourceManager.GetString("OTCシンコー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCシンプトップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCシンプトップ() As String
            Get
                Return ResourceManager.GetString("OTCシンプトップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスート顆粒甘草瀉心湯 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスート顆粒甘草瀉心湯() As String
            Get
                Return ResourceManager.GetString("OTCスート顆粒甘草瀉心湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスカイナーＡＬ錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスカイナーＡＬ錠() As String
            Get
                Return ResourceManager.GetString("OTCスカイナーＡＬ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスカイナー鼻炎Ｎ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスカイナー鼻炎Ｎ() As String
            Get
                Return ResourceManager.GetString("OTCスカイナー鼻炎Ｎ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスカイブブロンＥＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスカイブブロンＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCスカイブブロンＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスカイブブロンファースト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスカイブブロンファースト() As String
            Get
                Return ResourceManager.GetString("OTCスカイブブロンファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスカッタリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスカッタリン() As String
            Get
                Return ResourceManager.GetString("OTCスカッタリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスグナＩＢ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスグナＩＢ() As String
            Get
                Return ResourceManager.GetString("OTCスグナＩＢ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスグナＩＰ錠ＤＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスグナＩＰ錠ＤＸ() As String
            Get
                Return ResourceManager.GetString("OTCスグナＩＰ錠ＤＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスグナ錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスグナ錠() As String
            Get
                Return ResourceManager.GetString("OTCスグナ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスグナ顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスグナ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCスグナ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスクラート胃腸薬Ｓ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスクラート胃腸薬Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCスクラート胃腸薬Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスクラート胃腸薬錠剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスクラート胃腸薬錠剤() As String
            Get
                Return ResourceManager.GetString("OTCスクラート胃腸薬錠剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスクラート胃腸薬顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスクラート胃腸薬顆粒() As String
            Get
                Return ResourceManager.GetString("OTCスクラート胃腸薬顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCずつうはいた神経痛廣貫堂 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCずつうはいた神経痛廣貫堂() As String
            Get
                Return ResourceManager.GetString("OTCずつうはいた神経痛廣貫堂", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCズッキノン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCズッキノン() As String
            Get
                Return ResourceManager.GetString("OTCズッキノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスッキリ細粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスッキリ細粒() As String
            Get
                Return ResourceManager.GetString("OTCスッキリ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストッパエル下痢止めＥＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストッパエル下痢止めＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCストッパエル下痢止めＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストッパ下痢止めＥＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストッパ下痢止めＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCストッパ下痢止めＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストッパ胃腸薬 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストッパ胃腸薬() As String
            Get
                Return ResourceManager.GetString("OTCストッパ胃腸薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストップ() As String
            Get
                Return ResourceManager.GetString("OTCストップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナアイビージェル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナアイビージェル() As String
            Get
                Return ResourceManager.GetString("OTCストナアイビージェル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナジェルサイナス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナジェルサイナス() As String
            Get
                Return ResourceManager.GetString("OTCストナジェルサイナス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナデイタイム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナデイタイム() As String
            Get
                Return ResourceManager.GetString("OTCストナデイタイム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナのどスプレー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナのどスプレー() As String
            Get
                Return ResourceManager.GetString("OTCストナのどスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナプラス２ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナプラス２() As String
            Get
                Return ResourceManager.GetString("OTCストナプラス２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナプラスジェル２ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナプラスジェル２() As String
            Get
                Return ResourceManager.GetString("OTCストナプラスジェル２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナリニＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナリニＳ() As String
            Get
                Return ResourceManager.GetString("OTCストナリニＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナリニＺ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナリニＺ() As String
            Get
                Return ResourceManager.GetString("OTCストナリニＺ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナリニガード に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナリニガード() As String
            Get
                Return ResourceManager.GetString("OTCストナリニガード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストナ去たんカプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストナ去たんカプセル() As String
            Get
                Return ResourceManager.GetString("OTCストナ去たんカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストバン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストバン() As String
            Get
                Return ResourceManager.GetString("OTCストバン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストマーゼ顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストマーゼ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCストマーゼ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストマオフ糖衣錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストマオフ糖衣錠() As String
            Get
                Return ResourceManager.GetString("OTCストマオフ糖衣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストマクールＡ細粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストマクールＡ細粒() As String
            Get
                Return ResourceManager.GetString("OTCストマクールＡ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストレージタイプＧ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストレージタイプＧ() As String
            Get
                Return ResourceManager.GetString("OTCストレージタイプＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストレージタイプＨ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストレージタイプＨ() As String
            Get
                Return ResourceManager.GetString("OTCストレージタイプＨ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストレージタイプＩ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストレージタイプＩ() As String
            Get
                Return ResourceManager.GetString("OTCストレージタイプＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCストレージタイプＺＫ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCストレージタイプＺＫ() As String
            Get
                Return ResourceManager.GetString("OTCストレージタイプＺＫ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスパークユンケル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスパークユンケル() As String
            Get
                Return ResourceManager.GetString("OTCスパークユンケル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCズバリタイムＩＩ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCズバリタイムＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCズバリタイムＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCズバリ錠Ｑ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCズバリ錠Ｑ() As String
            Get
                Return ResourceManager.GetString("OTCズバリ錠Ｑ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCズバリ錠Ｘ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCズバリ錠Ｘ() As String
            Get
                Return ResourceManager.GetString("OTCズバリ錠Ｘ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCズバリ頭歯利 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCズバリ頭歯利() As String
            Get
                Return ResourceManager.GetString("OTCズバリ頭歯利", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスパロミンエース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスパロミンエース() As String
            Get
                Return ResourceManager.GetString("OTCスパロミンエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスピードストップ錠Ｖ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスピードストップ錠Ｖ() As String
            Get
                Return ResourceManager.GetString("OTCスピードストップ錠Ｖ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスペジオンＩＰ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスペジオンＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCスペジオンＩＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスメクタテスミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスメクタテスミン() As String
            Get
                Return ResourceManager.GetString("OTCスメクタテスミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスヤットミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスヤットミン() As String
            Get
                Return ResourceManager.GetString("OTCスヤットミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスラーリア便秘内服液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスラーリア便秘内服液() As String
            Get
                Return ResourceManager.GetString("OTCスラーリア便秘内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスリーピン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスリーピン() As String
            Get
                Return ResourceManager.GetString("OTCスリーピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスリーペイド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスリーペイド() As String
            Get
                Return ResourceManager.GetString("OTCスリーペイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスリーミンカプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスリーミンカプセル() As String
            Get
                Return ResourceManager.GetString("OTCスリーミンカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスリムノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスリムノール() As String
            Get
                Return ResourceManager.GetString("OTCスリムノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスルーラックＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスルーラックＳ() As String
            Get
                Return ResourceManager.GetString("OTCスルーラックＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスルーラックデトファイバー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスルーラックデトファイバー() As String
            Get
                Return ResourceManager.GetString("OTCスルーラックデトファイバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスルーラックデトファイバーＭ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスルーラックデトファイバーＭ() As String
            Get
                Return ResourceManager.GetString("OTCスルーラックデトファイバーＭ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスルーラックデルジェンヌ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスルーラックデルジェンヌ() As String
            Get
                Return ResourceManager.GetString("OTCスルーラックデルジェンヌ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスルーラックプラス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスルーラックプラス() As String
            Get
                Return ResourceManager.GetString("OTCスルーラックプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCスルピタールＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCスルピタールＳ() As String
            Get
                Return ResourceManager.GetString("OTCスルピタールＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセイロガン糖衣Ａ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセイロガン糖衣Ａ() As String
            Get
                Return ResourceManager.GetString("OTCセイロガン糖衣Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセキセチン咳止め に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセキセチン咳止め() As String
            Get
                Return ResourceManager.GetString("OTCセキセチン咳止め", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセダックス錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセダックス錠() As String
            Get
                Return ResourceManager.GetString("OTCセダックス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデスＶ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデスＶ() As String
            Get
                Return ResourceManager.GetString("OTCセデスＶ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデスキュア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデスキュア() As String
            Get
                Return ResourceManager.GetString("OTCセデスキュア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデスハイ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデスハイ() As String
            Get
                Return ResourceManager.GetString("OTCセデスハイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデスハイＧ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデスハイＧ() As String
            Get
                Return ResourceManager.GetString("OTCセデスハイＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデスファースト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデスファースト() As String
            Get
                Return ResourceManager.GetString("OTCセデスファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデトンクール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデトンクール() As String
            Get
                Return ResourceManager.GetString("OTCセデトンクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセデリンＫ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセデリンＫ() As String
            Get
                Return ResourceManager.GetString("OTCセデリンＫ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナ７ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナ７() As String
            Get
                Return ResourceManager.GetString("OTCゼナ７", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナＦＩ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナＦＩ() As String
            Get
                Return ResourceManager.GetString("OTCゼナＦＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナＦＩＩ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナＦＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCゼナＦＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナＦＯＩ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナＦＯＩ() As String
            Get
                Return ResourceManager.GetString("OTCゼナＦＯＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナＦＯＩＩＩ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナＦＯＩＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCゼナＦＯＩＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナＦＯジンジャー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナＦＯジンジャー() As String
            Get
                Return ResourceManager.GetString("OTCゼナＦＯジンジャー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナＦＯファースト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナＦＯファースト() As String
            Get
                Return ResourceManager.GetString("OTCゼナＦＯファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナキング に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナキング() As String
            Get
                Return ResourceManager.GetString("OTCゼナキング", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナジンジャー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナジンジャー() As String
            Get
                Return ResourceManager.GetString("OTCゼナジンジャー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼナノンカフェ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼナノンカフェ() As String
            Get
                Return ResourceManager.GetString("OTCゼナノンカフェ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセピーせき止めカプセル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセピーせき止めカプセル() As String
            Get
                Return ResourceManager.GetString("OTCセピーせき止めカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセピーせき止め顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセピーせき止め顆粒() As String
            Get
                Return ResourceManager.GetString("OTCセピーせき止め顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセピー鼻炎ソフトＮ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセピー鼻炎ソフトＮ() As String
            Get
                Return ResourceManager.GetString("OTCセピー鼻炎ソフトＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセミドン顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセミドン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCセミドン顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼリアカルシウム液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼリアカルシウム液() As String
            Get
                Return ResourceManager.GetString("OTCゼリアカルシウム液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼリアスＶ５ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼリアスＶ５() As String
            Get
                Return ResourceManager.GetString("OTCゼリアスＶ５", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゼリア地竜エキス顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゼリア地竜エキス顆粒() As String
            Get
                Return ResourceManager.GetString("OTCゼリア地竜エキス顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセルベール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセルベール() As String
            Get
                Return ResourceManager.GetString("OTCセルベール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセルベール胃腸錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセルベール胃腸錠() As String
            Get
                Return ResourceManager.GetString("OTCセルベール胃腸錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセレキノンＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセレキノンＳ() As String
            Get
                Return ResourceManager.GetString("OTCセレキノンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンナ錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンナ錠() As String
            Get
                Return ResourceManager.GetString("OTCセンナ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパア() As String
            Get
                Return ResourceManager.GetString("OTCセンパア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアＫｉｄｓドリンク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアＫｉｄｓドリンク() As String
            Get
                Return ResourceManager.GetString("OTCセンパアＫｉｄｓドリンク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアＱＴ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアＱＴ() As String
            Get
                Return ResourceManager.GetString("OTCセンパアＱＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアＱＴジュニア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアＱＴジュニア() As String
            Get
                Return ResourceManager.GetString("OTCセンパアＱＴジュニア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアＳ() As String
            Get
                Return ResourceManager.GetString("OTCセンパアＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアトラベル１ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアトラベル１() As String
            Get
                Return ResourceManager.GetString("OTCセンパアトラベル１", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアドリンク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアドリンク() As String
            Get
                Return ResourceManager.GetString("OTCセンパアドリンク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパアプチベリー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパアプチベリー() As String
            Get
                Return ResourceManager.GetString("OTCセンパアプチベリー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCセンパア液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCセンパア液() As String
            Get
                Return ResourceManager.GetString("OTCセンパア液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCソルマックＥＸ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCソルマックＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCソルマックＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCソルマックゴールド胃腸液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCソルマックゴールド胃腸液() As String
            Get
                Return ResourceManager.GetString("OTCソルマックゴールド胃腸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCソルマックプラス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCソルマックプラス() As String
            Get
                Return ResourceManager.GetString("OTCソルマックプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCソルマック胃腸液プラス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCソルマック胃腸液プラス() As String
            Get
                Return ResourceManager.GetString("OTCソルマック胃腸液プラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCダイマイノーセイ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCダイマイノーセイ() As String
            Get
                Return ResourceManager.GetString("OTCダイマイノーセイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタイレノールＡ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタイレノールＡ() As String
            Get
                Return ResourceManager.GetString("OTCタイレノールＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタウロミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタウロミン() As String
            Get
                Return ResourceManager.GetString("OTCタウロミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタケダ乗り物酔い止め に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタケダ乗り物酔い止め() As String
            Get
                Return ResourceManager.GetString("OTCタケダ乗り物酔い止め", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタケダ漢方便秘薬 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタケダ漢方便秘薬() As String
            Get
                Return ResourceManager.GetString("OTCタケダ漢方便秘薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタケダ漢方胃腸薬Ａ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタケダ漢方胃腸薬Ａ() As String
            Get
                Return ResourceManager.GetString("OTCタケダ漢方胃腸薬Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタケダ漢方胃腸薬Ｋ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタケダ漢方胃腸薬Ｋ() As String
            Get
                Return ResourceManager.GetString("OTCタケダ漢方胃腸薬Ｋ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCダスモックａ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCダスモックａ() As String
            Get
                Return ResourceManager.GetString("OTCダスモックａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCダスモックＳＰ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCダスモックＳＰ() As String
            Get
                Return ResourceManager.GetString("OTCダスモックＳＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタナベ胃腸薬ウルソ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタナベ胃腸薬ウルソ() As String
            Get
                Return ResourceManager.GetString("OTCタナベ胃腸薬ウルソ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCタナベ胃腸薬調律 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCタナベ胃腸薬調律() As String
            Get
                Return ResourceManager.GetString("OTCタナベ胃腸薬調律", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCチオタミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCチオタミン() As String
            Get
                Return ResourceManager.GetString("OTCチオタミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCチオタミンゴールド内服液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCチオタミンゴールド内服液() As String
            Get
                Return ResourceManager.GetString("OTCチオタミンゴールド内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCチオビタゴールド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCチオビタゴールド() As String
            Get
                Return ResourceManager.GetString("OTCチオビタゴールド", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
