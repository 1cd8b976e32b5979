Namespace My.Resources

    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  デベルザ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デベルザ() As String
            Get
                Return ResourceManager.GetString("デベルザ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デポスタット筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デポスタット筋注() As String
            Get
                Return ResourceManager.GetString("デポスタット筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テポチニブ塩酸塩水和物三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テポチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("テポチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テポックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テポックス() As String
            Get
                Return ResourceManager.GetString("テポックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デポメドロール水懸注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デポメドロール水懸注() As String
            Get
                Return ResourceManager.GetString("デポメドロール水懸注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デムサー三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デムサー三角() As String
            Get
                Return ResourceManager.GetString("デムサー三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テムシロリムス三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テムシロリムス三角() As String
            Get
                Return ResourceManager.GetString("テムシロリムス三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デムナット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デムナット() As String
            Get
                Return ResourceManager.GetString("デムナット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デムナロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デムナロン() As String
            Get
                Return ResourceManager.GetString("デムナロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デメチルクロルテトラサイクリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デメチルクロルテトラサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("デメチルクロルテトラサイクリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テメラール配合三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テメラール配合三角() As String
            Get
                Return ResourceManager.GetString("テメラール配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テモカプリル塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テモカプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("テモカプリル塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テモゾロミド三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テモゾロミド三角() As String
            Get
                Return ResourceManager.GetString("テモゾロミド三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テモダール三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テモダール三角() As String
            Get
                Return ResourceManager.GetString("テモダール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テモダール点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テモダール点滴静注三角() As String
            Get
                Return ResourceManager.GetString("テモダール点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュアック配合ゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュアック配合ゲル() As String
            Get
                Return ResourceManager.GetString("デュアック配合ゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュークラバシチニブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュークラバシチニブ() As String
            Get
                Return ResourceManager.GetString("デュークラバシチニブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュオドーパ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュオドーパ配合() As String
            Get
                Return ResourceManager.GetString("デュオドーパ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュオトラバ配合点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュオトラバ配合点眼() As String
            Get
                Return ResourceManager.GetString("デュオトラバ配合点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュタステリド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュタステリド() As String
            Get
                Return ResourceManager.GetString("デュタステリド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュピクセント皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュピクセント皮下注() As String
            Get
                Return ResourceManager.GetString("デュピクセント皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュピルマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュピルマブ() As String
            Get
                Return ResourceManager.GetString("デュピルマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュファストン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュファストン() As String
            Get
                Return ResourceManager.GetString("デュファストン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュラグルチド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュラグルチド() As String
            Get
                Return ResourceManager.GetString("デュラグルチド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュルバルマブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュルバルマブ三角() As String
            Get
                Return ResourceManager.GetString("デュルバルマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュロキセチン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュロキセチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("デュロキセチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デュロテップパッチ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デュロテップパッチ三角() As String
            Get
                Return ResourceManager.GetString("デュロテップパッチ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デライブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デライブ() As String
            Get
                Return ResourceManager.GetString("デライブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デラキシー配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デラキシー配合() As String
            Get
                Return ResourceManager.GetString("デラキシー配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラコートリル軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラコートリル軟膏() As String
            Get
                Return ResourceManager.GetString("テラコートリル軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラジアパスタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラジアパスタ() As String
            Get
                Return ResourceManager.GetString("テラジアパスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラセフロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラセフロン() As String
            Get
                Return ResourceManager.GetString("テラセフロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラゾシン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラゾシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("テラゾシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラゾシン塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラゾシン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("テラゾシン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラナス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラナス() As String
            Get
                Return ResourceManager.GetString("テラナス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラビック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラビック() As String
            Get
                Return ResourceManager.GetString("テラビック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラプチク注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラプチク注() As String
            Get
                Return ResourceManager.GetString("テラプチク注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デラプリル塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デラプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("デラプリル塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラプレビル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラプレビル() As String
            Get
                Return ResourceManager.GetString("テラプレビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラマイシン() As String
            Get
                Return ResourceManager.GetString("テラマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デラマニド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デラマニド() As String
            Get
                Return ResourceManager.GetString("デラマニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラミロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラミロン() As String
            Get
                Return ResourceManager.GetString("テラミロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラムロ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラムロ配合() As String
            Get
                Return ResourceManager.GetString("テラムロ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テラルビシン注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テラルビシン注三角() As String
            Get
                Return ResourceManager.GetString("テラルビシン注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テリパラチド皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テリパラチド皮下注() As String
            Get
                Return ResourceManager.GetString("テリパラチド皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テリパラチド酢酸塩静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テリパラチド酢酸塩静注() As String
            Get
                Return ResourceManager.GetString("テリパラチド酢酸塩静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テリボン皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テリボン皮下注() As String
            Get
                Return ResourceManager.GetString("テリボン皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テリルジーエリプタ吸入 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テリルジーエリプタ吸入() As String
            Get
                Return ResourceManager.GetString("テリルジーエリプタ吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テリルジーエリプタ吸入用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テリルジーエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("テリルジーエリプタ吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルイソマルトース第二鉄 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルイソマルトース第二鉄() As String
            Get
                Return ResourceManager.GetString("デルイソマルトース第二鉄", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルギンＧ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルギンＧ() As String
            Get
                Return ResourceManager.GetString("テルギンＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルグリド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルグリド() As String
            Get
                Return ResourceManager.GetString("テルグリド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルゴシチニブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルゴシチニブ() As String
            Get
                Return ResourceManager.GetString("デルゴシチニブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルゴット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルゴット() As String
            Get
                Return ResourceManager.GetString("デルゴット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルザニン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルザニン() As String
            Get
                Return ResourceManager.GetString("テルザニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルシガンエロゾル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルシガンエロゾル() As String
            Get
                Return ResourceManager.GetString("テルシガンエロゾル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルスパートクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルスパートクリーム() As String
            Get
                Return ResourceManager.GetString("デルスパートクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルスパート軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルスパート軟膏() As String
            Get
                Return ResourceManager.GetString("デルスパート軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルゾン口腔用軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルゾン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("デルゾン口腔用軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルダン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルダン() As String
            Get
                Return ResourceManager.GetString("テルダン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルチア配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルチア配合() As String
            Get
                Return ResourceManager.GetString("テルチア配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルティバ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルティバ() As String
            Get
                Return ResourceManager.GetString("デルティバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルデランス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルデランス() As String
            Get
                Return ResourceManager.GetString("デルデランス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルトーマ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルトーマ() As String
            Get
                Return ResourceManager.GetString("デルトーマ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルトピカローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルトピカローション() As String
            Get
                Return ResourceManager.GetString("デルトピカローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルトピカ軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルトピカ軟膏() As String
            Get
                Return ResourceManager.GetString("デルトピカ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルネリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルネリン() As String
            Get
                Return ResourceManager.GetString("テルネリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルバンス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルバンス() As String
            Get
                Return ResourceManager.GetString("テルバンス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルパント配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルパント配合() As String
            Get
                Return ResourceManager.GetString("デルパント配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルビー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルビー() As String
            Get
                Return ResourceManager.GetString("テルビー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルビナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルビナール() As String
            Get
                Return ResourceManager.GetString("テルビナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルビナフィン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルビナフィン() As String
            Get
                Return ResourceManager.GetString("テルビナフィン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルビナフィン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルビナフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("テルビナフィン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルビナフィン塩酸塩クリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルビナフィン塩酸塩クリーム() As String
            Get
                Return ResourceManager.GetString("テルビナフィン塩酸塩クリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルビナフィン塩酸塩外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルビナフィン塩酸塩外用液() As String
            Get
                Return ResourceManager.GetString("テルビナフィン塩酸塩外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルフィス点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルフィス点滴静注() As String
            Get
                Return ResourceManager.GetString("テルフィス点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルフィナビン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルフィナビン() As String
            Get
                Return ResourceManager.GetString("テルフィナビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルブタリン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルブタリン硫酸塩() As String
            Get
                Return ResourceManager.GetString("テルブタリン硫酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルペノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルペノン() As String
            Get
                Return ResourceManager.GetString("テルペノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルペラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルペラン() As String
            Get
                Return ResourceManager.GetString("テルペラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルマクリンＡ軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルマクリンＡ軟膏() As String
            Get
                Return ResourceManager.GetString("デルマクリンＡ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルマクリンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルマクリンクリーム() As String
            Get
                Return ResourceManager.GetString("デルマクリンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルマトール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルマトール() As String
            Get
                Return ResourceManager.GetString("デルマトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルミサルタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルミサルタン() As String
            Get
                Return ResourceManager.GetString("テルミサルタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルミサルタンアムロジピンベシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルミサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("テルミサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルミサルタンヒドロクロロチアジド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルミサルタンヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("テルミサルタンヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルミシール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルミシール() As String
            Get
                Return ResourceManager.GetString("テルミシール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルムサットクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルムサットクリーム() As String
            Get
                Return ResourceManager.GetString("デルムサットクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルムサット軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルムサット軟膏() As String
            Get
                Return ResourceManager.GetString("デルムサット軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモゾール() As String
            Get
                Return ResourceManager.GetString("デルモゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモゾールＤＰ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモゾールＤＰ() As String
            Get
                Return ResourceManager.GetString("デルモゾールＤＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモゾールＧ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモゾールＧ() As String
            Get
                Return ResourceManager.GetString("デルモゾールＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモベートクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモベートクリーム() As String
            Get
                Return ResourceManager.GetString("デルモベートクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモベートスカルプローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモベートスカルプローション() As String
            Get
                Return ResourceManager.GetString("デルモベートスカルプローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモベート軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモベート軟膏() As String
            Get
                Return ResourceManager.GetString("デルモベート軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモランＦ軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモランＦ軟膏() As String
            Get
                Return ResourceManager.GetString("デルモランＦ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デルモリチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デルモリチン() As String
            Get
                Return ResourceManager.GetString("デルモリチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルモ糖注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルモ糖注() As String
            Get
                Return ResourceManager.GetString("テルモ糖注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルリラーク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルリラーク() As String
            Get
                Return ResourceManager.GetString("テルリラーク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テルロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テルロン() As String
            Get
                Return ResourceManager.GetString("テルロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テレスミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テレスミン() As String
            Get
                Return ResourceManager.GetString("テレスミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テレミンソフト坐薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テレミンソフト坐薬() As String
            Get
                Return ResourceManager.GetString("テレミンソフト坐薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  デンターグル含嗽用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property デンターグル含嗽用() As String
            Get
                Return ResourceManager.GetString("デンターグル含嗽用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テンナンショウ天南星 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テンナンショウ天南星() As String
            Get
                Return ResourceManager.GetString("テンナンショウ天南星", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テンポラルパップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テンポラルパップ() As String
            Get
                Return ResourceManager.GetString("テンポラルパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テンマ天麻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テンマ天麻() As String
            Get
                Return ResourceManager.GetString("テンマ天麻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  テンモンドウ天門冬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property テンモンドウ天門冬() As String
            Get
                Return ResourceManager.GetString("テンモンドウ天門冬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トアラセット配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トアラセット配合() As String
            Get
                Return ResourceManager.GetString("トアラセット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トアルクエタマブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トアルクエタマブ三角() As String
            Get
                Return ResourceManager.GetString("トアルクエタマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トイ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トイ() As String
            Get
                Return ResourceManager.GetString("トイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウカクジョウキトウ桃核承気湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウカクジョウキトウ桃核承気湯() As String
            Get
                Return ResourceManager.GetString("トウカクジョウキトウ桃核承気湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウガシ冬瓜子 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウガシ冬瓜子() As String
            Get
                Return ResourceManager.GetString("トウガシ冬瓜子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキインシ当帰飲子 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキインシ当帰飲子() As String
            Get
                Return ResourceManager.GetString("トウキインシ当帰飲子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキケンチュウトウ当帰建中湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキケンチュウトウ当帰建中湯() As String
            Get
                Return ResourceManager.GetString("トウキケンチュウトウ当帰建中湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキシギャクカゴシュユショウキョウトウ当帰四逆加呉茱萸生姜湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキシギャクカゴシュユショウキョウトウ当帰四逆加呉茱萸生姜湯() As String
            Get
                Return ResourceManager.GetString("トウキシギャクカゴシュユショウキョウトウ当帰四逆加呉茱萸生姜湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキシャクヤクサンカブシ当帰芍薬散加附子 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキシャクヤクサンカブシ当帰芍薬散加附子() As String
            Get
                Return ResourceManager.GetString("トウキシャクヤクサンカブシ当帰芍薬散加附子", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキシャクヤクサン当帰芍薬散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキシャクヤクサン当帰芍薬散() As String
            Get
                Return ResourceManager.GetString("トウキシャクヤクサン当帰芍薬散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキトウ当帰湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキトウ当帰湯() As String
            Get
                Return ResourceManager.GetString("トウキトウ当帰湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウキ当帰 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウキ当帰() As String
            Get
                Return ResourceManager.GetString("トウキ当帰", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トウニン桃仁 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トウニン桃仁() As String
            Get
                Return ResourceManager.GetString("トウニン桃仁", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドウベイト配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドウベイト配合() As String
            Get
                Return ResourceManager.GetString("ドウベイト配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トークロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トークロン() As String
            Get
                Return ResourceManager.GetString("トークロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーク点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーク点鼻() As String
            Get
                Return ResourceManager.GetString("トーク点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トービイ吸入 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トービイ吸入() As String
            Get
                Return ResourceManager.GetString("トービイ吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーファルミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーファルミン() As String
            Get
                Return ResourceManager.GetString("トーファルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドーフル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドーフル() As String
            Get
                Return ResourceManager.GetString("ドーフル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーラスタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーラスタン() As String
            Get
                Return ResourceManager.GetString("トーラスタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーリセル点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーリセル点滴静注三角() As String
            Get
                Return ResourceManager.GetString("トーリセル点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワジール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワジール() As String
            Get
                Return ResourceManager.GetString("トーワジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワズレン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワズレン配合() As String
            Get
                Return ResourceManager.GetString("トーワズレン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワタール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワタール点眼() As String
            Get
                Return ResourceManager.GetString("トーワタール点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワタール点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワタール点鼻() As String
            Get
                Return ResourceManager.GetString("トーワタール点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワチーム配合顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワチーム配合顆粒() As String
            Get
                Return ResourceManager.GetString("トーワチーム配合顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワミン() As String
            Get
                Return ResourceManager.GetString("トーワミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トーワラート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トーワラート() As String
            Get
                Return ResourceManager.GetString("トーワラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドカルパミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドカルパミン() As String
            Get
                Return ResourceManager.GetString("ドカルパミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トキクロル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トキクロル() As String
            Get
                Return ResourceManager.GetString("トキクロル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキサゾシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキサゾシン() As String
            Get
                Return ResourceManager.GetString("ドキサゾシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキサゾシンメシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキサゾシンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ドキサゾシンメシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキサゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキサゾン() As String
            Get
                Return ResourceManager.GetString("ドキサゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキサプラム塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキサプラム塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ドキサプラム塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキシサイクリン塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキシサイクリン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ドキシサイクリン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキシフルリジン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキシフルリジン三角() As String
            Get
                Return ResourceManager.GetString("ドキシフルリジン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキシル注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキシル注三角() As String
            Get
                Return ResourceManager.GetString("ドキシル注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドキソルビシン塩酸塩注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドキソルビシン塩酸塩注三角() As String
            Get
                Return ResourceManager.GetString("ドキソルビシン塩酸塩注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドクカツ独活 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドクカツ独活() As String
            Get
                Return ResourceManager.GetString("ドクカツ独活", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トクダーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トクダーム() As String
            Get
                Return ResourceManager.GetString("トクダーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドグマチール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドグマチール() As String
            Get
                Return ResourceManager.GetString("ドグマチール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドグマチール筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドグマチール筋注() As String
            Get
                Return ResourceManager.GetString("ドグマチール筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トクレス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トクレス() As String
            Get
                Return ResourceManager.GetString("トクレス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トクレススパンスール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トクレススパンスール() As String
            Get
                Return ResourceManager.GetString("トクレススパンスール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコオール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコオール() As String
            Get
                Return ResourceManager.GetString("トコオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコニジャスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコニジャスト() As String
            Get
                Return ResourceManager.GetString("トコニジャスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコフェロールニコチン酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコフェロールニコチン酸エステル() As String
            Get
                Return ResourceManager.GetString("トコフェロールニコチン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコフェロール酢酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコフェロール酢酸エステル() As String
            Get
                Return ResourceManager.GetString("トコフェロール酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコベラーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコベラーゼ() As String
            Get
                Return ResourceManager.GetString("トコベラーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコン() As String
            Get
                Return ResourceManager.GetString("トコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコンシロップツムラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコンシロップツムラ() As String
            Get
                Return ResourceManager.GetString("トコンシロップツムラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トコン流エキス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トコン流エキス() As String
            Get
                Return ResourceManager.GetString("トコン流エキス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドジョルビ内用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドジョルビ内用() As String
            Get
                Return ResourceManager.GetString("ドジョルビ内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トシラート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トシラート() As String
            Get
                Return ResourceManager.GetString("トシラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トシリズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トシリズマブ() As String
            Get
                Return ResourceManager.GetString("トシリズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トシリズマブＢＳ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トシリズマブBS皮下注() As String
            Get
                Return ResourceManager.GetString("トシリズマブBS皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トシル酸スプラタスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トシル酸スプラタスト() As String
            Get
                Return ResourceManager.GetString("トシル酸スプラタスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トシル酸スルタミシリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トシル酸スルタミシリン() As String
            Get
                Return ResourceManager.GetString("トシル酸スルタミシリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トシル酸トスフロキサシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トシル酸トスフロキサシン() As String
            Get
                Return ResourceManager.GetString("トシル酸トスフロキサシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トスキサシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トスキサシン() As String
            Get
                Return ResourceManager.GetString("トスキサシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トスフロキサシントシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トスフロキサシントシル酸塩() As String
            Get
                Return ResourceManager.GetString("トスフロキサシントシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トスフロキサシントシル酸水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トスフロキサシントシル酸水和物() As String
            Get
                Return ResourceManager.GetString("トスフロキサシントシル酸水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トスフロ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トスフロ点眼() As String
            Get
                Return ResourceManager.GetString("トスフロ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トスペラール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トスペラール() As String
            Get
                Return ResourceManager.GetString("トスペラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドスペロピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドスペロピン() As String
            Get
                Return ResourceManager.GetString("ドスペロピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トスメリアン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トスメリアン() As String
            Get
                Return ResourceManager.GetString("トスメリアン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドスレピン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドスレピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ドスレピン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドセタキセル点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドセタキセル点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ドセタキセル点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドセル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドセル() As String
            Get
                Return ResourceManager.GetString("ドセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドチヌラド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドチヌラド() As String
            Get
                Return ResourceManager.GetString("ドチヌラド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トチプロベタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トチプロベタゾン() As String
            Get
                Return ResourceManager.GetString("トチプロベタゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トチュウ杜仲 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トチュウ杜仲() As String
            Get
                Return ResourceManager.GetString("トチュウ杜仲", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トッカータ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トッカータ() As String
            Get
                Return ResourceManager.GetString("トッカータ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トップオーナン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トップオーナン() As String
            Get
                Return ResourceManager.GetString("トップオーナン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドナシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドナシン() As String
            Get
                Return ResourceManager.GetString("ドナシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドナネマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドナネマブ() As String
            Get
                Return ResourceManager.GetString("ドナネマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トニール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トニール() As String
            Get
                Return ResourceManager.GetString("トニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドネペジル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドネペジル() As String
            Get
                Return ResourceManager.GetString("ドネペジル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドネペジル塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドネペジル塩酸塩() As String
            Get
                Return ResourceManager.GetString("ドネペジル塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパール() As String
            Get
                Return ResourceManager.GetString("ドパール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパコール() As String
            Get
                Return ResourceManager.GetString("ドパコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパストン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパストン() As String
            Get
                Return ResourceManager.GetString("ドパストン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパストン静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパストン静注() As String
            Get
                Return ResourceManager.GetString("ドパストン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパゾール() As String
            Get
                Return ResourceManager.GetString("ドパゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパミン塩酸塩点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパミン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("ドパミン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドパリール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドパリール() As String
            Get
                Return ResourceManager.GetString("ドパリール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トパルジッククリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トパルジッククリーム() As String
            Get
                Return ResourceManager.GetString("トパルジッククリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トパルジック軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トパルジック軟膏() As String
            Get
                Return ResourceManager.GetString("トパルジック軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トピアス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トピアス() As String
            Get
                Return ResourceManager.GetString("トピアス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トビエース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トビエース() As String
            Get
                Return ResourceManager.GetString("トビエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トピナ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トピナ() As String
            Get
                Return ResourceManager.GetString("トピナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トピラマート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トピラマート() As String
            Get
                Return ResourceManager.GetString("トピラマート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トピロキソスタット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トピロキソスタット() As String
            Get
                Return ResourceManager.GetString("トピロキソスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トピロリック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トピロリック() As String
            Get
                Return ResourceManager.GetString("トピロリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トファシチニブクエン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トファシチニブクエン酸塩() As String
            Get
                Return ResourceManager.GetString("トファシチニブクエン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トファルコン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トファルコン() As String
            Get
                Return ResourceManager.GetString("トファルコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トフィール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トフィール() As String
            Get
                Return ResourceManager.GetString("トフィール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トフィス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トフィス() As String
            Get
                Return ResourceManager.GetString("トフィス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トフィソパム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トフィソパム() As String
            Get
                Return ResourceManager.GetString("トフィソパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トフィルシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トフィルシン() As String
            Get
                Return ResourceManager.GetString("トフィルシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トフェルセン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トフェルセン() As String
            Get
                Return ResourceManager.GetString("トフェルセン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トプシムＥクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トプシムＥクリーム() As String
            Get
                Return ResourceManager.GetString("トプシムＥクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トプシムクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トプシムクリーム() As String
            Get
                Return ResourceManager.GetString("トプシムクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トプシムスプレー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トプシムスプレー() As String
            Get
                Return ResourceManager.GetString("トプシムスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トプシムローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トプシムローション() As String
            Get
                Return ResourceManager.GetString("トプシムローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トプシム軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トプシム軟膏() As String
            Get
                Return ResourceManager.GetString("トプシム軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドプス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドプス() As String
            Get
                Return ResourceManager.GetString("ドプス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドブタミン塩酸塩点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドブタミン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("ドブタミン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドブタミン点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドブタミン点滴静注() As String
            Get
                Return ResourceManager.GetString("ドブタミン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドプテレット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドプテレット() As String
            Get
                Return ResourceManager.GetString("ドプテレット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドブトレックス注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドブトレックス注() As String
            Get
                Return ResourceManager.GetString("ドブトレックス注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トブラシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トブラシン注() As String
            Get
                Return ResourceManager.GetString("トブラシン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トブラシン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トブラシン点眼() As String
            Get
                Return ResourceManager.GetString("トブラシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トフラニール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トフラニール() As String
            Get
                Return ResourceManager.GetString("トフラニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トブラマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トブラマイシン() As String
            Get
                Return ResourceManager.GetString("トブラマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドプラム注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドプラム注() As String
            Get
                Return ResourceManager.GetString("ドプラム注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トホグリフロジン水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トホグリフロジン水和物() As String
            Get
                Return ResourceManager.GetString("トホグリフロジン水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドボネックス軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドボネックス軟膏() As String
            Get
                Return ResourceManager.GetString("ドボネックス軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドボベットゲル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドボベットゲル() As String
            Get
                Return ResourceManager.GetString("ドボベットゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドボベットフォーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドボベットフォーム() As String
            Get
                Return ResourceManager.GetString("ドボベットフォーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドボベット軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドボベット軟膏() As String
            Get
                Return ResourceManager.GetString("ドボベット軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドミフェン臭化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドミフェン臭化物() As String
            Get
                Return ResourceManager.GetString("ドミフェン臭化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  トミロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property トミロン() As String
            Get
                Return ResourceManager.GetString("トミロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ドミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ドミン() As String
            Get
                Return ResourceManager.GetString("ドミン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
