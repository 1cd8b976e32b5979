Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to ドメナン.
        '''</summary>
        Friend ReadOnly Property ドメナン() As String
            Get
                Return ResourceManager.GetString("ドメナン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トヨファロール.
        '''</summary>
        Friend ReadOnly Property トヨファロール() As String
            Get
                Return ResourceManager.GetString("トヨファロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドラール.
        '''</summary>
        Friend ReadOnly Property ドラール() As String
            Get
                Return ResourceManager.GetString("ドラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドライゲル.
        '''</summary>
        Friend ReadOnly Property ドライゲル() As String
            Get
                Return ResourceManager.GetString("ドライゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トライコア.
        '''</summary>
        Friend ReadOnly Property トライコア() As String
            Get
                Return ResourceManager.GetString("トライコア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トライシー.
        '''</summary>
        Friend ReadOnly Property トライシー() As String
            Get
                Return ResourceManager.GetString("トライシー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラクリア.
        '''</summary>
        Friend ReadOnly Property トラクリア() As String
            Get
                Return ResourceManager.GetString("トラクリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラコナ.
        '''</summary>
        Friend ReadOnly Property トラコナ() As String
            Get
                Return ResourceManager.GetString("トラコナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラサコール.
        '''</summary>
        Friend ReadOnly Property トラサコール() As String
            Get
                Return ResourceManager.GetString("トラサコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラスツズマブBS点滴静注三角.
        '''</summary>
        Friend ReadOnly Property トラスツズマブBS点滴静注三角() As String
            Get
                Return ResourceManager.GetString("トラスツズマブBS点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラスツズマブエムタンシン三角.
        '''</summary>
        Friend ReadOnly Property トラスツズマブエムタンシン三角() As String
            Get
                Return ResourceManager.GetString("トラスツズマブエムタンシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラスツズマブデルクステカン三角.
        '''</summary>
        Friend ReadOnly Property トラスツズマブデルクステカン三角() As String
            Get
                Return ResourceManager.GetString("トラスツズマブデルクステカン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラセミド.
        '''</summary>
        Friend ReadOnly Property トラセミド() As String
            Get
                Return ResourceManager.GetString("トラセミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラゼンタ.
        '''</summary>
        Friend ReadOnly Property トラゼンタ() As String
            Get
                Return ResourceManager.GetString("トラゼンタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラゾドン塩酸塩.
        '''</summary>
        Friend ReadOnly Property トラゾドン塩酸塩() As String
            Get
                Return ResourceManager.GetString("トラゾドン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラチモ配合点眼.
        '''</summary>
        Friend ReadOnly Property トラチモ配合点眼() As String
            Get
                Return ResourceManager.GetString("トラチモ配合点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラップオンパップ.
        '''</summary>
        Friend ReadOnly Property トラップオンパップ() As String
            Get
                Return ResourceManager.GetString("トラップオンパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラディアンス配合.
        '''</summary>
        Friend ReadOnly Property トラディアンス配合() As String
            Get
                Return ResourceManager.GetString("トラディアンス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラニラスト.
        '''</summary>
        Friend ReadOnly Property トラニラスト() As String
            Get
                Return ResourceManager.GetString("トラニラスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラニラスト点眼.
        '''</summary>
        Friend ReadOnly Property トラニラスト点眼() As String
            Get
                Return ResourceManager.GetString("トラニラスト点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラネキサム酸.
        '''</summary>
        Friend ReadOnly Property トラネキサム酸() As String
            Get
                Return ResourceManager.GetString("トラネキサム酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラネキサム酸注.
        '''</summary>
        Friend ReadOnly Property トラネキサム酸注() As String
            Get
                Return ResourceManager.GetString("トラネキサム酸注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラバタンズ点眼.
        '''</summary>
        Friend ReadOnly Property トラバタンズ点眼() As String
            Get
                Return ResourceManager.GetString("トラバタンズ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラピジル.
        '''</summary>
        Friend ReadOnly Property トラピジル() As String
            Get
                Return ResourceManager.GetString("トラピジル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドラビリン.
        '''</summary>
        Friend ReadOnly Property ドラビリン() As String
            Get
                Return ResourceManager.GetString("ドラビリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドラビリンイスラトラビル水和物.
        '''</summary>
        Friend ReadOnly Property ドラビリンイスラトラビル水和物() As String
            Get
                Return ResourceManager.GetString("ドラビリンイスラトラビル水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラピロイド.
        '''</summary>
        Friend ReadOnly Property トラピロイド() As String
            Get
                Return ResourceManager.GetString("トラピロイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラフェルミン.
        '''</summary>
        Friend ReadOnly Property トラフェルミン() As String
            Get
                Return ResourceManager.GetString("トラフェルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドラフトン.
        '''</summary>
        Friend ReadOnly Property ドラフトン() As String
            Get
                Return ResourceManager.GetString("ドラフトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラベクテジン三角.
        '''</summary>
        Friend ReadOnly Property トラベクテジン三角() As String
            Get
                Return ResourceManager.GetString("トラベクテジン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラベルミン注.
        '''</summary>
        Friend ReadOnly Property トラベルミン注() As String
            Get
                Return ResourceManager.GetString("トラベルミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラベルミン配合.
        '''</summary>
        Friend ReadOnly Property トラベルミン配合() As String
            Get
                Return ResourceManager.GetString("トラベルミン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラボプロスト.
        '''</summary>
        Friend ReadOnly Property トラボプロスト() As String
            Get
                Return ResourceManager.GetString("トラボプロスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラボプロストチモロールマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property トラボプロストチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("トラボプロストチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラボプロスト点眼.
        '''</summary>
        Friend ReadOnly Property トラボプロスト点眼() As String
            Get
                Return ResourceManager.GetString("トラボプロスト点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマール.
        '''</summary>
        Friend ReadOnly Property トラマール() As String
            Get
                Return ResourceManager.GetString("トラマール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマール三角.
        '''</summary>
        Friend ReadOnly Property トラマール三角() As String
            Get
                Return ResourceManager.GetString("トラマール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマゾリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property トラマゾリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("トラマゾリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマゾリン点鼻.
        '''</summary>
        Friend ReadOnly Property トラマゾリン点鼻() As String
            Get
                Return ResourceManager.GetString("トラマゾリン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマドール塩酸塩.
        '''</summary>
        Friend ReadOnly Property トラマドール塩酸塩() As String
            Get
                Return ResourceManager.GetString("トラマドール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマドール塩酸塩アセトアミノフェン.
        '''</summary>
        Friend ReadOnly Property トラマドール塩酸塩アセトアミノフェン() As String
            Get
                Return ResourceManager.GetString("トラマドール塩酸塩アセトアミノフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラマドール塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property トラマドール塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("トラマドール塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドラマミン.
        '''</summary>
        Friend ReadOnly Property ドラマミン() As String
            Get
                Return ResourceManager.GetString("ドラマミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラムセット配合.
        '''</summary>
        Friend ReadOnly Property トラムセット配合() As String
            Get
                Return ResourceManager.GetString("トラムセット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラメチニブジメチルスルホキシド付加物三角.
        '''</summary>
        Friend ReadOnly Property トラメチニブジメチルスルホキシド付加物三角() As String
            Get
                Return ResourceManager.GetString("トラメチニブジメチルスルホキシド付加物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラメラス点眼.
        '''</summary>
        Friend ReadOnly Property トラメラス点眼() As String
            Get
                Return ResourceManager.GetString("トラメラス点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラロキヌマブ.
        '''</summary>
        Friend ReadOnly Property トラロキヌマブ() As String
            Get
                Return ResourceManager.GetString("トラロキヌマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トランコロン.
        '''</summary>
        Friend ReadOnly Property トランコロン() As String
            Get
                Return ResourceManager.GetString("トランコロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トランコロンＰ配合.
        '''</summary>
        Friend ReadOnly Property トランコロンＰ配合() As String
            Get
                Return ResourceManager.GetString("トランコロンＰ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トランサミン.
        '''</summary>
        Friend ReadOnly Property トランサミン() As String
            Get
                Return ResourceManager.GetString("トランサミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トランサミン注.
        '''</summary>
        Friend ReadOnly Property トランサミン注() As String
            Get
                Return ResourceManager.GetString("トランサミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドランジン.
        '''</summary>
        Friend ReadOnly Property ドランジン() As String
            Get
                Return ResourceManager.GetString("ドランジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トランデート.
        '''</summary>
        Friend ReadOnly Property トランデート() As String
            Get
                Return ResourceManager.GetString("トランデート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トラントーワ.
        '''</summary>
        Friend ReadOnly Property トラントーワ() As String
            Get
                Return ResourceManager.GetString("トラントーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トランドラプリル.
        '''</summary>
        Friend ReadOnly Property トランドラプリル() As String
            Get
                Return ResourceManager.GetString("トランドラプリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリアゾラム.
        '''</summary>
        Friend ReadOnly Property トリアゾラム() As String
            Get
                Return ResourceManager.GetString("トリアゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリアムシノロン.
        '''</summary>
        Friend ReadOnly Property トリアムシノロン() As String
            Get
                Return ResourceManager.GetString("トリアムシノロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリアムシノロンアセトニド.
        '''</summary>
        Friend ReadOnly Property トリアムシノロンアセトニド() As String
            Get
                Return ResourceManager.GetString("トリアムシノロンアセトニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリアムテレン.
        '''</summary>
        Friend ReadOnly Property トリアムテレン() As String
            Get
                Return ResourceManager.GetString("トリアムテレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリアラム.
        '''</summary>
        Friend ReadOnly Property トリアラム() As String
            Get
                Return ResourceManager.GetString("トリアラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリーメク配合.
        '''</summary>
        Friend ReadOnly Property トリーメク配合() As String
            Get
                Return ResourceManager.GetString("トリーメク配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリエンチン塩酸塩.
        '''</summary>
        Friend ReadOnly Property トリエンチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("トリエンチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリキノシン.
        '''</summary>
        Friend ReadOnly Property トリキノシン() As String
            Get
                Return ResourceManager.GetString("トリキノシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリキュラー.
        '''</summary>
        Friend ReadOnly Property トリキュラー() As String
            Get
                Return ResourceManager.GetString("トリキュラー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリクロホスナトリウム.
        '''</summary>
        Friend ReadOnly Property トリクロホスナトリウム() As String
            Get
                Return ResourceManager.GetString("トリクロホスナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリクロリール.
        '''</summary>
        Friend ReadOnly Property トリクロリール() As String
            Get
                Return ResourceManager.GetString("トリクロリール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリクロルメチアジド.
        '''</summary>
        Friend ReadOnly Property トリクロルメチアジド() As String
            Get
                Return ResourceManager.GetString("トリクロルメチアジド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリシノロンクリーム.
        '''</summary>
        Friend ReadOnly Property トリシノロンクリーム() As String
            Get
                Return ResourceManager.GetString("トリシノロンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリシノロンゲル.
        '''</summary>
        Friend ReadOnly Property トリシノロンゲル() As String
            Get
                Return ResourceManager.GetString("トリシノロンゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリスメン.
        '''</summary>
        Friend ReadOnly Property トリスメン() As String
            Get
                Return ResourceManager.GetString("トリスメン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリセダイド.
        '''</summary>
        Friend ReadOnly Property トリセダイド() As String
            Get
                Return ResourceManager.GetString("トリセダイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリセノックス点滴静注三角.
        '''</summary>
        Friend ReadOnly Property トリセノックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("トリセノックス点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリゾン消毒.
        '''</summary>
        Friend ReadOnly Property トリゾン消毒() As String
            Get
                Return ResourceManager.GetString("トリゾン消毒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリデミン.
        '''</summary>
        Friend ReadOnly Property トリデミン() As String
            Get
                Return ResourceManager.GetString("トリデミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリテレン.
        '''</summary>
        Friend ReadOnly Property トリテレン() As String
            Get
                Return ResourceManager.GetString("トリテレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリドセラン.
        '''</summary>
        Friend ReadOnly Property トリドセラン() As String
            Get
                Return ResourceManager.GetString("トリドセラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリドセラン配合.
        '''</summary>
        Friend ReadOnly Property トリドセラン配合() As String
            Get
                Return ResourceManager.GetString("トリドセラン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリノシン.
        '''</summary>
        Friend ReadOnly Property トリノシン() As String
            Get
                Return ResourceManager.GetString("トリノシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリノシンS注射液.
        '''</summary>
        Friend ReadOnly Property トリノシンS注射液() As String
            Get
                Return ResourceManager.GetString("トリノシンS注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリパミド.
        '''</summary>
        Friend ReadOnly Property トリパミド() As String
            Get
                Return ResourceManager.GetString("トリパミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリビック.
        '''</summary>
        Friend ReadOnly Property トリビック() As String
            Get
                Return ResourceManager.GetString("トリビック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリフェジノン.
        '''</summary>
        Friend ReadOnly Property トリフェジノン() As String
            Get
                Return ResourceManager.GetString("トリフェジノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリプタノール.
        '''</summary>
        Friend ReadOnly Property トリプタノール() As String
            Get
                Return ResourceManager.GetString("トリプタノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリフルリジンチピラシル塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property トリフルリジンチピラシル塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("トリフルリジンチピラシル塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリフロペラジン.
        '''</summary>
        Friend ReadOnly Property トリフロペラジン() As String
            Get
                Return ResourceManager.GetString("トリフロペラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリフロペラジン糖衣.
        '''</summary>
        Friend ReadOnly Property トリフロペラジン糖衣() As String
            Get
                Return ResourceManager.GetString("トリフロペラジン糖衣", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリプロリジン塩酸塩.
        '''</summary>
        Friend ReadOnly Property トリプロリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("トリプロリジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリプロリジン塩酸塩水和物.
        '''</summary>
        Friend ReadOnly Property トリプロリジン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("トリプロリジン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリヘキシフェニジル塩酸塩.
        '''</summary>
        Friend ReadOnly Property トリヘキシフェニジル塩酸塩() As String
            Get
                Return ResourceManager.GetString("トリヘキシフェニジル塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリヘキシン.
        '''</summary>
        Friend ReadOnly Property トリヘキシン() As String
            Get
                Return ResourceManager.GetString("トリヘキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドリペネム水和物.
        '''</summary>
        Friend ReadOnly Property ドリペネム水和物() As String
            Get
                Return ResourceManager.GetString("ドリペネム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリベノシド.
        '''</summary>
        Friend ReadOnly Property トリベノシド() As String
            Get
                Return ResourceManager.GetString("トリベノシド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリベノシドリドカイン.
        '''</summary>
        Friend ReadOnly Property トリベノシドリドカイン() As String
            Get
                Return ResourceManager.GetString("トリベノシドリドカイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリヘプタノイン.
        '''</summary>
        Friend ReadOnly Property トリヘプタノイン() As String
            Get
                Return ResourceManager.GetString("トリヘプタノイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリホモン.
        '''</summary>
        Friend ReadOnly Property トリホモン() As String
            Get
                Return ResourceManager.GetString("トリホモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリミプラミンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property トリミプラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("トリミプラミンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリメタジオン.
        '''</summary>
        Friend ReadOnly Property トリメタジオン() As String
            Get
                Return ResourceManager.GetString("トリメタジオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリメタジジン塩酸塩.
        '''</summary>
        Friend ReadOnly Property トリメタジジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("トリメタジジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリメトキノール塩酸塩.
        '''</summary>
        Friend ReadOnly Property トリメトキノール塩酸塩() As String
            Get
                Return ResourceManager.GetString("トリメトキノール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリメトキノール塩酸塩水和物.
        '''</summary>
        Friend ReadOnly Property トリメトキノール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("トリメトキノール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリメブチンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property トリメブチンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("トリメブチンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリモール.
        '''</summary>
        Friend ReadOnly Property トリモール() As String
            Get
                Return ResourceManager.GetString("トリモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリラホン.
        '''</summary>
        Friend ReadOnly Property トリラホン() As String
            Get
                Return ResourceManager.GetString("トリラホン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリロスタン.
        '''</summary>
        Friend ReadOnly Property トリロスタン() As String
            Get
                Return ResourceManager.GetString("トリロスタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トリンテリックス.
        '''</summary>
        Friend ReadOnly Property トリンテリックス() As String
            Get
                Return ResourceManager.GetString("トリンテリックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルーミン点眼点鼻.
        '''</summary>
        Friend ReadOnly Property ドルーミン点眼点鼻() As String
            Get
                Return ResourceManager.GetString("ドルーミン点眼点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルカプ三角.
        '''</summary>
        Friend ReadOnly Property トルカプ三角() As String
            Get
                Return ResourceManager.GetString("トルカプ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルクシール.
        '''</summary>
        Friend ReadOnly Property トルクシール() As String
            Get
                Return ResourceManager.GetString("トルクシール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルコール.
        '''</summary>
        Friend ReadOnly Property ドルコール() As String
            Get
                Return ResourceManager.GetString("ドルコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルシトリン.
        '''</summary>
        Friend ReadOnly Property トルシトリン() As String
            Get
                Return ResourceManager.GetString("トルシトリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルセン.
        '''</summary>
        Friend ReadOnly Property ドルセン() As String
            Get
                Return ResourceManager.GetString("ドルセン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルソプト点眼.
        '''</summary>
        Friend ReadOnly Property トルソプト点眼() As String
            Get
                Return ResourceManager.GetString("トルソプト点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルゾラミド塩酸塩.
        '''</summary>
        Friend ReadOnly Property ドルゾラミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("ドルゾラミド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルゾラミド塩酸塩チモロールマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property ドルゾラミド塩酸塩チモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("ドルゾラミド塩酸塩チモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルツ皮下注.
        '''</summary>
        Friend ReadOnly Property トルツ皮下注() As String
            Get
                Return ResourceManager.GetString("トルツ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルテグラビルナトリウム.
        '''</summary>
        Friend ReadOnly Property ドルテグラビルナトリウム() As String
            Get
                Return ResourceManager.GetString("ドルテグラビルナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルテロジン酒石酸塩.
        '''</summary>
        Friend ReadOnly Property トルテロジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("トルテロジン酒石酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルナー.
        '''</summary>
        Friend ReadOnly Property ドルナー() As String
            Get
                Return ResourceManager.GetString("ドルナー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルナーゼアルファ.
        '''</summary>
        Friend ReadOnly Property ドルナーゼアルファ() As String
            Get
                Return ResourceManager.GetString("ドルナーゼアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルナフタート.
        '''</summary>
        Friend ReadOnly Property トルナフタート() As String
            Get
                Return ResourceManager.GetString("トルナフタート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルナリン.
        '''</summary>
        Friend ReadOnly Property ドルナリン() As String
            Get
                Return ResourceManager.GetString("ドルナリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルバナシン.
        '''</summary>
        Friend ReadOnly Property トルバナシン() As String
            Get
                Return ResourceManager.GetString("トルバナシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルバプタン.
        '''</summary>
        Friend ReadOnly Property トルバプタン() As String
            Get
                Return ResourceManager.GetString("トルバプタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルバプタンリン酸エステルナトリウム.
        '''</summary>
        Friend ReadOnly Property トルバプタンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("トルバプタンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルブタミド.
        '''</summary>
        Friend ReadOnly Property トルブタミド() As String
            Get
                Return ResourceManager.GetString("トルブタミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルペリゾン塩酸塩.
        '''</summary>
        Friend ReadOnly Property トルペリゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("トルペリゾン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルミカムシロップ.
        '''</summary>
        Friend ReadOnly Property ドルミカムシロップ() As String
            Get
                Return ResourceManager.GetString("ドルミカムシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルミカム注射液.
        '''</summary>
        Friend ReadOnly Property ドルミカム注射液() As String
            Get
                Return ResourceManager.GetString("ドルミカム注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルミジンパスタ.
        '''</summary>
        Friend ReadOnly Property ドルミジンパスタ() As String
            Get
                Return ResourceManager.GetString("ドルミジンパスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルミナール.
        '''</summary>
        Friend ReadOnly Property トルミナール() As String
            Get
                Return ResourceManager.GetString("トルミナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドルモロール配合点眼.
        '''</summary>
        Friend ReadOnly Property ドルモロール配合点眼() As String
            Get
                Return ResourceManager.GetString("ドルモロール配合点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トルリシティ皮下注.
        '''</summary>
        Friend ReadOnly Property トルリシティ皮下注() As String
            Get
                Return ResourceManager.GetString("トルリシティ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレアキシン点滴静注三角.
        '''</summary>
        Friend ReadOnly Property トレアキシン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("トレアキシン点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレキサメット.
        '''</summary>
        Friend ReadOnly Property トレキサメット() As String
            Get
                Return ResourceManager.GetString("トレキサメット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレキサメット三角.
        '''</summary>
        Friend ReadOnly Property トレキサメット三角() As String
            Get
                Return ResourceManager.GetString("トレキサメット三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレシーバ注.
        '''</summary>
        Friend ReadOnly Property トレシーバ注() As String
            Get
                Return ResourceManager.GetString("トレシーバ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレチノイントコフェリル.
        '''</summary>
        Friend ReadOnly Property トレチノイントコフェリル() As String
            Get
                Return ResourceManager.GetString("トレチノイントコフェリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレチノイン三角.
        '''</summary>
        Friend ReadOnly Property トレチノイン三角() As String
            Get
                Return ResourceManager.GetString("トレチノイン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレドミン.
        '''</summary>
        Friend ReadOnly Property トレドミン() As String
            Get
                Return ResourceManager.GetString("トレドミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドレニゾンテープ.
        '''</summary>
        Friend ReadOnly Property ドレニゾンテープ() As String
            Get
                Return ResourceManager.GetString("ドレニゾンテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレビアノーム.
        '''</summary>
        Friend ReadOnly Property トレビアノーム() As String
            Get
                Return ResourceManager.GetString("トレビアノーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレピブトン.
        '''</summary>
        Friend ReadOnly Property トレピブトン() As String
            Get
                Return ResourceManager.GetString("トレピブトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレプロスチニル.
        '''</summary>
        Friend ReadOnly Property トレプロスチニル() As String
            Get
                Return ResourceManager.GetString("トレプロスチニル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレプロスト吸入.
        '''</summary>
        Friend ReadOnly Property トレプロスト吸入() As String
            Get
                Return ResourceManager.GetString("トレプロスト吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレプロスト注射液.
        '''</summary>
        Friend ReadOnly Property トレプロスト注射液() As String
            Get
                Return ResourceManager.GetString("トレプロスト注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレミフェンクエン酸塩三角.
        '''</summary>
        Friend ReadOnly Property トレミフェンクエン酸塩三角() As String
            Get
                Return ResourceManager.GetString("トレミフェンクエン酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレミフェン三角.
        '''</summary>
        Friend ReadOnly Property トレミフェン三角() As String
            Get
                Return ResourceManager.GetString("トレミフェン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレミン.
        '''</summary>
        Friend ReadOnly Property トレミン() As String
            Get
                Return ResourceManager.GetString("トレミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレムフィア点滴静注.
        '''</summary>
        Friend ReadOnly Property トレムフィア点滴静注() As String
            Get
                Return ResourceManager.GetString("トレムフィア点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレムフィア皮下注.
        '''</summary>
        Friend ReadOnly Property トレムフィア皮下注() As String
            Get
                Return ResourceManager.GetString("トレムフィア皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレメリムマブ三角.
        '''</summary>
        Friend ReadOnly Property トレメリムマブ三角() As String
            Get
                Return ResourceManager.GetString("トレメリムマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレラグリプチンコハク酸塩.
        '''</summary>
        Friend ReadOnly Property トレラグリプチンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("トレラグリプチンコハク酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トレリーフ.
        '''</summary>
        Friend ReadOnly Property トレリーフ() As String
            Get
                Return ResourceManager.GetString("トレリーフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドロエチ配合.
        '''</summary>
        Friend ReadOnly Property ドロエチ配合() As String
            Get
                Return ResourceManager.GetString("ドロエチ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドロキシドパ.
        '''</summary>
        Friend ReadOnly Property ドロキシドパ() As String
            Get
                Return ResourceManager.GetString("ドロキシドパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロキシピド.
        '''</summary>
        Friend ReadOnly Property トロキシピド() As String
            Get
                Return ResourceManager.GetString("トロキシピド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロキシン.
        '''</summary>
        Friend ReadOnly Property トロキシン() As String
            Get
                Return ResourceManager.GetString("トロキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドロスピレノン.
        '''</summary>
        Friend ReadOnly Property ドロスピレノン() As String
            Get
                Return ResourceManager.GetString("ドロスピレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロデルビ点滴静注三角.
        '''</summary>
        Friend ReadOnly Property トロデルビ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("トロデルビ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロノーム配合.
        '''</summary>
        Friend ReadOnly Property トロノーム配合() As String
            Get
                Return ResourceManager.GetString("トロノーム配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロピカミド.
        '''</summary>
        Friend ReadOnly Property トロピカミド() As String
            Get
                Return ResourceManager.GetString("トロピカミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロピカミド点眼.
        '''</summary>
        Friend ReadOnly Property トロピカミド点眼() As String
            Get
                Return ResourceManager.GetString("トロピカミド点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロビシン筋注.
        '''</summary>
        Friend ReadOnly Property トロビシン筋注() As String
            Get
                Return ResourceManager.GetString("トロビシン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロピセトロン塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property トロピセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("トロピセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドロペリドール注射液.
        '''</summary>
        Friend ReadOnly Property ドロペリドール注射液() As String
            Get
                Return ResourceManager.GetString("ドロペリドール注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロペロン.
        '''</summary>
        Friend ReadOnly Property トロペロン() As String
            Get
                Return ResourceManager.GetString("トロペロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロペロン注.
        '''</summary>
        Friend ReadOnly Property トロペロン注() As String
            Get
                Return ResourceManager.GetString("トロペロン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドロレプタン注射液.
        '''</summary>
        Friend ReadOnly Property ドロレプタン注射液() As String
            Get
                Return ResourceManager.GetString("ドロレプタン注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロンビン.
        '''</summary>
        Friend ReadOnly Property トロンビン() As String
            Get
                Return ResourceManager.GetString("トロンビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロンヘイム.
        '''</summary>
        Friend ReadOnly Property トロンヘイム() As String
            Get
                Return ResourceManager.GetString("トロンヘイム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to トロンボモデュリンアルファ.
        '''</summary>
        Friend ReadOnly Property トロンボモデュリンアルファ() As String
            Get
                Return ResourceManager.GetString("トロンボモデュリンアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドンペリドン.
        '''</summary>
        Friend ReadOnly Property ドンペリドン() As String
            Get
                Return ResourceManager.GetString("ドンペリドン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドンペリドン坐剤.
        '''</summary>
        Friend ReadOnly Property ドンペリドン坐剤() As String
            Get
                Return ResourceManager.GetString("ドンペリドン坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ドンペリン.
        '''</summary>
        Friend ReadOnly Property ドンペリン() As String
            Get
                Return ResourceManager.GetString("ドンペリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナーカリシン.
        '''</summary>
        Friend ReadOnly Property ナーカリシン() As String
            Get
                Return ResourceManager.GetString("ナーカリシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナーセット配合.
        '''</summary>
        Friend ReadOnly Property ナーセット配合() As String
            Get
                Return ResourceManager.GetString("ナーセット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナーブロック筋注.
        '''</summary>
        Friend ReadOnly Property ナーブロック筋注() As String
            Get
                Return ResourceManager.GetString("ナーブロック筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナーベル点鼻点眼.
        '''</summary>
        Friend ReadOnly Property ナーベル点鼻点眼() As String
            Get
                Return ResourceManager.GetString("ナーベル点鼻点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナイキサン.
        '''</summary>
        Friend ReadOnly Property ナイキサン() As String
            Get
                Return ResourceManager.GetString("ナイキサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナイクリン.
        '''</summary>
        Friend ReadOnly Property ナイクリン() As String
            Get
                Return ResourceManager.GetString("ナイクリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナイスタール.
        '''</summary>
        Friend ReadOnly Property ナイスタール() As String
            Get
                Return ResourceManager.GetString("ナイスタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナイスタチン.
        '''</summary>
        Friend ReadOnly Property ナイスタチン() As String
            Get
                Return ResourceManager.GetString("ナイスタチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナイスピー点鼻.
        '''</summary>
        Friend ReadOnly Property ナイスピー点鼻() As String
            Get
                Return ResourceManager.GetString("ナイスピー点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナウザート.
        '''</summary>
        Friend ReadOnly Property ナウザート() As String
            Get
                Return ResourceManager.GetString("ナウザート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナウゼリン.
        '''</summary>
        Friend ReadOnly Property ナウゼリン() As String
            Get
                Return ResourceManager.GetString("ナウゼリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナウゼリン坐剤.
        '''</summary>
        Friend ReadOnly Property ナウゼリン坐剤() As String
            Get
                Return ResourceManager.GetString("ナウゼリン坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナオリーゼ.
        '''</summary>
        Friend ReadOnly Property ナオリーゼ() As String
            Get
                Return ResourceManager.GetString("ナオリーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナグラザイム点滴静注.
        '''</summary>
        Friend ReadOnly Property ナグラザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("ナグラザイム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナコグベータペゴル.
        '''</summary>
        Friend ReadOnly Property ナコグベータペゴル() As String
            Get
                Return ResourceManager.GetString("ナコグベータペゴル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナサチーム.
        '''</summary>
        Friend ReadOnly Property ナサチーム() As String
            Get
                Return ResourceManager.GetString("ナサチーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナサニール点鼻.
        '''</summary>
        Friend ReadOnly Property ナサニール点鼻() As String
            Get
                Return ResourceManager.GetString("ナサニール点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナシビン点鼻点眼.
        '''</summary>
        Friend ReadOnly Property ナシビン点鼻点眼() As String
            Get
                Return ResourceManager.GetString("ナシビン点鼻点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナジフロキサシン.
        '''</summary>
        Friend ReadOnly Property ナジフロキサシン() As String
            Get
                Return ResourceManager.GetString("ナジフロキサシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナジフロキサシンクリーム.
        '''</summary>
        Friend ReadOnly Property ナジフロキサシンクリーム() As String
            Get
                Return ResourceManager.GetString("ナジフロキサシンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナジフロキサシンローション.
        '''</summary>
        Friend ReadOnly Property ナジフロキサシンローション() As String
            Get
                Return ResourceManager.GetString("ナジフロキサシンローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナジフロクリーム.
        '''</summary>
        Friend ReadOnly Property ナジフロクリーム() As String
            Get
                Return ResourceManager.GetString("ナジフロクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナジフロローション.
        '''</summary>
        Friend ReadOnly Property ナジフロローション() As String
            Get
                Return ResourceManager.GetString("ナジフロローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナジロキサン.
        '''</summary>
        Friend ReadOnly Property ナジロキサン() As String
            Get
                Return ResourceManager.GetString("ナジロキサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナシロビン.
        '''</summary>
        Friend ReadOnly Property ナシロビン() As String
            Get
                Return ResourceManager.GetString("ナシロビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナゼア三角.
        '''</summary>
        Friend ReadOnly Property ナゼア三角() As String
            Get
                Return ResourceManager.GetString("ナゼア三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナゼア注三角.
        '''</summary>
        Friend ReadOnly Property ナゼア注三角() As String
            Get
                Return ResourceManager.GetString("ナゼア注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナゾネックス点鼻.
        '''</summary>
        Friend ReadOnly Property ナゾネックス点鼻() As String
            Get
                Return ResourceManager.GetString("ナゾネックス点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナタリズマブ.
        '''</summary>
        Friend ReadOnly Property ナタリズマブ() As String
            Get
                Return ResourceManager.GetString("ナタリズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナチルジン.
        '''</summary>
        Friend ReadOnly Property ナチルジン() As String
            Get
                Return ResourceManager.GetString("ナチルジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナックレス.
        '''</summary>
        Friend ReadOnly Property ナックレス() As String
            Get
                Return ResourceManager.GetString("ナックレス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナディック.
        '''</summary>
        Friend ReadOnly Property ナディック() As String
            Get
                Return ResourceManager.GetString("ナディック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナテグリニド.
        '''</summary>
        Friend ReadOnly Property ナテグリニド() As String
            Get
                Return ResourceManager.GetString("ナテグリニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナトリックス.
        '''</summary>
        Friend ReadOnly Property ナトリックス() As String
            Get
                Return ResourceManager.GetString("ナトリックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナドロール.
        '''</summary>
        Friend ReadOnly Property ナドロール() As String
            Get
                Return ResourceManager.GetString("ナドロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナナドラＡＱネーザル.
        '''</summary>
        Friend ReadOnly Property ナナドラＡＱネーザル() As String
            Get
                Return ResourceManager.GetString("ナナドラＡＱネーザル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナノゾラ皮下注.
        '''</summary>
        Friend ReadOnly Property ナノゾラ皮下注() As String
            Get
                Return ResourceManager.GetString("ナノゾラ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナパ.
        '''</summary>
        Friend ReadOnly Property ナパ() As String
            Get
                Return ResourceManager.GetString("ナパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナパゲルンクリーム.
        '''</summary>
        Friend ReadOnly Property ナパゲルンクリーム() As String
            Get
                Return ResourceManager.GetString("ナパゲルンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナパゲルンローション.
        '''</summary>
        Friend ReadOnly Property ナパゲルンローション() As String
            Get
                Return ResourceManager.GetString("ナパゲルンローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナパゲルン軟膏.
        '''</summary>
        Friend ReadOnly Property ナパゲルン軟膏() As String
            Get
                Return ResourceManager.GetString("ナパゲルン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナパジシル酸アクラトニウム.
        '''</summary>
        Friend ReadOnly Property ナパジシル酸アクラトニウム() As String
            Get
                Return ResourceManager.GetString("ナパジシル酸アクラトニウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナファゾリン硝酸塩.
        '''</summary>
        Friend ReadOnly Property ナファゾリン硝酸塩() As String
            Get
                Return ResourceManager.GetString("ナファゾリン硝酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナファモスタットメシル酸塩注.
        '''</summary>
        Friend ReadOnly Property ナファモスタットメシル酸塩注() As String
            Get
                Return ResourceManager.GetString("ナファモスタットメシル酸塩注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナファレリール点鼻.
        '''</summary>
        Friend ReadOnly Property ナファレリール点鼻() As String
            Get
                Return ResourceManager.GetString("ナファレリール点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナファレリン点鼻.
        '''</summary>
        Friend ReadOnly Property ナファレリン点鼻() As String
            Get
                Return ResourceManager.GetString("ナファレリン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナファレリン酢酸塩水和物.
        '''</summary>
        Friend ReadOnly Property ナファレリン酢酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ナファレリン酢酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナフトジール.
        '''</summary>
        Friend ReadOnly Property ナフトジール() As String
            Get
                Return ResourceManager.GetString("ナフトジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナフトピジル.
        '''</summary>
        Friend ReadOnly Property ナフトピジル() As String
            Get
                Return ResourceManager.GetString("ナフトピジル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナブメトン.
        '''</summary>
        Friend ReadOnly Property ナブメトン() As String
            Get
                Return ResourceManager.GetString("ナブメトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナプロキセン.
        '''</summary>
        Friend ReadOnly Property ナプロキセン() As String
            Get
                Return ResourceManager.GetString("ナプロキセン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナベルビン注三角.
        '''</summary>
        Friend ReadOnly Property ナベルビン注三角() As String
            Get
                Return ResourceManager.GetString("ナベルビン注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナボールＳＲ.
        '''</summary>
        Friend ReadOnly Property ナボールＳＲ() As String
            Get
                Return ResourceManager.GetString("ナボールＳＲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナボールゲル.
        '''</summary>
        Friend ReadOnly Property ナボールゲル() As String
            Get
                Return ResourceManager.GetString("ナボールゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナボールテープ.
        '''</summary>
        Friend ReadOnly Property ナボールテープ() As String
            Get
                Return ResourceManager.GetString("ナボールテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ナボールパップ.
        '''</summary>
        Friend ReadOnly Property ナボールパップ() As String
            Get
                Return ResourceManager.GetString("ナボールパップ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
