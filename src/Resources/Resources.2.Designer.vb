Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  OTCヴィックスヴェポラップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCヴィックスヴェポラップ() As String
            Get
                Return ResourceManager.GetString("OTCヴィックスヴェポラップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCヴィックスメディケイテッドドロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCヴィックスメディケイテッドドロップ() As String
            Get
                Return ResourceManager.GetString("OTCヴィックスメディケイテッドドロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCウイルクエストＩＰａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCウイルクエストＩＰａ() As String
            Get
                Return ResourceManager.GetString("OTCウイルクエストＩＰａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCウエストンＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCウエストンＳ() As String
            Get
                Return ResourceManager.GetString("OTCウエストンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCウエストンサラ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCウエストンサラ() As String
            Get
                Return ResourceManager.GetString("OTCウエストンサラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCウエストンピンク に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCウエストンピンク() As String
            Get
                Return ResourceManager.GetString("OTCウエストンピンク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCウット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCウット() As String
            Get
                Return ResourceManager.GetString("OTCウット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエアスロートニスキャップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエアスロートニスキャップ() As String
            Get
                Return ResourceManager.GetString("OTCエアスロートニスキャップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエアミットサットＦ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエアミットサットＦ() As String
            Get
                Return ResourceManager.GetString("OTCエアミットサットＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエーアイプレミアム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエーアイプレミアム() As String
            Get
                Return ResourceManager.GetString("OTCエーアイプレミアム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエキセドリンＡ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエキセドリンＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCエキセドリンＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエキセドリンＬＯＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエキセドリンＬＯＸ() As String
            Get
                Return ResourceManager.GetString("OTCエキセドリンＬＯＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエキセドリンカプセル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエキセドリンカプセル() As String
            Get
                Return ResourceManager.GetString("OTCエキセドリンカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエキセドリンプラスＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエキセドリンプラスＳ() As String
            Get
                Return ResourceManager.GetString("OTCエキセドリンプラスＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエクトール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエクトール() As String
            Get
                Return ResourceManager.GetString("OTCエクトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエクトールＤＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエクトールＤＸ() As String
            Get
                Return ResourceManager.GetString("OTCエクトールＤＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエクトール赤玉 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエクトール赤玉() As String
            Get
                Return ResourceManager.GetString("OTCエクトール赤玉", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエクドランＩＢ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエクドランＩＢ錠() As String
            Get
                Return ResourceManager.GetString("OTCエクドランＩＢ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスエスブロン液Ｌ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスエスブロン液Ｌ() As String
            Get
                Return ResourceManager.GetString("OTCエスエスブロン液Ｌ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスエスブロン錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスエスブロン錠() As String
            Get
                Return ResourceManager.GetString("OTCエスエスブロン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスエス胃腸顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスエス胃腸顆粒() As String
            Get
                Return ResourceManager.GetString("OTCエスエス胃腸顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスカップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスカップ() As String
            Get
                Return ResourceManager.GetString("OTCエスカップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスカップＣ１０００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスカップＣ１０００() As String
            Get
                Return ResourceManager.GetString("OTCエスカップＣ１０００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスカップＥ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスカップＥ() As String
            Get
                Return ResourceManager.GetString("OTCエスカップＥ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックＥＶＥ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックＥＶＥ錠() As String
            Get
                Return ResourceManager.GetString("OTCエスタックＥＶＥ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックＧＴ有核 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックＧＴ有核() As String
            Get
                Return ResourceManager.GetString("OTCエスタックＧＴ有核", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックイブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックイブ() As String
            Get
                Return ResourceManager.GetString("OTCエスタックイブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックイブＦＴ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックイブＦＴ() As String
            Get
                Return ResourceManager.GetString("OTCエスタックイブＦＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックイブＮＴ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックイブＮＴ() As String
            Get
                Return ResourceManager.GetString("OTCエスタックイブＮＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックイブファイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックイブファイン() As String
            Get
                Return ResourceManager.GetString("OTCエスタックイブファイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックイブファインＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックイブファインＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCエスタックイブファインＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックゴールドＡ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックゴールドＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCエスタックゴールドＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタックゴールド顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタックゴールド顆粒() As String
            Get
                Return ResourceManager.GetString("OTCエスタックゴールド顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタック滋養液ＳＩＩＩ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタック滋養液ＳＩＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCエスタック滋養液ＳＩＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタック滋養液ＶＣ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタック滋養液ＶＣ() As String
            Get
                Return ResourceManager.GetString("OTCエスタック滋養液ＶＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタック総合感冒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタック総合感冒() As String
            Get
                Return ResourceManager.GetString("OTCエスタック総合感冒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタック鼻炎カプセル１２ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタック鼻炎カプセル１２() As String
            Get
                Return ResourceManager.GetString("OTCエスタック鼻炎カプセル１２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタック鼻炎ソフトニスキャップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタック鼻炎ソフトニスキャップ() As String
            Get
                Return ResourceManager.GetString("OTCエスタック鼻炎ソフトニスキャップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタロンモカ１２ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタロンモカ１２() As String
            Get
                Return ResourceManager.GetString("OTCエスタロンモカ１２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタロンモカ内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタロンモカ内服液() As String
            Get
                Return ResourceManager.GetString("OTCエスタロンモカ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスタロンモカ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスタロンモカ錠() As String
            Get
                Return ResourceManager.GetString("OTCエスタロンモカ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスファイトゴールド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスファイトゴールド() As String
            Get
                Return ResourceManager.GetString("OTCエスファイトゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスファイトゴールドＤＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスファイトゴールドＤＸ() As String
            Get
                Return ResourceManager.GetString("OTCエスファイトゴールドＤＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエスファイトゴールドエース に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエスファイトゴールドエース() As String
            Get
                Return ResourceManager.GetString("OTCエスファイトゴールドエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエナジー睡眠改善薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエナジー睡眠改善薬() As String
            Get
                Return ResourceManager.GetString("OTCエナジー睡眠改善薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエバステルＡＬ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエバステルＡＬ() As String
            Get
                Return ResourceManager.GetString("OTCエバステルＡＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエパデールＴ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエパデールＴ() As String
            Get
                Return ResourceManager.GetString("OTCエパデールＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエバユーススリムＦ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエバユーススリムＦ() As String
            Get
                Return ResourceManager.GetString("OTCエバユーススリムＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエバユースホワイトＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエバユースホワイトＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCエバユースホワイトＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエビオス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエビオス錠() As String
            Get
                Return ResourceManager.GetString("OTCエビオス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエフコート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエフコート() As String
            Get
                Return ResourceManager.GetString("OTCエフコート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCエルペインコーワ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCエルペインコーワ() As String
            Get
                Return ResourceManager.GetString("OTCエルペインコーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCオイルデル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCオイルデル() As String
            Get
                Return ResourceManager.GetString("OTCオイルデル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCオートノーピン錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCオートノーピン錠() As String
            Get
                Return ResourceManager.GetString("OTCオートノーピン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCオシリア に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCオシリア() As String
            Get
                Return ResourceManager.GetString("OTCオシリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCオノフェ口内炎軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCオノフェ口内炎軟膏() As String
            Get
                Return ResourceManager.GetString("OTCオノフェ口内炎軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCオピス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCオピス錠() As String
            Get
                Return ResourceManager.GetString("OTCオピス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカーフェソフト錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカーフェソフト錠() As String
            Get
                Return ResourceManager.GetString("OTCカーフェソフト錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンＬＴカプセル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンＬＴカプセル() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンＬＴカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンかぜシロップ小児用Ｓ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンかぜシロップ小児用Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンかぜシロップ小児用Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンかぜ内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンかぜ内服液() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンかぜ内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンゴールドカリュー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンゴールドカリュー() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンゴールドカリュー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンこどもシロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンこどもシロップ() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンこどもシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンせき止め液Ｗ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンせき止め液Ｗ() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンせき止め液Ｗ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲンパックＩＢ顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲンパックＩＢ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCカイゲンパックＩＢ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲン咳止錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲン咳止錠() As String
            Get
                Return ResourceManager.GetString("OTCカイゲン咳止錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲン感冒錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲン感冒錠() As String
            Get
                Return ResourceManager.GetString("OTCカイゲン感冒錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲン顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCカイゲン顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイゲン鼻炎カプセル１２ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイゲン鼻炎カプセル１２() As String
            Get
                Return ResourceManager.GetString("OTCカイゲン鼻炎カプセル１２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイテキＩＰ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイテキＩＰ錠() As String
            Get
                Return ResourceManager.GetString("OTCカイテキＩＰ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイテキＺプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイテキＺプラス() As String
            Get
                Return ResourceManager.GetString("OTCカイテキＺプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイテキＺプラスＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイテキＺプラスＡ() As String
            Get
                Return ResourceManager.GetString("OTCカイテキＺプラスＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイプレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイプレン() As String
            Get
                Return ResourceManager.GetString("OTCカイプレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイベールＣ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイベールＣ() As String
            Get
                Return ResourceManager.GetString("OTCカイベールＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイベールアロエプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイベールアロエプラス() As String
            Get
                Return ResourceManager.GetString("OTCカイベールアロエプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイホー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイホー() As String
            Get
                Return ResourceManager.GetString("OTCカイホー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカイミール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカイミール() As String
            Get
                Return ResourceManager.GetString("OTCカイミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナール() As String
            Get
                Return ResourceManager.GetString("OTCカコナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナール２ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナール２() As String
            Get
                Return ResourceManager.GetString("OTCカコナール２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナール２Ｖ顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナール２Ｖ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCカコナール２Ｖ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナール２はちみつジンジャーフレーバー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナール２はちみつジンジャーフレーバー() As String
            Get
                Return ResourceManager.GetString("OTCカコナール２はちみつジンジャーフレーバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナール２葛根湯顆粒満量処方 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナール２葛根湯顆粒満量処方() As String
            Get
                Return ResourceManager.GetString("OTCカコナール２葛根湯顆粒満量処方", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナールかぜパップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナールかぜパップ() As String
            Get
                Return ResourceManager.GetString("OTCカコナールかぜパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナールカゼブロックＵＰ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナールカゼブロックＵＰ錠() As String
            Get
                Return ResourceManager.GetString("OTCカコナールカゼブロックＵＰ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナールゴールドＵＰ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナールゴールドＵＰ錠() As String
            Get
                Return ResourceManager.GetString("OTCカコナールゴールドＵＰ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナールこどもかぜシロップａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナールこどもかぜシロップａ() As String
            Get
                Return ResourceManager.GetString("OTCカコナールこどもかぜシロップａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカコナールこどもかぜパップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカコナールこどもかぜパップ() As String
            Get
                Return ResourceManager.GetString("OTCカコナールこどもかぜパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCガスター１０ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCガスター１０() As String
            Get
                Return ResourceManager.GetString("OTCガスター１０", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCガスター１０Ｓ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCガスター１０Ｓ錠() As String
            Get
                Return ResourceManager.GetString("OTCガスター１０Ｓ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCガスター１０内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCガスター１０内服液() As String
            Get
                Return ResourceManager.GetString("OTCガスター１０内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCガストール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCガストール() As String
            Get
                Return ResourceManager.GetString("OTCガストール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCガストールアクティブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCガストールアクティブ() As String
            Get
                Return ResourceManager.GetString("OTCガストールアクティブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCガスピタンａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCガスピタンａ() As String
            Get
                Return ResourceManager.GetString("OTCガスピタンａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカゼコール内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカゼコール内服液() As String
            Get
                Return ResourceManager.GetString("OTCカゼコール内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカタセ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカタセ錠() As String
            Get
                Return ResourceManager.GetString("OTCカタセ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカタセ錠Ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカタセ錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTCカタセ錠Ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカタセ錠Ｄ３ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカタセ錠Ｄ３() As String
            Get
                Return ResourceManager.GetString("OTCカタセ錠Ｄ３", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカツリュウゴールド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカツリュウゴールド() As String
            Get
                Return ResourceManager.GetString("OTCカツリュウゴールド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカツリュウロイヤル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカツリュウロイヤル() As String
            Get
                Return ResourceManager.GetString("OTCカツリュウロイヤル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカナコＳＰ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカナコＳＰ() As String
            Get
                Return ResourceManager.GetString("OTCカナコＳＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカフェクール２００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカフェクール２００() As String
            Get
                Return ResourceManager.GetString("OTCカフェクール２００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカフェクール５００ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカフェクール５００() As String
            Get
                Return ResourceManager.GetString("OTCカフェクール５００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカフェロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカフェロップ() As String
            Get
                Return ResourceManager.GetString("OTCカフェロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカルシウムＬ錠クニヒロ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカルシウムＬ錠クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTCカルシウムＬ錠クニヒロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカルミン頭痛歯痛 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカルミン頭痛歯痛() As String
            Get
                Return ResourceManager.GetString("OTCカルミン頭痛歯痛", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカルリラ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカルリラ() As String
            Get
                Return ResourceManager.GetString("OTCカルリラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカローミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカローミン() As String
            Get
                Return ResourceManager.GetString("OTCカローミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカワイ肝油ドロップＣ２０ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカワイ肝油ドロップＣ２０() As String
            Get
                Return ResourceManager.GetString("OTCカワイ肝油ドロップＣ２０", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカワイ肝油ドロップＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカワイ肝油ドロップＳ() As String
            Get
                Return ResourceManager.GetString("OTCカワイ肝油ドロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカンピオーネα に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカンピオーネα() As String
            Get
                Return ResourceManager.GetString("OTCカンピオーネα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCカンポアズマ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCカンポアズマ() As String
            Get
                Return ResourceManager.GetString("OTCカンポアズマ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキオフィーバ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキオフィーバ() As String
            Get
                Return ResourceManager.GetString("OTCキオフィーバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキオリトル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキオリトル() As String
            Get
                Return ResourceManager.GetString("OTCキオリトル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキクヒラル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキクヒラル() As String
            Get
                Return ResourceManager.GetString("OTCキクヒラル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキクマルキン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキクマルキン() As String
            Get
                Return ResourceManager.GetString("OTCキクマルキン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキッズバファリンかぜシロップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキッズバファリンかぜシロップ() As String
            Get
                Return ResourceManager.GetString("OTCキッズバファリンかぜシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキッズバファリンシロップＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキッズバファリンシロップＳ() As String
            Get
                Return ResourceManager.GetString("OTCキッズバファリンシロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキッズバファリンせきどめシロップＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキッズバファリンせきどめシロップＳ() As String
            Get
                Return ResourceManager.GetString("OTCキッズバファリンせきどめシロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキッズバファリン鼻炎シロップＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキッズバファリン鼻炎シロップＳ() As String
            Get
                Return ResourceManager.GetString("OTCキッズバファリン鼻炎シロップＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキミエホワイト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキミエホワイト() As String
            Get
                Return ResourceManager.GetString("OTCキミエホワイト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキャベジンコーワα に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキャベジンコーワα() As String
            Get
                Return ResourceManager.GetString("OTCキャベジンコーワα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキャベジンコーワ細粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキャベジンコーワ細粒() As String
            Get
                Return ResourceManager.GetString("OTCキャベジンコーワ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキャベジンコーワ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキャベジンコーワ錠() As String
            Get
                Return ResourceManager.GetString("OTCキャベジンコーワ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキャメロットA に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキャメロットA() As String
            Get
                Return ResourceManager.GetString("OTCキャメロットA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキューピーコーワｉプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキューピーコーワｉプラス() As String
            Get
                Return ResourceManager.GetString("OTCキューピーコーワｉプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキューピーコーワゴールドＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキューピーコーワゴールドＡ() As String
            Get
                Return ResourceManager.GetString("OTCキューピーコーワゴールドＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキューピーコーワゴールドα に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキューピーコーワゴールドα() As String
            Get
                Return ResourceManager.GetString("OTCキューピーコーワゴールドα", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキューピーコーワゴールドαプラス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキューピーコーワゴールドαプラス() As String
            Get
                Return ResourceManager.GetString("OTCキューピーコーワゴールドαプラス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキューピーコーワコンドロイザー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキューピーコーワコンドロイザー() As String
            Get
                Return ResourceManager.GetString("OTCキューピーコーワコンドロイザー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキョーレオピン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキョーレオピン() As String
            Get
                Return ResourceManager.GetString("OTCキョーレオピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキョーレオピンキャブレットＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキョーレオピンキャブレットＳ() As String
            Get
                Return ResourceManager.GetString("OTCキョーレオピンキャブレットＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキョーレバ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキョーレバ() As String
            Get
                Return ResourceManager.GetString("OTCキョーレバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCキレイキレイうがい薬フルーツミント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCキレイキレイうがい薬フルーツミント() As String
            Get
                Return ResourceManager.GetString("OTCキレイキレイうがい薬フルーツミント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクイックロコ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクイックロコ錠() As String
            Get
                Return ResourceManager.GetString("OTCクイックロコ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクールワンせき止め に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクールワンせき止め() As String
            Get
                Return ResourceManager.GetString("OTCクールワンせき止め", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクールワンせき止めＧＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクールワンせき止めＧＸ() As String
            Get
                Return ResourceManager.GetString("OTCクールワンせき止めＧＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクールワン去たんソフトカプセル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクールワン去たんソフトカプセル() As String
            Get
                Return ResourceManager.GetString("OTCクールワン去たんソフトカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグスリーＰ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグスリーＰ() As String
            Get
                Return ResourceManager.GetString("OTCグスリーＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグッドエイドＥＶｓ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグッドエイドＥＶｓ() As String
            Get
                Return ResourceManager.GetString("OTCグッドエイドＥＶｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクミアイいたみどめカプセル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクミアイいたみどめカプセル() As String
            Get
                Return ResourceManager.GetString("OTCクミアイいたみどめカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクミアイ新頭痛錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクミアイ新頭痛錠() As String
            Get
                Return ResourceManager.GetString("OTCクミアイ新頭痛錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクミアイ解熱鎮痛錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクミアイ解熱鎮痛錠() As String
            Get
                Return ResourceManager.GetString("OTCクミアイ解熱鎮痛錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクミアイ鎮痛薬細粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクミアイ鎮痛薬細粒() As String
            Get
                Return ResourceManager.GetString("OTCクミアイ鎮痛薬細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエペルエムピＫ葛根湯加川芎辛夷エキス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエペルエムピＫ葛根湯加川芎辛夷エキス錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエペルエムピＫ葛根湯加川芎辛夷エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエヨクイニンタブレト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエヨクイニンタブレト() As String
            Get
                Return ResourceManager.GetString("OTCクラシエヨクイニンタブレト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ七物降下湯エキス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ七物降下湯エキス錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ七物降下湯エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ柴胡桂枝湯液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ柴胡桂枝湯液() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ柴胡桂枝湯液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ漢方八味地黄丸料エキス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ漢方八味地黄丸料エキス錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ漢方八味地黄丸料エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ漢方大柴胡湯エキス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ漢方大柴胡湯エキス錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ漢方大柴胡湯エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ漢方柴胡加竜骨牡蠣湯エキス顆粒 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ漢方柴胡加竜骨牡蠣湯エキス顆粒() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ漢方柴胡加竜骨牡蠣湯エキス顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ漢方牛車腎気丸料エキス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ漢方牛車腎気丸料エキス錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ漢方牛車腎気丸料エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ漢方猪苓湯 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ漢方猪苓湯() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ漢方猪苓湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ漢方防風通聖散エキスＦＣ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ漢方防風通聖散エキスＦＣ錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ漢方防風通聖散エキスＦＣ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ葛根湯液ＩＩ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ葛根湯液ＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ葛根湯液ＩＩ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ薬草便秘薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ薬草便秘薬() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ薬草便秘薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラシエ釣藤散料エキス錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラシエ釣藤散料エキス錠() As String
            Get
                Return ResourceManager.GetString("OTCクラシエ釣藤散料エキス錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクラリチンＥＸ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクラリチンＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCクラリチンＥＸ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクリーンデンタルＮ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクリーンデンタルＮ() As String
            Get
                Return ResourceManager.GetString("OTCクリーンデンタルＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグリーン胃腸薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグリーン胃腸薬() As String
            Get
                Return ResourceManager.GetString("OTCグリーン胃腸薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグリセリン浣腸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグリセリン浣腸() As String
            Get
                Return ResourceManager.GetString("OTCグリセリン浣腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクレーモアＩＰａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクレーモアＩＰａ() As String
            Get
                Return ResourceManager.GetString("OTCクレーモアＩＰａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクレーモアファースト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクレーモアファースト() As String
            Get
                Return ResourceManager.GetString("OTCクレーモアファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグレランエース錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグレランエース錠() As String
            Get
                Return ResourceManager.GetString("OTCグレランエース錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCクレンジル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCクレンジル() As String
            Get
                Return ResourceManager.GetString("OTCクレンジル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグローアルファ鎮痛薬ａ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグローアルファ鎮痛薬ａ() As String
            Get
                Return ResourceManager.GetString("OTCグローアルファ鎮痛薬ａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグロンサンゴールド錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグロンサンゴールド錠() As String
            Get
                Return ResourceManager.GetString("OTCグロンサンゴールド錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグロンサン内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグロンサン内服液() As String
            Get
                Return ResourceManager.GetString("OTCグロンサン内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCグロンサン強力内服液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCグロンサン強力内服液() As String
            Get
                Return ResourceManager.GetString("OTCグロンサン強力内服液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロイチ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロイチ() As String
            Get
                Return ResourceManager.GetString("OTCケロイチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロール() As String
            Get
                Return ResourceManager.GetString("OTCケロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロゲン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロゲン() As String
            Get
                Return ResourceManager.GetString("OTCケロゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロミーン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロミーン() As String
            Get
                Return ResourceManager.GetString("OTCケロミーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロリン() As String
            Get
                Return ResourceManager.GetString("OTCケロリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロリンＡ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロリンＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCケロリンＡ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロリンＩＢカプレット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロリンＩＢカプレット() As String
            Get
                Return ResourceManager.GetString("OTCケロリンＩＢカプレット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロリンＴ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロリンＴ() As String
            Get
                Return ResourceManager.GetString("OTCケロリンＴ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロリンチュアブル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロリンチュアブル() As String
            Get
                Return ResourceManager.GetString("OTCケロリンチュアブル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケロリン錠Ｓ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケロリン錠Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCケロリン錠Ｓ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケンエーうがい薬 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケンエーうがい薬() As String
            Get
                Return ResourceManager.GetString("OTCケンエーうがい薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケンエーうがい薬キッズ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケンエーうがい薬キッズ() As String
            Get
                Return ResourceManager.GetString("OTCケンエーうがい薬キッズ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCケンエー浣腸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCケンエー浣腸() As String
            Get
                Return ResourceManager.GetString("OTCケンエー浣腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコーラック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコーラック() As String
            Get
                Return ResourceManager.GetString("OTCコーラック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコーラックII に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコーラックII() As String
            Get
                Return ResourceManager.GetString("OTCコーラックII", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコーラックハーブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコーラックハーブ() As String
            Get
                Return ResourceManager.GetString("OTCコーラックハーブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコーラックファースト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコーラックファースト() As String
            Get
                Return ResourceManager.GetString("OTCコーラックファースト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコーラックファイバー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコーラックファイバー() As String
            Get
                Return ResourceManager.GetString("OTCコーラックファイバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコーラック坐薬タイプ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコーラック坐薬タイプ() As String
            Get
                Return ResourceManager.GetString("OTCコーラック坐薬タイプ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゴールドユニーＬＶ液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゴールドユニーＬＶ液() As String
            Get
                Return ResourceManager.GetString("OTCゴールドユニーＬＶ液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCココスリム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCココスリム() As String
            Get
                Return ResourceManager.GetString("OTCココスリム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCゴシレスト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCゴシレスト() As String
            Get
                Return ResourceManager.GetString("OTCゴシレスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコッコアポＥＸ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコッコアポＥＸ錠() As String
            Get
                Return ResourceManager.GetString("OTCコッコアポＥＸ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコッコアポＬ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコッコアポＬ錠() As String
            Get
                Return ResourceManager.GetString("OTCコッコアポＬ錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコッテン錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコッテン錠() As String
            Get
                Return ResourceManager.GetString("OTCコッテン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCコトブキ浣腸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCコトブキ浣腸() As String
            Get
                Return ResourceManager.GetString("OTCコトブキ浣腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCこどもクールスカイ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCこどもクールスカイ() As String
            Get
                Return ResourceManager.GetString("OTCこどもクールスカイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  OTCこどもセンパアＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTCこどもセンパアＳ() As String
            Get
                Return ResourceManager.GetString("OTCこどもセンパアＳ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
