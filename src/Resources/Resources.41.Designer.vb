Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to メロペン点滴用.
        '''</summary>
        Friend ReadOnly Property メロペン点滴用() As String
            Get
                Return ResourceManager.GetString("メロペン点滴用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンクアッドフィ筋注.
        '''</summary>
        Friend ReadOnly Property メンクアッドフィ筋注() As String
            Get
                Return ResourceManager.GetString("メンクアッドフィ筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンタームＱ.
        '''</summary>
        Friend ReadOnly Property メンタームＱ() As String
            Get
                Return ResourceManager.GetString("メンタームＱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンタックスクリーム.
        '''</summary>
        Friend ReadOnly Property メンタックスクリーム() As String
            Get
                Return ResourceManager.GetString("メンタックスクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンタックススプレー.
        '''</summary>
        Friend ReadOnly Property メンタックススプレー() As String
            Get
                Return ResourceManager.GetString("メンタックススプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンタックス外用液.
        '''</summary>
        Friend ReadOnly Property メンタックス外用液() As String
            Get
                Return ResourceManager.GetString("メンタックス外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メントリース.
        '''</summary>
        Friend ReadOnly Property メントリース() As String
            Get
                Return ResourceManager.GetString("メントリース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to メンドン.
        '''</summary>
        Friend ReadOnly Property メンドン() As String
            Get
                Return ResourceManager.GetString("メンドン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モイゼルト軟膏.
        '''</summary>
        Friend ReadOnly Property モイゼルト軟膏() As String
            Get
                Return ResourceManager.GetString("モイゼルト軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モーズン.
        '''</summary>
        Friend ReadOnly Property モーズン() As String
            Get
                Return ResourceManager.GetString("モーズン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モーバー.
        '''</summary>
        Friend ReadOnly Property モーバー() As String
            Get
                Return ResourceManager.GetString("モーバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モービック.
        '''</summary>
        Friend ReadOnly Property モービック() As String
            Get
                Return ResourceManager.GetString("モービック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モービリン.
        '''</summary>
        Friend ReadOnly Property モービリン() As String
            Get
                Return ResourceManager.GetString("モービリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モーラステープ.
        '''</summary>
        Friend ReadOnly Property モーラステープ() As String
            Get
                Return ResourceManager.GetString("モーラステープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モーラスパップ.
        '''</summary>
        Friend ReadOnly Property モーラスパップ() As String
            Get
                Return ResourceManager.GetString("モーラスパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モガムリズマブ三角.
        '''</summary>
        Friend ReadOnly Property モガムリズマブ三角() As String
            Get
                Return ResourceManager.GetString("モガムリズマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モキシフロキサシン塩酸塩.
        '''</summary>
        Friend ReadOnly Property モキシフロキサシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("モキシフロキサシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モキシフロキサシン点眼.
        '''</summary>
        Friend ReadOnly Property モキシフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("モキシフロキサシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モクツウ木通.
        '''</summary>
        Friend ReadOnly Property モクツウ木通() As String
            Get
                Return ResourceManager.GetString("モクツウ木通", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モクボウイトウ木防已湯.
        '''</summary>
        Friend ReadOnly Property モクボウイトウ木防已湯() As String
            Get
                Return ResourceManager.GetString("モクボウイトウ木防已湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モザバプタン塩酸塩.
        '''</summary>
        Friend ReadOnly Property モザバプタン塩酸塩() As String
            Get
                Return ResourceManager.GetString("モザバプタン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モサプラミン塩酸塩.
        '''</summary>
        Friend ReadOnly Property モサプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("モサプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モサプリドクエン酸塩.
        '''</summary>
        Friend ReadOnly Property モサプリドクエン酸塩() As String
            Get
                Return ResourceManager.GetString("モサプリドクエン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モスネツズマブ三角.
        '''</summary>
        Friend ReadOnly Property モスネツズマブ三角() As String
            Get
                Return ResourceManager.GetString("モスネツズマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モスパン.
        '''</summary>
        Friend ReadOnly Property モスパン() As String
            Get
                Return ResourceManager.GetString("モスパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モスビット.
        '''</summary>
        Friend ReadOnly Property モスビット() As String
            Get
                Return ResourceManager.GetString("モスビット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モゾビル皮下注.
        '''</summary>
        Friend ReadOnly Property モゾビル皮下注() As String
            Get
                Return ResourceManager.GetString("モゾビル皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モダフィニル.
        '''</summary>
        Friend ReadOnly Property モダフィニル() As String
            Get
                Return ResourceManager.GetString("モダフィニル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モツギバトレプ.
        '''</summary>
        Friend ReadOnly Property モツギバトレプ() As String
            Get
                Return ResourceManager.GetString("モツギバトレプ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モッコウ木香.
        '''</summary>
        Friend ReadOnly Property モッコウ木香() As String
            Get
                Return ResourceManager.GetString("モッコウ木香", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モディオダール.
        '''</summary>
        Friend ReadOnly Property モディオダール() As String
            Get
                Return ResourceManager.GetString("モディオダール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モトナリン.
        '''</summary>
        Friend ReadOnly Property モトナリン() As String
            Get
                Return ResourceManager.GetString("モトナリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モナソサール.
        '''</summary>
        Friend ReadOnly Property モナソサール() As String
            Get
                Return ResourceManager.GetString("モナソサール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モニラック.
        '''</summary>
        Friend ReadOnly Property モニラック() As String
            Get
                Return ResourceManager.GetString("モニラック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モネダックス.
        '''</summary>
        Friend ReadOnly Property モネダックス() As String
            Get
                Return ResourceManager.GetString("モネダックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モノヴァー静注.
        '''</summary>
        Friend ReadOnly Property モノヴァー静注() As String
            Get
                Return ResourceManager.GetString("モノヴァー静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モノエタノールアミンオレイン酸塩.
        '''</summary>
        Friend ReadOnly Property モノエタノールアミンオレイン酸塩() As String
            Get
                Return ResourceManager.GetString("モノエタノールアミンオレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モノフィリン.
        '''</summary>
        Friend ReadOnly Property モノフィリン() As String
            Get
                Return ResourceManager.GetString("モノフィリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モノフィリン注.
        '''</summary>
        Friend ReadOnly Property モノフィリン注() As String
            Get
                Return ResourceManager.GetString("モノフィリン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モバレーン.
        '''</summary>
        Friend ReadOnly Property モバレーン() As String
            Get
                Return ResourceManager.GetString("モバレーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モビコール配合内用.
        '''</summary>
        Friend ReadOnly Property モビコール配合内用() As String
            Get
                Return ResourceManager.GetString("モビコール配合内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モビプレップ配合内用.
        '''</summary>
        Friend ReadOnly Property モビプレップ配合内用() As String
            Get
                Return ResourceManager.GetString("モビプレップ配合内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モフェゾラク.
        '''</summary>
        Friend ReadOnly Property モフェゾラク() As String
            Get
                Return ResourceManager.GetString("モフェゾラク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モミアロン.
        '''</summary>
        Friend ReadOnly Property モミアロン() As String
            Get
                Return ResourceManager.GetString("モミアロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モメタゾンフランカルボン酸エステル.
        '''</summary>
        Friend ReadOnly Property モメタゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("モメタゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モメタゾン点鼻.
        '''</summary>
        Friend ReadOnly Property モメタゾン点鼻() As String
            Get
                Return ResourceManager.GetString("モメタゾン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モメロチニブ塩酸塩水和物三角.
        '''</summary>
        Friend ReadOnly Property モメロチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("モメロチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モリアミンS注.
        '''</summary>
        Friend ReadOnly Property モリアミンS注() As String
            Get
                Return ResourceManager.GetString("モリアミンS注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モリデュスタットナトリウム.
        '''</summary>
        Friend ReadOnly Property モリデュスタットナトリウム() As String
            Get
                Return ResourceManager.GetString("モリデュスタットナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モリプロンF輸液.
        '''</summary>
        Friend ReadOnly Property モリプロンF輸液() As String
            Get
                Return ResourceManager.GetString("モリプロンF輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モリヘパミン点滴静注.
        '''</summary>
        Friend ReadOnly Property モリヘパミン点滴静注() As String
            Get
                Return ResourceManager.GetString("モリヘパミン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルダイン.
        '''</summary>
        Friend ReadOnly Property モルダイン() As String
            Get
                Return ResourceManager.GetString("モルダイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルヌピラビル.
        '''</summary>
        Friend ReadOnly Property モルヌピラビル() As String
            Get
                Return ResourceManager.GetString("モルヌピラビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルヒネ塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property モルヒネ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("モルヒネ塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルヒネ塩酸塩水和物三角.
        '''</summary>
        Friend ReadOnly Property モルヒネ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("モルヒネ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルヒネ塩酸塩注三角.
        '''</summary>
        Friend ReadOnly Property モルヒネ塩酸塩注三角() As String
            Get
                Return ResourceManager.GetString("モルヒネ塩酸塩注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルヒネ硫酸塩三角.
        '''</summary>
        Friend ReadOnly Property モルヒネ硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("モルヒネ硫酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルヒネ硫酸塩水和物三角.
        '''</summary>
        Friend ReadOnly Property モルヒネ硫酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("モルヒネ硫酸塩水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モルペス三角.
        '''</summary>
        Friend ReadOnly Property モルペス三角() As String
            Get
                Return ResourceManager.GetString("モルペス三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モンタルジー.
        '''</summary>
        Friend ReadOnly Property モンタルジー() As String
            Get
                Return ResourceManager.GetString("モンタルジー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モンテプラーゼ.
        '''</summary>
        Friend ReadOnly Property モンテプラーゼ() As String
            Get
                Return ResourceManager.GetString("モンテプラーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モンテルカスト.
        '''</summary>
        Friend ReadOnly Property モンテルカスト() As String
            Get
                Return ResourceManager.GetString("モンテルカスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モンテルカストナトリウム.
        '''</summary>
        Friend ReadOnly Property モンテルカストナトリウム() As String
            Get
                Return ResourceManager.GetString("モンテルカストナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モンブルト.
        '''</summary>
        Friend ReadOnly Property モンブルト() As String
            Get
                Return ResourceManager.GetString("モンブルト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to モンロビア.
        '''</summary>
        Friend ReadOnly Property モンロビア() As String
            Get
                Return ResourceManager.GetString("モンロビア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤーズフレックス配合.
        '''</summary>
        Friend ReadOnly Property ヤーズフレックス配合() As String
            Get
                Return ResourceManager.GetString("ヤーズフレックス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤーズ配合.
        '''</summary>
        Friend ReadOnly Property ヤーズ配合() As String
            Get
                Return ResourceManager.GetString("ヤーズ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤーボイ点滴静注三角.
        '''</summary>
        Friend ReadOnly Property ヤーボイ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ヤーボイ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤクゾール.
        '''</summary>
        Friend ReadOnly Property ヤクゾール() As String
            Get
                Return ResourceManager.GetString("ヤクゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤクバンテープ.
        '''</summary>
        Friend ReadOnly Property ヤクバンテープ() As String
            Get
                Return ResourceManager.GetString("ヤクバンテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤクモソウ益母草.
        '''</summary>
        Friend ReadOnly Property ヤクモソウ益母草() As String
            Get
                Return ResourceManager.GetString("ヤクモソウ益母草", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤケヒョウダニエキス原末.
        '''</summary>
        Friend ReadOnly Property ヤケヒョウダニエキス原末() As String
            Get
                Return ResourceManager.GetString("ヤケヒョウダニエキス原末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤスラミン配合静注.
        '''</summary>
        Friend ReadOnly Property ヤスラミン配合静注() As String
            Get
                Return ResourceManager.GetString("ヤスラミン配合静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤトリップ.
        '''</summary>
        Friend ReadOnly Property ヤトリップ() As String
            Get
                Return ResourceManager.GetString("ヤトリップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤンヤンプラスター.
        '''</summary>
        Friend ReadOnly Property ヤンヤンプラスター() As String
            Get
                Return ResourceManager.GetString("ヤンヤンプラスター", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤンヤンホット.
        '''</summary>
        Friend ReadOnly Property ヤンヤンホット() As String
            Get
                Return ResourceManager.GetString("ヤンヤンホット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤンヤン冷パップ.
        '''</summary>
        Friend ReadOnly Property ヤンヤン冷パップ() As String
            Get
                Return ResourceManager.GetString("ヤンヤン冷パップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヤンヤン温パップ.
        '''</summary>
        Friend ReadOnly Property ヤンヤン温パップ() As String
            Get
                Return ResourceManager.GetString("ヤンヤン温パップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーエフティ配合三角.
        '''</summary>
        Friend ReadOnly Property ユーエフティ配合三角() As String
            Get
                Return ResourceManager.GetString("ユーエフティ配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーゼル三角.
        '''</summary>
        Friend ReadOnly Property ユーゼル三角() As String
            Get
                Return ResourceManager.GetString("ユーゼル三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユートロン.
        '''</summary>
        Friend ReadOnly Property ユートロン() As String
            Get
                Return ResourceManager.GetString("ユートロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユートロンユニバーサル.
        '''</summary>
        Friend ReadOnly Property ユートロンユニバーサル() As String
            Get
                Return ResourceManager.GetString("ユートロンユニバーサル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーパスタ.
        '''</summary>
        Friend ReadOnly Property ユーパスタ() As String
            Get
                Return ResourceManager.GetString("ユーパスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーパン.
        '''</summary>
        Friend ReadOnly Property ユーパン() As String
            Get
                Return ResourceManager.GetString("ユーパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユービット.
        '''</summary>
        Friend ReadOnly Property ユービット() As String
            Get
                Return ResourceManager.GetString("ユービット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユープレスドパ.
        '''</summary>
        Friend ReadOnly Property ユープレスドパ() As String
            Get
                Return ResourceManager.GetString("ユープレスドパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーメトンクリーム.
        '''</summary>
        Friend ReadOnly Property ユーメトンクリーム() As String
            Get
                Return ResourceManager.GetString("ユーメトンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーメトン軟膏.
        '''</summary>
        Friend ReadOnly Property ユーメトン軟膏() As String
            Get
                Return ResourceManager.GetString("ユーメトン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーリック.
        '''</summary>
        Friend ReadOnly Property ユーリック() As String
            Get
                Return ResourceManager.GetString("ユーリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーロジン.
        '''</summary>
        Friend ReadOnly Property ユーロジン() As String
            Get
                Return ResourceManager.GetString("ユーロジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユーワン.
        '''</summary>
        Friend ReadOnly Property ユーワン() As String
            Get
                Return ResourceManager.GetString("ユーワン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユナシン.
        '''</summary>
        Friend ReadOnly Property ユナシン() As String
            Get
                Return ResourceManager.GetString("ユナシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユナシンS静注.
        '''</summary>
        Friend ReadOnly Property ユナシンS静注() As String
            Get
                Return ResourceManager.GetString("ユナシンS静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニコン.
        '''</summary>
        Friend ReadOnly Property ユニコン() As String
            Get
                Return ResourceManager.GetString("ユニコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニシア配合.
        '''</summary>
        Friend ReadOnly Property ユニシア配合() As String
            Get
                Return ResourceManager.GetString("ユニシア配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニタルク胸膜腔内注入用三角.
        '''</summary>
        Friend ReadOnly Property ユニタルク胸膜腔内注入用三角() As String
            Get
                Return ResourceManager.GetString("ユニタルク胸膜腔内注入用三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニツキシン点滴静注三角.
        '''</summary>
        Friend ReadOnly Property ユニツキシン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ユニツキシン点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニフィルＬＡ.
        '''</summary>
        Friend ReadOnly Property ユニフィルＬＡ() As String
            Get
                Return ResourceManager.GetString("ユニフィルＬＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユニプロン.
        '''</summary>
        Friend ReadOnly Property ユニプロン() As String
            Get
                Return ResourceManager.GetString("ユニプロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユバンシ配合.
        '''</summary>
        Friend ReadOnly Property ユバンシ配合() As String
            Get
                Return ResourceManager.GetString("ユバンシ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユビデカレノン.
        '''</summary>
        Friend ReadOnly Property ユビデカレノン() As String
            Get
                Return ResourceManager.GetString("ユビデカレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユピテル.
        '''</summary>
        Friend ReadOnly Property ユピテル() As String
            Get
                Return ResourceManager.GetString("ユピテル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユプリズナ点滴静注.
        '''</summary>
        Friend ReadOnly Property ユプリズナ点滴静注() As String
            Get
                Return ResourceManager.GetString("ユプリズナ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユベＥ.
        '''</summary>
        Friend ReadOnly Property ユベＥ() As String
            Get
                Return ResourceManager.GetString("ユベＥ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユベＱ.
        '''</summary>
        Friend ReadOnly Property ユベＱ() As String
            Get
                Return ResourceManager.GetString("ユベＱ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユベキノン.
        '''</summary>
        Friend ReadOnly Property ユベキノン() As String
            Get
                Return ResourceManager.GetString("ユベキノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユベラ.
        '''</summary>
        Friend ReadOnly Property ユベラ() As String
            Get
                Return ResourceManager.GetString("ユベラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユベラＮ.
        '''</summary>
        Friend ReadOnly Property ユベラＮ() As String
            Get
                Return ResourceManager.GetString("ユベラＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリーフ.
        '''</summary>
        Friend ReadOnly Property ユリーフ() As String
            Get
                Return ResourceManager.GetString("ユリーフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリス.
        '''</summary>
        Friend ReadOnly Property ユリス() As String
            Get
                Return ResourceManager.GetString("ユリス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリナロン.
        '''</summary>
        Friend ReadOnly Property ユリナロン() As String
            Get
                Return ResourceManager.GetString("ユリナロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリノーム.
        '''</summary>
        Friend ReadOnly Property ユリノーム() As String
            Get
                Return ResourceManager.GetString("ユリノーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリモラン.
        '''</summary>
        Friend ReadOnly Property ユリモラン() As String
            Get
                Return ResourceManager.GetString("ユリモラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユリロシン.
        '''</summary>
        Friend ReadOnly Property ユリロシン() As String
            Get
                Return ResourceManager.GetString("ユリロシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ユルトミリス点滴静注.
        '''</summary>
        Friend ReadOnly Property ユルトミリス点滴静注() As String
            Get
                Return ResourceManager.GetString("ユルトミリス点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウアジール.
        '''</summary>
        Friend ReadOnly Property ヨウアジール() As String
            Get
                Return ResourceManager.GetString("ヨウアジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウアネート.
        '''</summary>
        Friend ReadOnly Property ヨウアネート() As String
            Get
                Return ResourceManager.GetString("ヨウアネート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウギニン.
        '''</summary>
        Friend ReadOnly Property ヨウギニン() As String
            Get
                Return ResourceManager.GetString("ヨウギニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウコバール.
        '''</summary>
        Friend ReadOnly Property ヨウコバール() As String
            Get
                Return ResourceManager.GetString("ヨウコバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウジクス.
        '''</summary>
        Friend ReadOnly Property ヨウジクス() As String
            Get
                Return ResourceManager.GetString("ヨウジクス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウズレンＧ.
        '''</summary>
        Friend ReadOnly Property ヨウズレンＧ() As String
            Get
                Return ResourceManager.GetString("ヨウズレンＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウズレンＳ配合.
        '''</summary>
        Friend ReadOnly Property ヨウズレンＳ配合() As String
            Get
                Return ResourceManager.GetString("ヨウズレンＳ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウチアゼム.
        '''</summary>
        Friend ReadOnly Property ヨウチアゼム() As String
            Get
                Return ResourceManager.GetString("ヨウチアゼム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウテチン.
        '''</summary>
        Friend ReadOnly Property ヨウテチン() As String
            Get
                Return ResourceManager.GetString("ヨウテチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウデルゴット.
        '''</summary>
        Friend ReadOnly Property ヨウデルゴット() As String
            Get
                Return ResourceManager.GetString("ヨウデルゴット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウビキノン.
        '''</summary>
        Friend ReadOnly Property ヨウビキノン() As String
            Get
                Return ResourceManager.GetString("ヨウビキノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウビスケン.
        '''</summary>
        Friend ReadOnly Property ヨウビスケン() As String
            Get
                Return ResourceManager.GetString("ヨウビスケン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウファナート.
        '''</summary>
        Friend ReadOnly Property ヨウファナート() As String
            Get
                Return ResourceManager.GetString("ヨウファナート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウフェナック.
        '''</summary>
        Friend ReadOnly Property ヨウフェナック() As String
            Get
                Return ResourceManager.GetString("ヨウフェナック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウフェナム.
        '''</summary>
        Friend ReadOnly Property ヨウフェナム() As String
            Get
                Return ResourceManager.GetString("ヨウフェナム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウフェリン.
        '''</summary>
        Friend ReadOnly Property ヨウフェリン() As String
            Get
                Return ResourceManager.GetString("ヨウフェリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウマチール.
        '''</summary>
        Friend ReadOnly Property ヨウマチール() As String
            Get
                Return ResourceManager.GetString("ヨウマチール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウメタジン.
        '''</summary>
        Friend ReadOnly Property ヨウメタジン() As String
            Get
                Return ResourceManager.GetString("ヨウメタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウラーゼＥ配合顆粒.
        '''</summary>
        Friend ReadOnly Property ヨウラーゼＥ配合顆粒() As String
            Get
                Return ResourceManager.GetString("ヨウラーゼＥ配合顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウラーゼＦ.
        '''</summary>
        Friend ReadOnly Property ヨウラーゼＦ() As String
            Get
                Return ResourceManager.GetString("ヨウラーゼＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウラーゼＳ.
        '''</summary>
        Friend ReadOnly Property ヨウラーゼＳ() As String
            Get
                Return ResourceManager.GetString("ヨウラーゼＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウラクトン.
        '''</summary>
        Friend ReadOnly Property ヨウラクトン() As String
            Get
                Return ResourceManager.GetString("ヨウラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウリターゼＡ.
        '''</summary>
        Friend ReadOnly Property ヨウリターゼＡ() As String
            Get
                Return ResourceManager.GetString("ヨウリターゼＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウリダモール.
        '''</summary>
        Friend ReadOnly Property ヨウリダモール() As String
            Get
                Return ResourceManager.GetString("ヨウリダモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウレチン.
        '''</summary>
        Friend ReadOnly Property ヨウレチン() As String
            Get
                Return ResourceManager.GetString("ヨウレチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウレバー.
        '''</summary>
        Friend ReadOnly Property ヨウレバー() As String
            Get
                Return ResourceManager.GetString("ヨウレバー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウ化オキサピウム.
        '''</summary>
        Friend ReadOnly Property ヨウ化オキサピウム() As String
            Get
                Return ResourceManager.GetString("ヨウ化オキサピウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウ化カリウム.
        '''</summary>
        Friend ReadOnly Property ヨウ化カリウム() As String
            Get
                Return ResourceManager.GetString("ヨウ化カリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウ素.
        '''</summary>
        Friend ReadOnly Property ヨウ素() As String
            Get
                Return ResourceManager.GetString("ヨウ素", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨウ素レシチン.
        '''</summary>
        Friend ReadOnly Property ヨウ素レシチン() As String
            Get
                Return ResourceManager.GetString("ヨウ素レシチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨーデルＳ糖衣.
        '''</summary>
        Friend ReadOnly Property ヨーデルＳ糖衣() As String
            Get
                Return ResourceManager.GetString("ヨーデルＳ糖衣", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨードグリセリン.
        '''</summary>
        Friend ReadOnly Property ヨードグリセリン() As String
            Get
                Return ResourceManager.GetString("ヨードグリセリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨードコート.
        '''</summary>
        Friend ReadOnly Property ヨードコート() As String
            Get
                Return ResourceManager.GetString("ヨードコート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨーピス.
        '''</summary>
        Friend ReadOnly Property ヨーピス() As String
            Get
                Return ResourceManager.GetString("ヨーピス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨーヤクール.
        '''</summary>
        Friend ReadOnly Property ヨーヤクール() As String
            Get
                Return ResourceManager.GetString("ヨーヤクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨクイニントウ薏苡仁湯.
        '''</summary>
        Friend ReadOnly Property ヨクイニントウ薏苡仁湯() As String
            Get
                Return ResourceManager.GetString("ヨクイニントウ薏苡仁湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨクイニン薏苡仁.
        '''</summary>
        Friend ReadOnly Property ヨクイニン薏苡仁() As String
            Get
                Return ResourceManager.GetString("ヨクイニン薏苡仁", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨクカンサンカチンヒハンゲ抑肝散加陳皮半夏.
        '''</summary>
        Friend ReadOnly Property ヨクカンサンカチンヒハンゲ抑肝散加陳皮半夏() As String
            Get
                Return ResourceManager.GetString("ヨクカンサンカチンヒハンゲ抑肝散加陳皮半夏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨクカンサン抑肝散.
        '''</summary>
        Friend ReadOnly Property ヨクカンサン抑肝散() As String
            Get
                Return ResourceManager.GetString("ヨクカンサン抑肝散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨシダゲル.
        '''</summary>
        Friend ReadOnly Property ヨシダゲル() As String
            Get
                Return ResourceManager.GetString("ヨシダゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨシピリン.
        '''</summary>
        Friend ReadOnly Property ヨシピリン() As String
            Get
                Return ResourceManager.GetString("ヨシピリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨビパス皮下注.
        '''</summary>
        Friend ReadOnly Property ヨビパス皮下注() As String
            Get
                Return ResourceManager.GetString("ヨビパス皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ヨンデリス点滴静注三角.
        '''</summary>
        Friend ReadOnly Property ヨンデリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ヨンデリス点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライアットMIBGI131静注三角.
        '''</summary>
        Friend ReadOnly Property ライアットMIBGI131静注三角() As String
            Get
                Return ResourceManager.GetString("ライアットMIBGI131静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライザケア輸液三角.
        '''</summary>
        Friend ReadOnly Property ライザケア輸液三角() As String
            Get
                Return ResourceManager.GetString("ライザケア輸液三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライセルテック.
        '''</summary>
        Friend ReadOnly Property ライセルテック() As String
            Get
                Return ResourceManager.GetString("ライセルテック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライゾデグ配合注.
        '''</summary>
        Friend ReadOnly Property ライゾデグ配合注() As String
            Get
                Return ResourceManager.GetString("ライゾデグ配合注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライトゲン配合.
        '''</summary>
        Friend ReadOnly Property ライトゲン配合() As String
            Get
                Return ResourceManager.GetString("ライトゲン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライドラース.
        '''</summary>
        Friend ReadOnly Property ライドラース() As String
            Get
                Return ResourceManager.GetString("ライドラース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライブリバント点滴静注三角.
        '''</summary>
        Friend ReadOnly Property ライブリバント点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ライブリバント点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライペック.
        '''</summary>
        Friend ReadOnly Property ライペック() As String
            Get
                Return ResourceManager.GetString("ライペック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ライラ.
        '''</summary>
        Friend ReadOnly Property ライラ() As String
            Get
                Return ResourceManager.GetString("ライラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラインタット.
        '''</summary>
        Friend ReadOnly Property ラインタット() As String
            Get
                Return ResourceManager.GetString("ラインタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラヴィクティ内用液.
        '''</summary>
        Friend ReadOnly Property ラヴィクティ内用液() As String
            Get
                Return ResourceManager.GetString("ラヴィクティ内用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラウリル硫酸ジフェンヒドラミン.
        '''</summary>
        Friend ReadOnly Property ラウリル硫酸ジフェンヒドラミン() As String
            Get
                Return ResourceManager.GetString("ラウリル硫酸ジフェンヒドラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラキソデート内用.
        '''</summary>
        Friend ReadOnly Property ラキソデート内用() As String
            Get
                Return ResourceManager.GetString("ラキソデート内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラキソベロン.
        '''</summary>
        Friend ReadOnly Property ラキソベロン() As String
            Get
                Return ResourceManager.GetString("ラキソベロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクール冷シップ.
        '''</summary>
        Friend ReadOnly Property ラクール冷シップ() As String
            Get
                Return ResourceManager.GetString("ラクール冷シップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクール温シップ.
        '''</summary>
        Friend ReadOnly Property ラクール温シップ() As String
            Get
                Return ResourceManager.GetString("ラクール温シップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクスパン.
        '''</summary>
        Friend ReadOnly Property ラクスパン() As String
            Get
                Return ResourceManager.GetString("ラクスパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクチーム.
        '''</summary>
        Friend ReadOnly Property ラクチーム() As String
            Get
                Return ResourceManager.GetString("ラクチーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクチトール水和物.
        '''</summary>
        Friend ReadOnly Property ラクチトール水和物() As String
            Get
                Return ResourceManager.GetString("ラクチトール水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクツロース.
        '''</summary>
        Friend ReadOnly Property ラクツロース() As String
            Get
                Return ResourceManager.GetString("ラクツロース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクティオンパップ.
        '''</summary>
        Friend ReadOnly Property ラクティオンパップ() As String
            Get
                Return ResourceManager.GetString("ラクティオンパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクデーン.
        '''</summary>
        Friend ReadOnly Property ラクデーン() As String
            Get
                Return ResourceManager.GetString("ラクデーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクトビオン酸エリスロマイシンコリスチンメタンスルホン酸ナトリウム.
        '''</summary>
        Friend ReadOnly Property ラクトビオン酸エリスロマイシンコリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("ラクトビオン酸エリスロマイシンコリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクトミン.
        '''</summary>
        Friend ReadOnly Property ラクトミン() As String
            Get
                Return ResourceManager.GetString("ラクトミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラグノス.
        '''</summary>
        Friend ReadOnly Property ラグノス() As String
            Get
                Return ResourceManager.GetString("ラグノス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクボン.
        '''</summary>
        Friend ReadOnly Property ラクボン() As String
            Get
                Return ResourceManager.GetString("ラクボン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクマーゼ.
        '''</summary>
        Friend ReadOnly Property ラクマーゼ() As String
            Get
                Return ResourceManager.GetString("ラクマーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラクリミン点眼.
        '''</summary>
        Friend ReadOnly Property ラクリミン点眼() As String
            Get
                Return ResourceManager.GetString("ラクリミン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラゲブリオ.
        '''</summary>
        Friend ReadOnly Property ラゲブリオ() As String
            Get
                Return ResourceManager.GetString("ラゲブリオ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラコール.
        '''</summary>
        Friend ReadOnly Property ラコール() As String
            Get
                Return ResourceManager.GetString("ラコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラコサミド.
        '''</summary>
        Friend ReadOnly Property ラコサミド() As String
            Get
                Return ResourceManager.GetString("ラコサミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラコビール.
        '''</summary>
        Friend ReadOnly Property ラコビール() As String
            Get
                Return ResourceManager.GetString("ラコビール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラサギリンメシル酸塩.
        '''</summary>
        Friend ReadOnly Property ラサギリンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ラサギリンメシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラジカット.
        '''</summary>
        Friend ReadOnly Property ラジカット() As String
            Get
                Return ResourceManager.GetString("ラジカット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラジカット点滴静注.
        '''</summary>
        Friend ReadOnly Property ラジカット点滴静注() As String
            Get
                Return ResourceManager.GetString("ラジカット点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラジストミン.
        '''</summary>
        Friend ReadOnly Property ラジストミン() As String
            Get
                Return ResourceManager.GetString("ラジストミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラシックス.
        '''</summary>
        Friend ReadOnly Property ラシックス() As String
            Get
                Return ResourceManager.GetString("ラシックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラシックス注.
        '''</summary>
        Friend ReadOnly Property ラシックス注() As String
            Get
                Return ResourceManager.GetString("ラシックス注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラジレス.
        '''</summary>
        Friend ReadOnly Property ラジレス() As String
            Get
                Return ResourceManager.GetString("ラジレス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスクフロキサシン塩酸塩.
        '''</summary>
        Friend ReadOnly Property ラスクフロキサシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ラスクフロキサシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラズクルーズ三角.
        '''</summary>
        Friend ReadOnly Property ラズクルーズ三角() As String
            Get
                Return ResourceManager.GetString("ラズクルーズ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラステットＳ三角.
        '''</summary>
        Friend ReadOnly Property ラステットＳ三角() As String
            Get
                Return ResourceManager.GetString("ラステットＳ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラステット注三角.
        '''</summary>
        Friend ReadOnly Property ラステット注三角() As String
            Get
                Return ResourceManager.GetString("ラステット注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスビック.
        '''</summary>
        Friend ReadOnly Property ラスビック() As String
            Get
                Return ResourceManager.GetString("ラスビック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスビック点滴静注.
        '''</summary>
        Friend ReadOnly Property ラスビック点滴静注() As String
            Get
                Return ResourceManager.GetString("ラスビック点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスプジン.
        '''</summary>
        Friend ReadOnly Property ラスプジン() As String
            Get
                Return ResourceManager.GetString("ラスプジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスブリカーゼ三角.
        '''</summary>
        Friend ReadOnly Property ラスブリカーゼ三角() As String
            Get
                Return ResourceManager.GetString("ラスブリカーゼ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスミジタンコハク酸塩.
        '''</summary>
        Friend ReadOnly Property ラスミジタンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("ラスミジタンコハク酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラスリテック点滴静注三角.
        '''</summary>
        Friend ReadOnly Property ラスリテック点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ラスリテック点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラセナマイシン.
        '''</summary>
        Friend ReadOnly Property ラセナマイシン() As String
            Get
                Return ResourceManager.GetString("ラセナマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラソプラン.
        '''</summary>
        Friend ReadOnly Property ラソプラン() As String
            Get
                Return ResourceManager.GetString("ラソプラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラタチモ配合点眼.
        '''</summary>
        Friend ReadOnly Property ラタチモ配合点眼() As String
            Get
                Return ResourceManager.GetString("ラタチモ配合点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラタノプロスト.
        '''</summary>
        Friend ReadOnly Property ラタノプロスト() As String
            Get
                Return ResourceManager.GetString("ラタノプロスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラタノプロストチモロールマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property ラタノプロストチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("ラタノプロストチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラタノプロストマレイン酸チモロール.
        '''</summary>
        Friend ReadOnly Property ラタノプロストマレイン酸チモロール() As String
            Get
                Return ResourceManager.GetString("ラタノプロストマレイン酸チモロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラタノプロスト点眼.
        '''</summary>
        Friend ReadOnly Property ラタノプロスト点眼() As String
            Get
                Return ResourceManager.GetString("ラタノプロスト点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラタモキセフナトリウム.
        '''</summary>
        Friend ReadOnly Property ラタモキセフナトリウム() As String
            Get
                Return ResourceManager.GetString("ラタモキセフナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラツーダ.
        '''</summary>
        Friend ReadOnly Property ラツーダ() As String
            Get
                Return ResourceManager.GetString("ラツーダ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラッカルミン.
        '''</summary>
        Friend ReadOnly Property ラッカルミン() As String
            Get
                Return ResourceManager.GetString("ラッカルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラックビー.
        '''</summary>
        Friend ReadOnly Property ラックビー() As String
            Get
                Return ResourceManager.GetString("ラックビー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラックビーＲ.
        '''</summary>
        Friend ReadOnly Property ラックビーＲ() As String
            Get
                Return ResourceManager.GetString("ラックビーＲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラックビー微粒Ｎ.
        '''</summary>
        Friend ReadOnly Property ラックビー微粒Ｎ() As String
            Get
                Return ResourceManager.GetString("ラックビー微粒Ｎ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラックメロン.
        '''</summary>
        Friend ReadOnly Property ラックメロン() As String
            Get
                Return ResourceManager.GetString("ラックメロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラディオガルダーゼ.
        '''</summary>
        Friend ReadOnly Property ラディオガルダーゼ() As String
            Get
                Return ResourceManager.GetString("ラディオガルダーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラデン.
        '''</summary>
        Friend ReadOnly Property ラデン() As String
            Get
                Return ResourceManager.GetString("ラデン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラトボレール.
        '''</summary>
        Friend ReadOnly Property ラトボレール() As String
            Get
                Return ResourceManager.GetString("ラトボレール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラドリッド.
        '''</summary>
        Friend ReadOnly Property ラドリッド() As String
            Get
                Return ResourceManager.GetString("ラドリッド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラナデルマブ.
        '''</summary>
        Friend ReadOnly Property ラナデルマブ() As String
            Get
                Return ResourceManager.GetString("ラナデルマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラニザック.
        '''</summary>
        Friend ReadOnly Property ラニザック() As String
            Get
                Return ResourceManager.GetString("ラニザック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラニタック.
        '''</summary>
        Friend ReadOnly Property ラニタック() As String
            Get
                Return ResourceManager.GetString("ラニタック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラニチザン.
        '''</summary>
        Friend ReadOnly Property ラニチザン() As String
            Get
                Return ResourceManager.GetString("ラニチザン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ラニチジン.
        '''</summary>
        Friend ReadOnly Property ラニチジン() As String
            Get
                Return ResourceManager.GetString("ラニチジン", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
