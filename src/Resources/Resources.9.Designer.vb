Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  アグリリン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アグリリン三角() As String
            Get
                Return ResourceManager.GetString("アグリリン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アクロクアロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクロクアロン() As String
            Get
                Return ResourceManager.GetString("アクロクアロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アクロマイシンＶ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクロマイシンＶ() As String
            Get
                Return ResourceManager.GetString("アクロマイシンＶ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アクロマイシントローチ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクロマイシントローチ() As String
            Get
                Return ResourceManager.GetString("アクロマイシントローチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アクロマイシン末 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクロマイシン末() As String
            Get
                Return ResourceManager.GetString("アクロマイシン末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アクロマイシン軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクロマイシン軟膏() As String
            Get
                Return ResourceManager.GetString("アクロマイシン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコアラン静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコアラン静注() As String
            Get
                Return ResourceManager.GetString("アコアラン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコチアミド塩酸塩水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコチアミド塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("アコチアミド塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコニックパップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコニックパップ() As String
            Get
                Return ResourceManager.GetString("アコニックパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコニンサン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコニンサン() As String
            Get
                Return ResourceManager.GetString("アコニンサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコファイド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコファイド() As String
            Get
                Return ResourceManager.GetString("アコファイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコミック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコミック() As String
            Get
                Return ResourceManager.GetString("アコミック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコラミジス塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコラミジス塩酸塩() As String
            Get
                Return ResourceManager.GetString("アコラミジス塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アコレート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アコレート() As String
            Get
                Return ResourceManager.GetString("アコレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザクタム注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザクタム注() As String
            Get
                Return ResourceManager.GetString("アザクタム注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アサコール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アサコール() As String
            Get
                Return ResourceManager.GetString("アサコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アサシオン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アサシオン() As String
            Get
                Return ResourceManager.GetString("アサシオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザシチジン注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザシチジン注三角() As String
            Get
                Return ResourceManager.GetString("アザシチジン注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザスルファン腸溶 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザスルファン腸溶() As String
            Get
                Return ResourceManager.GetString("アザスルファン腸溶", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザセトロン塩酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("アザセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザチオプリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザチオプリン() As String
            Get
                Return ResourceManager.GetString("アザチオプリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザニン() As String
            Get
                Return ResourceManager.GetString("アザニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アザルフィジンＥＮ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アザルフィジンＥＮ() As String
            Get
                Return ResourceManager.GetString("アザルフィジンＥＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシクロビル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシクロビル() As String
            Get
                Return ResourceManager.GetString("アシクロビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシクロビル点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシクロビル点滴静注() As String
            Get
                Return ResourceManager.GetString("アシクロビル点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシクロビル眼軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシクロビル眼軟膏() As String
            Get
                Return ResourceManager.GetString("アシクロビル眼軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシクロビル軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシクロビル軟膏() As String
            Get
                Return ResourceManager.GetString("アシクロビル軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシクロビン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシクロビン() As String
            Get
                Return ResourceManager.GetString("アシクロビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジスロマイシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジスロマイシン() As String
            Get
                Return ResourceManager.GetString("アジスロマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジスロマイシン水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジスロマイシン水和物() As String
            Get
                Return ResourceManager.GetString("アジスロマイシン水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシタザノラスト水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシタザノラスト水和物() As String
            Get
                Return ResourceManager.GetString("アシタザノラスト水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシテアダニ舌下 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシテアダニ舌下() As String
            Get
                Return ResourceManager.GetString("アシテアダニ舌下", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシドレス配合内服 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシドレス配合内服() As String
            Get
                Return ResourceManager.GetString("アシドレス配合内服", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシノン() As String
            Get
                Return ResourceManager.GetString("アシノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシビル内服 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシビル内服() As String
            Get
                Return ResourceManager.GetString("アシビル内服", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジマイシン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジマイシン点眼() As String
            Get
                Return ResourceManager.GetString("アジマイシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシミニブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシミニブ三角() As String
            Get
                Return ResourceManager.GetString("アシミニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジャストＡコーワ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジャストＡコーワ() As String
            Get
                Return ResourceManager.GetString("アジャストＡコーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジョビ皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジョビ皮下注() As String
            Get
                Return ResourceManager.GetString("アジョビ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジルサルタン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジルサルタン() As String
            Get
                Return ResourceManager.GetString("アジルサルタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジルサルタンアムロジピンベシル酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジルサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("アジルサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジルバ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジルバ() As String
            Get
                Return ResourceManager.GetString("アジルバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジレクト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジレクト() As String
            Get
                Return ResourceManager.GetString("アジレクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシロベック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシロベック() As String
            Get
                Return ResourceManager.GetString("アシロベック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アシロミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アシロミン() As String
            Get
                Return ResourceManager.GetString("アシロミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アジンマ静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アジンマ静注() As String
            Get
                Return ResourceManager.GetString("アジンマ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスオスト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスオスト() As String
            Get
                Return ResourceManager.GetString("アスオスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズガグルうがい液Ｔ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズガグルうがい液Ｔ() As String
            Get
                Return ResourceManager.GetString("アズガグルうがい液Ｔ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスクール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスクール() As String
            Get
                Return ResourceManager.GetString("アスクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズクレニンＳ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズクレニンＳ配合() As String
            Get
                Return ResourceManager.GetString("アズクレニンＳ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスクレ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスクレ三角() As String
            Get
                Return ResourceManager.GetString("アスクレ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスケート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスケート() As String
            Get
                Return ResourceManager.GetString("アスケート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスゲン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスゲン() As String
            Get
                Return ResourceManager.GetString("アスゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコマーナ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコマーナ() As String
            Get
                Return ResourceManager.GetString("アスコマーナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコルビン酸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコルビン酸() As String
            Get
                Return ResourceManager.GetString("アスコルビン酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコルビン酸Lシステイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコルビン酸Lシステイン() As String
            Get
                Return ResourceManager.GetString("アスコルビン酸Lシステイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコルビン酸カルバゾクロム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコルビン酸カルバゾクロム() As String
            Get
                Return ResourceManager.GetString("アスコルビン酸カルバゾクロム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコルビン酸パントテン酸カルシウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコルビン酸パントテン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("アスコルビン酸パントテン酸カルシウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコルビン酸注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコルビン酸注() As String
            Get
                Return ResourceManager.GetString("アスコルビン酸注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスコンプ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスコンプ() As String
            Get
                Return ResourceManager.GetString("アスコンプ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズサレオン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズサレオン() As String
            Get
                Return ResourceManager.GetString("アズサレオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスゼス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスゼス() As String
            Get
                Return ResourceManager.GetString("アスゼス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスゾール() As String
            Get
                Return ResourceManager.GetString("アスゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスタージス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスタージス() As String
            Get
                Return ResourceManager.GetString("アスタージス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスタット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスタット() As String
            Get
                Return ResourceManager.GetString("アスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスタワール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスタワール() As String
            Get
                Return ResourceManager.GetString("アスタワール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスデュフェ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスデュフェ() As String
            Get
                Return ResourceManager.GetString("アスデュフェ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストーマ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストーマ配合() As String
            Get
                Return ResourceManager.GetString("アストーマ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストスＣＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストスＣＡ() As String
            Get
                Return ResourceManager.GetString("アストスＣＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストニール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストニール() As String
            Get
                Return ResourceManager.GetString("アストニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストフィリン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストフィリン配合() As String
            Get
                Return ResourceManager.GetString("アストフィリン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストプチン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストプチン() As String
            Get
                Return ResourceManager.GetString("アストプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストマトップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストマトップ() As String
            Get
                Return ResourceManager.GetString("アストマトップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストマリ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストマリ() As String
            Get
                Return ResourceManager.GetString("アストマリ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストミン() As String
            Get
                Return ResourceManager.GetString("アストミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストモリジン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストモリジン配合() As String
            Get
                Return ResourceManager.GetString("アストモリジン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アストリック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アストリック() As String
            Get
                Return ResourceManager.GetString("アストリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズトレオナム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズトレオナム() As String
            Get
                Return ResourceManager.GetString("アズトレオナム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズトレム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズトレム() As String
            Get
                Return ResourceManager.GetString("アズトレム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスナプレビル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスナプレビル() As String
            Get
                Return ResourceManager.GetString("アスナプレビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズノール() As String
            Get
                Return ResourceManager.GetString("アズノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズノールＳＴ口腔用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズノールＳＴ口腔用() As String
            Get
                Return ResourceManager.GetString("アズノールＳＴ口腔用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズノールうがい に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズノールうがい() As String
            Get
                Return ResourceManager.GetString("アズノールうがい", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズノールガーグル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズノールガーグル() As String
            Get
                Return ResourceManager.GetString("アズノールガーグル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズノール軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズノール軟膏() As String
            Get
                Return ResourceManager.GetString("アズノール軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスパラＣＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスパラＣＡ() As String
            Get
                Return ResourceManager.GetString("アスパラＣＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスパラカリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスパラカリウム() As String
            Get
                Return ResourceManager.GetString("アスパラカリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスパラカリウム注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスパラカリウム注() As String
            Get
                Return ResourceManager.GetString("アスパラカリウム注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスパラギン酸カリウム点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスパラギン酸カリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("アスパラギン酸カリウム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスパラ注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスパラ注() As String
            Get
                Return ResourceManager.GetString("アスパラ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスパラ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスパラ配合() As String
            Get
                Return ResourceManager.GetString("アスパラ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスピゾンズポ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスピゾンズポ() As String
            Get
                Return ResourceManager.GetString("アスピゾンズポ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスピリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスピリン() As String
            Get
                Return ResourceManager.GetString("アスピリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスピリンダイアルミネート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスピリンダイアルミネート() As String
            Get
                Return ResourceManager.GetString("アスピリンダイアルミネート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスピリンボノプラザンフマル酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスピリンボノプラザンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("アスピリンボノプラザンフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスピリンランソプラゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスピリンランソプラゾール() As String
            Get
                Return ResourceManager.GetString("アスピリンランソプラゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスピリン腸溶 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスピリン腸溶() As String
            Get
                Return ResourceManager.GetString("アスピリン腸溶", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスファネート配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスファネート配合() As String
            Get
                Return ResourceManager.GetString("アスファネート配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスファネート配合Ａ８１ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスファネート配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("アスファネート配合Ａ８１", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスプール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスプール() As String
            Get
                Return ResourceManager.GetString("アスプール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスペノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスペノン() As String
            Get
                Return ResourceManager.GetString("アスペノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスベリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスベリン() As String
            Get
                Return ResourceManager.GetString("アスベリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスポーラ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスポーラ() As String
            Get
                Return ResourceManager.GetString("アスポーラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスホターゼアルファ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスホターゼアルファ() As String
            Get
                Return ResourceManager.GetString("アスホターゼアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズマネックスツイストヘラー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズマネックスツイストヘラー() As String
            Get
                Return ResourceManager.GetString("アズマネックスツイストヘラー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスモット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスモット() As String
            Get
                Return ResourceManager.GetString("アスモット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスモロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスモロール() As String
            Get
                Return ResourceManager.GetString("アスモロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスラーン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスラーン() As String
            Get
                Return ResourceManager.GetString("アスラーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズラビン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズラビン点眼() As String
            Get
                Return ResourceManager.GetString("アズラビン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズリンス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズリンス() As String
            Get
                Return ResourceManager.GetString("アズリンス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレイ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレイ() As String
            Get
                Return ResourceManager.GetString("アズレイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレイうがい に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレイうがい() As String
            Get
                Return ResourceManager.GetString("アズレイうがい", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレホース に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレホース() As String
            Get
                Return ResourceManager.GetString("アズレホース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレミック口腔用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレミック口腔用() As String
            Get
                Return ResourceManager.GetString("アズレミック口腔用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレミン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレミン配合() As String
            Get
                Return ResourceManager.GetString("アズレミン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレワン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレワン() As String
            Get
                Return ResourceManager.GetString("アズレワン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレワンうがい に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレワンうがい() As String
            Get
                Return ResourceManager.GetString("アズレワンうがい", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレン() As String
            Get
                Return ResourceManager.GetString("アズレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンＧ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンＧ() As String
            Get
                Return ResourceManager.GetString("アズレンＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンＳ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンＳ() As String
            Get
                Return ResourceManager.GetString("アズレンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンＴ点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンＴ点眼() As String
            Get
                Return ResourceManager.GetString("アズレンＴ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンうがい に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンうがい() As String
            Get
                Return ResourceManager.GetString("アズレンうがい", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンガーグル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンガーグル() As String
            Get
                Return ResourceManager.GetString("アズレンガーグル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレングルタミン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレングルタミン配合() As String
            Get
                Return ResourceManager.GetString("アズレングルタミン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンスルホン酸ナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("アズレンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレンスルホン酸ナトリウムＬグルタミン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレンスルホン酸ナトリウムＬグルタミン配合() As String
            Get
                Return ResourceManager.GetString("アズレンスルホン酸ナトリウムＬグルタミン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレン含嗽液アーズミンうがい に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレン含嗽液アーズミンうがい() As String
            Get
                Return ResourceManager.GetString("アズレン含嗽液アーズミンうがい", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレン含嗽用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレン含嗽用() As String
            Get
                Return ResourceManager.GetString("アズレン含嗽用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズレン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズレン点眼() As String
            Get
                Return ResourceManager.GetString("アズレン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズロキサ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズロキサ() As String
            Get
                Return ResourceManager.GetString("アズロキサ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アズロゲン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アズロゲン() As String
            Get
                Return ResourceManager.GetString("アズロゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アスワート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アスワート() As String
            Get
                Return ResourceManager.GetString("アスワート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセグラトン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセグラトン三角() As String
            Get
                Return ResourceManager.GetString("アセグラトン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセタゾラミド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセタゾラミド() As String
            Get
                Return ResourceManager.GetString("アセタゾラミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセタノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセタノール() As String
            Get
                Return ResourceManager.GetString("アセタノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチルコリン塩化物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチルコリン塩化物() As String
            Get
                Return ResourceManager.GetString("アセチルコリン塩化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチルシステイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチルシステイン() As String
            Get
                Return ResourceManager.GetString("アセチルシステイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチルシステインＮａ塩注入吸入用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチルシステインＮａ塩注入吸入用() As String
            Get
                Return ResourceManager.GetString("アセチルシステインＮａ塩注入吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチルスピラマイシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチルスピラマイシン() As String
            Get
                Return ResourceManager.GetString("アセチルスピラマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチルフェネトライド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチルフェネトライド() As String
            Get
                Return ResourceManager.GetString("アセチルフェネトライド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチロールクリーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチロールクリーム() As String
            Get
                Return ResourceManager.GetString("アセチロールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセチロール軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセチロール軟膏() As String
            Get
                Return ResourceManager.GetString("アセチロール軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセトアミノフェン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセトアミノフェン() As String
            Get
                Return ResourceManager.GetString("アセトアミノフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセトヘキサミド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセトヘキサミド() As String
            Get
                Return ResourceManager.GetString("アセトヘキサミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセナピンマレイン酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセナピンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("アセナピンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセノイラミン酸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセノイラミン酸() As String
            Get
                Return ResourceManager.GetString("アセノイラミン酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセノベル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセノベル() As String
            Get
                Return ResourceManager.GetString("アセノベル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゼピット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゼピット() As String
            Get
                Return ResourceManager.GetString("アゼピット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゼプチン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゼプチン() As String
            Get
                Return ResourceManager.GetString("アゼプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセブトロール塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセブトロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("アセブトロール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセメール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセメール() As String
            Get
                Return ResourceManager.GetString("アセメール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセメタシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセメタシン() As String
            Get
                Return ResourceManager.GetString("アセメタシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゼラスチン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゼラスチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アゼラスチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゼルニジピン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゼルニジピン() As String
            Get
                Return ResourceManager.GetString("アゼルニジピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセレンド注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセレンド注() As String
            Get
                Return ResourceManager.GetString("アセレンド注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゼン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゼン() As String
            Get
                Return ResourceManager.GetString("アゼン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アセント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アセント() As String
            Get
                Return ResourceManager.GetString("アセント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゾセミド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゾセミド() As String
            Get
                Return ResourceManager.GetString("アゾセミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゾセリック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゾセリック() As String
            Get
                Return ResourceManager.GetString("アゾセリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゾテシン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゾテシン点眼() As String
            Get
                Return ResourceManager.GetString("アゾテシン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゾリタン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゾリタン() As String
            Get
                Return ResourceManager.GetString("アゾリタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アゾルガ配合懸濁性点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アゾルガ配合懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("アゾルガ配合懸濁性点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アタザナビル硫酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アタザナビル硫酸塩() As String
            Get
                Return ResourceManager.GetString("アタザナビル硫酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アタナール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アタナール() As String
            Get
                Return ResourceManager.GetString("アタナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アタバニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アタバニン() As String
            Get
                Return ResourceManager.GetString("アタバニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アダパレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アダパレン() As String
            Get
                Return ResourceManager.GetString("アダパレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アダパレンクリーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アダパレンクリーム() As String
            Get
                Return ResourceManager.GetString("アダパレンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アダパレンゲル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アダパレンゲル() As String
            Get
                Return ResourceManager.GetString("アダパレンゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アダプチノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アダプチノール() As String
            Get
                Return ResourceManager.GetString("アダプチノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アダラート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アダラート() As String
            Get
                Return ResourceManager.GetString("アダラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アタラックス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アタラックス() As String
            Get
                Return ResourceManager.GetString("アタラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アタラックスＰ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アタラックスＰ() As String
            Get
                Return ResourceManager.GetString("アタラックスＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アタラックスＰ注射液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アタラックスＰ注射液() As String
            Get
                Return ResourceManager.GetString("アタラックスＰ注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アダリムマブBS皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アダリムマブBS皮下注() As String
            Get
                Return ResourceManager.GetString("アダリムマブBS皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アチネス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アチネス() As String
            Get
                Return ResourceManager.GetString("アチネス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アップニークミニ点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アップニークミニ点眼() As String
            Get
                Return ResourceManager.GetString("アップニークミニ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アップノールＢ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アップノールＢ() As String
            Get
                Return ResourceManager.GetString("アップノールＢ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アップノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アップノン() As String
            Get
                Return ResourceManager.GetString("アップノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アップフリー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アップフリー() As String
            Get
                Return ResourceManager.GetString("アップフリー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アディノベイト静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アディノベイト静注() As String
            Get
                Return ResourceManager.GetString("アディノベイト静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデール点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデール点滴静注() As String
            Get
                Return ResourceManager.GetString("アデール点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデカット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデカット() As String
            Get
                Return ResourceManager.GetString("アデカット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテキュラ吸入用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテキュラ吸入用() As String
            Get
                Return ResourceManager.GetString("アテキュラ吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデコック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデコック() As String
            Get
                Return ResourceManager.GetString("アデコック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデスタンＧ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデスタンＧ() As String
            Get
                Return ResourceManager.GetString("アデスタンＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデスタンクリーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデスタンクリーム() As String
            Get
                Return ResourceManager.GetString("アデスタンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデスタン膣錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデスタン膣錠() As String
            Get
                Return ResourceManager.GetString("アデスタン膣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテゾリズマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテゾリズマブ三角() As String
            Get
                Return ResourceManager.GetString("アテゾリズマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデタイド腸溶 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデタイド腸溶() As String
            Get
                Return ResourceManager.GetString("アデタイド腸溶", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテディオ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテディオ配合() As String
            Get
                Return ResourceManager.GetString("アテディオ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデニン() As String
            Get
                Return ResourceManager.GetString("アデニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネコリンＭ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネコリンＭ() As String
            Get
                Return ResourceManager.GetString("アテネコリンＭ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネジン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネジン() As String
            Get
                Return ResourceManager.GetString("アテネジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネノール() As String
            Get
                Return ResourceManager.GetString("アテネノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネミール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネミール() As String
            Get
                Return ResourceManager.GetString("アテネミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネメン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネメン() As String
            Get
                Return ResourceManager.GetString("アテネメン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネラート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネラート() As String
            Get
                Return ResourceManager.GetString("アテネラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネレン() As String
            Get
                Return ResourceManager.GetString("アテネレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネントイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネントイン() As String
            Get
                Return ResourceManager.GetString("アテネントイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテネントール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテネントール() As String
            Get
                Return ResourceManager.GetString("アテネントール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテノート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテノート() As String
            Get
                Return ResourceManager.GetString("アテノート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデノシン三リン酸二ナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデノシン三リン酸二ナトリウム() As String
            Get
                Return ResourceManager.GetString("アデノシン三リン酸二ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデノック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデノック() As String
            Get
                Return ResourceManager.GetString("アデノック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテノリズム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテノリズム() As String
            Get
                Return ResourceManager.GetString("アテノリズム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテノロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテノロール() As String
            Get
                Return ResourceManager.GetString("アテノロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデフロニック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデフロニック() As String
            Get
                Return ResourceManager.GetString("アデフロニック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデフロニックＬ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデフロニックＬ() As String
            Get
                Return ResourceManager.GetString("アデフロニックＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデフロニックゲル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデフロニックゲル() As String
            Get
                Return ResourceManager.GetString("アデフロニックゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデフロニックズポ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデフロニックズポ() As String
            Get
                Return ResourceManager.GetString("アデフロニックズポ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデホスーLコーワ注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデホスーLコーワ注() As String
            Get
                Return ResourceManager.GetString("アデホスーLコーワ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデホスコーワ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデホスコーワ() As String
            Get
                Return ResourceManager.GetString("アデホスコーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデホビルピボキシル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデホビルピボキシル() As String
            Get
                Return ResourceManager.GetString("アデホビルピボキシル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテミノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテミノン() As String
            Get
                Return ResourceManager.GetString("アテミノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデムパス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデムパス() As String
            Get
                Return ResourceManager.GetString("アデムパス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデラビン9号注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデラビン9号注() As String
            Get
                Return ResourceManager.GetString("アデラビン9号注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデリール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデリール() As String
            Get
                Return ResourceManager.GetString("アデリール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテレック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテレック() As String
            Get
                Return ResourceManager.GetString("アテレック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデロキザール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデロキザール() As String
            Get
                Return ResourceManager.GetString("アデロキザール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アデロキシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アデロキシン() As String
            Get
                Return ResourceManager.GetString("アデロキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテロパン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテロパン() As String
            Get
                Return ResourceManager.GetString("アテロパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アテンダール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アテンダール() As String
            Get
                Return ResourceManager.GetString("アテンダール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドエアエアゾール吸入用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドエアエアゾール吸入用() As String
            Get
                Return ResourceManager.GetString("アドエアエアゾール吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドエアディスカス吸入用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドエアディスカス吸入用() As String
            Get
                Return ResourceManager.GetString("アドエアディスカス吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトーゼット配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトーゼット配合() As String
            Get
                Return ResourceManager.GetString("アトーゼット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトガム点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトガム点滴静注() As String
            Get
                Return ResourceManager.GetString("アトガム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトゲパント水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトゲパント水和物() As String
            Get
                Return ResourceManager.GetString("アトゲパント水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドシルカ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドシルカ() As String
            Get
                Return ResourceManager.GetString("アドシルカ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドセトリス点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドセトリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("アドセトリス点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドソルビン原末 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドソルビン原末() As String
            Get
                Return ResourceManager.GetString("アドソルビン原末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドソルボカルピン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドソルボカルピン点眼() As String
            Get
                Return ResourceManager.GetString("アドソルボカルピン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトック() As String
            Get
                Return ResourceManager.GetString("アトック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドトラーザ皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドトラーザ皮下注() As String
            Get
                Return ResourceManager.GetString("アドトラーザ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドナ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドナ() As String
            Get
                Return ResourceManager.GetString("アドナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドナ注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドナ注() As String
            Get
                Return ResourceManager.GetString("アドナ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトニンO注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトニンO注() As String
            Get
                Return ResourceManager.GetString("アトニンO注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトバコン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトバコン() As String
            Get
                Return ResourceManager.GetString("アトバコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アトバコンプログアニル塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アトバコンプログアニル塩酸塩() As String
            Get
                Return ResourceManager.GetString("アトバコンプログアニル塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  アドバストン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アドバストン() As String
            Get
                Return ResourceManager.GetString("アドバストン", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
