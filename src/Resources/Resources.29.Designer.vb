Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ナボバン三角() As String
            Get
                Return ResourceManager.GetString("ナボバン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナラトリプタン() As String
            Get
                Return ResourceManager.GetString("ナラトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナラトリプタン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ナラトリプタン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナリジクス酸() As String
            Get
                Return ResourceManager.GetString("ナリジクス酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルサス三角() As String
            Get
                Return ResourceManager.GetString("ナルサス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルタールクリーム() As String
            Get
                Return ResourceManager.GetString("ナルタールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルタール軟膏() As String
            Get
                Return ResourceManager.GetString("ナルタール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルティーク() As String
            Get
                Return ResourceManager.GetString("ナルティーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルデメジントシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("ナルデメジントシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルフラフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ナルフラフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルベイン注三角() As String
            Get
                Return ResourceManager.GetString("ナルベイン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルメフェン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ナルメフェン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナルラピド三角() As String
            Get
                Return ResourceManager.GetString("ナルラピド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ナロキソン塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("ナロキソン塩酸塩静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニカジルスＬ() As String
            Get
                Return ResourceManager.GetString("ニカジルスＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニカルジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ニカルジピン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニカルジピン塩酸塩注射液() As String
            Get
                Return ResourceManager.GetString("ニカルジピン塩酸塩注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニカルジレート() As String
            Get
                Return ResourceManager.GetString("ニカルジレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニカルピン() As String
            Get
                Return ResourceManager.GetString("ニカルピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコ２００ソフト() As String
            Get
                Return ResourceManager.GetString("ニコ２００ソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコキサチン() As String
            Get
                Return ResourceManager.GetString("ニコキサチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコソフト() As String
            Get
                Return ResourceManager.GetString("ニコソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチネルＴＴＳ() As String
            Get
                Return ResourceManager.GetString("ニコチネルＴＴＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチン() As String
            Get
                Return ResourceManager.GetString("ニコチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチン酸() As String
            Get
                Return ResourceManager.GetString("ニコチン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチン酸アミド() As String
            Get
                Return ResourceManager.GetString("ニコチン酸アミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチン酸アミドパパベリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ニコチン酸アミドパパベリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチン酸アミド塩酸パパベリン() As String
            Get
                Return ResourceManager.GetString("ニコチン酸アミド塩酸パパベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコチン酸トコフェロール() As String
            Get
                Return ResourceManager.GetString("ニコチン酸トコフェロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコデール() As String
            Get
                Return ResourceManager.GetString("ニコデール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコナス() As String
            Get
                Return ResourceManager.GetString("ニコナス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコビタＥ() As String
            Get
                Return ResourceManager.GetString("ニコビタＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコモール() As String
            Get
                Return ResourceManager.GetString("ニコモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコランジス() As String
            Get
                Return ResourceManager.GetString("ニコランジス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコランジル() As String
            Get
                Return ResourceManager.GetString("ニコランジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコランジル点滴静注() As String
            Get
                Return ResourceManager.GetString("ニコランジル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコランタ() As String
            Get
                Return ResourceManager.GetString("ニコランタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコランマート() As String
            Get
                Return ResourceManager.GetString("ニコランマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコリンH注() As String
            Get
                Return ResourceManager.GetString("ニコリンH注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコリン注() As String
            Get
                Return ResourceManager.GetString("ニコリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニコルダ() As String
            Get
                Return ResourceManager.GetString("ニコルダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニザチジン() As String
            Get
                Return ResourceManager.GetString("ニザチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニザチン() As String
            Get
                Return ResourceManager.GetString("ニザチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニザトリック() As String
            Get
                Return ResourceManager.GetString("ニザトリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニザノン() As String
            Get
                Return ResourceManager.GetString("ニザノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニザメルク() As String
            Get
                Return ResourceManager.GetString("ニザメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニシスタゴン() As String
            Get
                Return ResourceManager.GetString("ニシスタゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニジュツトウ二朮湯() As String
            Get
                Return ResourceManager.GetString("ニジュツトウ二朮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニスタジール() As String
            Get
                Return ResourceManager.GetString("ニスタジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニセリトロール() As String
            Get
                Return ResourceManager.GetString("ニセリトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニセルゴリン() As String
            Get
                Return ResourceManager.GetString("ニセルゴリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニソミナード() As String
            Get
                Return ResourceManager.GetString("ニソミナード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニゾラールクリーム() As String
            Get
                Return ResourceManager.GetString("ニゾラールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニゾラールローション() As String
            Get
                Return ResourceManager.GetString("ニゾラールローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニソルジピン() As String
            Get
                Return ResourceManager.GetString("ニソルジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチＥネート() As String
            Get
                Return ResourceManager.GetString("ニチＥネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチアスピリン() As String
            Get
                Return ResourceManager.GetString("ニチアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチカード点眼() As String
            Get
                Return ResourceManager.GetString("ニチカード点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチカイン() As String
            Get
                Return ResourceManager.GetString("ニチカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチコデ配合() As String
            Get
                Return ResourceManager.GetString("ニチコデ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチシノン() As String
            Get
                Return ResourceManager.GetString("ニチシノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチステート() As String
            Get
                Return ResourceManager.GetString("ニチステート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチドーパ() As String
            Get
                Return ResourceManager.GetString("ニチドーパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチファーゲン配合() As String
            Get
                Return ResourceManager.GetString("ニチファーゲン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチペリゾン() As String
            Get
                Return ResourceManager.GetString("ニチペリゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチマール() As String
            Get
                Return ResourceManager.GetString("ニチマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチマロン() As String
            Get
                Return ResourceManager.GetString("ニチマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチリダモール() As String
            Get
                Return ResourceManager.GetString("ニチリダモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニチントウ二陳湯() As String
            Get
                Return ResourceManager.GetString("ニチントウ二陳湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニックールＫ() As String
            Get
                Return ResourceManager.GetString("ニックールＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニッパスカルシウム() As String
            Get
                Return ResourceManager.GetString("ニッパスカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトギス配合() As String
            Get
                Return ResourceManager.GetString("ニトギス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトギス配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("ニトギス配合Ａ８１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトコナゾン() As String
            Get
                Return ResourceManager.GetString("ニトコナゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトテロシン() As String
            Get
                Return ResourceManager.GetString("ニトテロシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトプレス() As String
            Get
                Return ResourceManager.GetString("ニトプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトプロ持続静注() As String
            Get
                Return ResourceManager.GetString("ニトプロ持続静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトラステープ() As String
            Get
                Return ResourceManager.GetString("ニトラステープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトラゼパム() As String
            Get
                Return ResourceManager.GetString("ニトラゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトラゼンクリーム() As String
            Get
                Return ResourceManager.GetString("ニトラゼンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトラゼンローション() As String
            Get
                Return ResourceManager.GetString("ニトラゼンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニドラン注射用三角() As String
            Get
                Return ResourceManager.GetString("ニドラン注射用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトルビン() As String
            Get
                Return ResourceManager.GetString("ニトルビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトレジック() As String
            Get
                Return ResourceManager.GetString("ニトレジック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトレナール() As String
            Get
                Return ResourceManager.GetString("ニトレナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトレンジピン() As String
            Get
                Return ResourceManager.GetString("ニトレンジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトロール() As String
            Get
                Return ResourceManager.GetString("ニトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトロール注() As String
            Get
                Return ResourceManager.GetString("ニトロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトログリセリン() As String
            Get
                Return ResourceManager.GetString("ニトログリセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトログリセリンテープ() As String
            Get
                Return ResourceManager.GetString("ニトログリセリンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトログリセリン注() As String
            Get
                Return ResourceManager.GetString("ニトログリセリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトログリセリン舌下() As String
            Get
                Return ResourceManager.GetString("ニトログリセリン舌下", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトロダームＴＴＳ() As String
            Get
                Return ResourceManager.GetString("ニトロダームＴＴＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトロプルシドナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ニトロプルシドナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニトロペン舌下() As String
            Get
                Return ResourceManager.GetString("ニトロペン舌下", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニノバルシン() As String
            Get
                Return ResourceManager.GetString("ニノバルシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニバジール() As String
            Get
                Return ResourceManager.GetString("ニバジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニバディップ() As String
            Get
                Return ResourceManager.GetString("ニバディップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフェカラント塩酸塩() As String
            Get
                Return ResourceManager.GetString("ニフェカラント塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフェジピン() As String
            Get
                Return ResourceManager.GetString("ニフェジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフェスロー() As String
            Get
                Return ResourceManager.GetString("ニフェスロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフェラート() As String
            Get
                Return ResourceManager.GetString("ニフェラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフェランタンＣＲ() As String
            Get
                Return ResourceManager.GetString("ニフェランタンＣＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニプラジロール() As String
            Get
                Return ResourceManager.GetString("ニプラジロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニプラジロール点眼() As String
            Get
                Return ResourceManager.GetString("ニプラジロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニプラノール点眼() As String
            Get
                Return ResourceManager.GetString("ニプラノール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフラン() As String
            Get
                Return ResourceManager.GetString("ニフラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフラン点眼() As String
            Get
                Return ResourceManager.GetString("ニフラン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニフレック配合() As String
            Get
                Return ResourceManager.GetString("ニフレック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニポカリマブ() As String
            Get
                Return ResourceManager.GetString("ニポカリマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニポラジン() As String
            Get
                Return ResourceManager.GetString("ニポラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニボルマブ三角() As String
            Get
                Return ResourceManager.GetString("ニボルマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニムスチン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ニムスチン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニメタゼパム() As String
            Get
                Return ResourceManager.GetString("ニメタゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニュートライド() As String
            Get
                Return ResourceManager.GetString("ニュートライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニュープロパッチ() As String
            Get
                Return ResourceManager.GetString("ニュープロパッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューモバックスNP() As String
            Get
                Return ResourceManager.GetString("ニューモバックスNP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューレプチル() As String
            Get
                Return ResourceManager.GetString("ニューレプチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニューロタン() As String
            Get
                Return ResourceManager.GetString("ニューロタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニュベクオ三角() As String
            Get
                Return ResourceManager.GetString("ニュベクオ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニョシンサン女神散() As String
            Get
                Return ResourceManager.GetString("ニョシンサン女神散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニラタック() As String
            Get
                Return ResourceManager.GetString("ニラタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニラパリブトシル酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("ニラパリブトシル酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニルジピン() As String
            Get
                Return ResourceManager.GetString("ニルジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニルジラート() As String
            Get
                Return ResourceManager.GetString("ニルジラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニルセビマブ() As String
            Get
                Return ResourceManager.GetString("ニルセビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニルバジピン() As String
            Get
                Return ResourceManager.GetString("ニルバジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニルマトレルビルリトナビル() As String
            Get
                Return ResourceManager.GetString("ニルマトレルビルリトナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニレーナＬ() As String
            Get
                Return ResourceManager.GetString("ニレーナＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニロチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("ニロチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニンジントウ人参湯() As String
            Get
                Return ResourceManager.GetString("ニンジントウ人参湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニンジンヨウエイトウ人参養栄湯() As String
            Get
                Return ResourceManager.GetString("ニンジンヨウエイトウ人参養栄湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニンジン人参() As String
            Get
                Return ResourceManager.GetString("ニンジン人参", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニンテダニブエタンスルホン酸塩三角() As String
            Get
                Return ResourceManager.GetString("ニンテダニブエタンスルホン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニンドウ忍冬() As String
            Get
                Return ResourceManager.GetString("ニンドウ忍冬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ニンラーロ三角() As String
            Get
                Return ResourceManager.GetString("ニンラーロ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヌーイック静注() As String
            Get
                Return ResourceManager.GetString("ヌーイック静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヌーカラ皮下注() As String
            Get
                Return ResourceManager.GetString("ヌーカラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヌシネルセンナトリウム髄注() As String
            Get
                Return ResourceManager.GetString("ヌシネルセンナトリウム髄注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヌバキソビッド() As String
            Get
                Return ResourceManager.GetString("ヌバキソビッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヌバキソビッド筋注() As String
            Get
                Return ResourceManager.GetString("ヌバキソビッド筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネイサート() As String
            Get
                Return ResourceManager.GetString("ネイサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネイリン() As String
            Get
                Return ResourceManager.GetString("ネイリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオアス() As String
            Get
                Return ResourceManager.GetString("ネオアス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオアミユー輸液() As String
            Get
                Return ResourceManager.GetString("ネオアミユー輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオアムノール配合() As String
            Get
                Return ResourceManager.GetString("ネオアムノール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオイスコチン() As String
            Get
                Return ResourceManager.GetString("ネオイスコチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオエフラーゼ配合() As String
            Get
                Return ResourceManager.GetString("ネオエフラーゼ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオーラル() As String
            Get
                Return ResourceManager.GetString("ネオーラル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオキシテープ() As String
            Get
                Return ResourceManager.GetString("ネオキシテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオシネジンコーワ注() As String
            Get
                Return ResourceManager.GetString("ネオシネジンコーワ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオシネジンコーワ点眼() As String
            Get
                Return ResourceManager.GetString("ネオシネジンコーワ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオスチグミン() As String
            Get
                Return ResourceManager.GetString("ネオスチグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオスチグミンメチル硫酸塩() As String
            Get
                Return ResourceManager.GetString("ネオスチグミンメチル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオスチグミンメチル硫酸塩アトロピン硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ネオスチグミンメチル硫酸塩アトロピン硫酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオステリングリーンうがい液() As String
            Get
                Return ResourceManager.GetString("ネオステリングリーンうがい液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオドパール配合() As String
            Get
                Return ResourceManager.GetString("ネオドパール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオドパストン配合() As String
            Get
                Return ResourceManager.GetString("ネオドパストン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオドパゾール配合() As String
            Get
                Return ResourceManager.GetString("ネオドパゾール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオパレン輸液() As String
            Get
                Return ResourceManager.GetString("ネオパレン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオビタカイン注() As String
            Get
                Return ResourceManager.GetString("ネオビタカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオファーゲンＣ配合() As String
            Get
                Return ResourceManager.GetString("ネオファーゲンＣ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオフィリン() As String
            Get
                Return ResourceManager.GetString("ネオフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオフィリン注() As String
            Get
                Return ResourceManager.GetString("ネオフィリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオベナコン() As String
            Get
                Return ResourceManager.GetString("ネオベナコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオベノール点眼() As String
            Get
                Return ResourceManager.GetString("ネオベノール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオマレルミン() As String
            Get
                Return ResourceManager.GetString("ネオマレルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオマレルミンＴＲ() As String
            Get
                Return ResourceManager.GetString("ネオマレルミンＴＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオメドロールＥＥ軟膏() As String
            Get
                Return ResourceManager.GetString("ネオメドロールＥＥ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオメルク() As String
            Get
                Return ResourceManager.GetString("ネオメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオユモール配合() As String
            Get
                Return ResourceManager.GetString("ネオユモール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオヨジン() As String
            Get
                Return ResourceManager.GetString("ネオヨジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオヨジンシュガーパスタ() As String
            Get
                Return ResourceManager.GetString("ネオヨジンシュガーパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオレスタール注() As String
            Get
                Return ResourceManager.GetString("ネオレスタール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネオレスタミンコーワ() As String
            Get
                Return ResourceManager.GetString("ネオレスタミンコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネキシウム() As String
            Get
                Return ResourceManager.GetString("ネキシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネキシウム懸濁用分包() As String
            Get
                Return ResourceManager.GetString("ネキシウム懸濁用分包", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネキソブリッド外用ゲル() As String
            Get
                Return ResourceManager.GetString("ネキソブリッド外用ゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネクサバール三角() As String
            Get
                Return ResourceManager.GetString("ネクサバール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネクスビアザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("ネクスビアザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネクセトール() As String
            Get
                Return ResourceManager.GetString("ネクセトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネグミン() As String
            Get
                Return ResourceManager.GetString("ネグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネグミンガーグル() As String
            Get
                Return ResourceManager.GetString("ネグミンガーグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネグミンシュガー() As String
            Get
                Return ResourceManager.GetString("ネグミンシュガー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネシーナ() As String
            Get
                Return ResourceManager.GetString("ネシーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネシツムマブ三角() As String
            Get
                Return ResourceManager.GetString("ネシツムマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネスゲン() As String
            Get
                Return ResourceManager.GetString("ネスゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネストローム() As String
            Get
                Return ResourceManager.GetString("ネストローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネスプ注() As String
            Get
                Return ResourceManager.GetString("ネスプ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネダプラチン三角() As String
            Get
                Return ResourceManager.GetString("ネダプラチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネチコナゾール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ネチコナゾール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネドリール() As String
            Get
                Return ResourceManager.GetString("ネドリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネバナック懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("ネバナック懸濁性点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネパフェナク() As String
            Get
                Return ResourceManager.GetString("ネパフェナク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネビラピン() As String
            Get
                Return ResourceManager.GetString("ネビラピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネフィー点鼻() As String
            Get
                Return ResourceManager.GetString("ネフィー点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネブスン() As String
            Get
                Return ResourceManager.GetString("ネブスン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネプテン() As String
            Get
                Return ResourceManager.GetString("ネプテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネモナプリド() As String
            Get
                Return ResourceManager.GetString("ネモナプリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネモリズマブ() As String
            Get
                Return ResourceManager.GetString("ネモリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネララビン三角() As String
            Get
                Return ResourceManager.GetString("ネララビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネランドミラスト() As String
            Get
                Return ResourceManager.GetString("ネランドミラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリオジン() As String
            Get
                Return ResourceManager.GetString("ネリオジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリコルト() As String
            Get
                Return ResourceManager.GetString("ネリコルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリザ坐剤() As String
            Get
                Return ResourceManager.GetString("ネリザ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリザ軟膏() As String
            Get
                Return ResourceManager.GetString("ネリザ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリゾナクリーム() As String
            Get
                Return ResourceManager.GetString("ネリゾナクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリゾナソリューション() As String
            Get
                Return ResourceManager.GetString("ネリゾナソリューション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリゾナユニバーサルクリーム() As String
            Get
                Return ResourceManager.GetString("ネリゾナユニバーサルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリゾナ軟膏() As String
            Get
                Return ResourceManager.GetString("ネリゾナ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリダロン() As String
            Get
                Return ResourceManager.GetString("ネリダロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリプロクト坐剤() As String
            Get
                Return ResourceManager.GetString("ネリプロクト坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネリプロクト軟膏() As String
            Get
                Return ResourceManager.GetString("ネリプロクト軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルオス() As String
            Get
                Return ResourceManager.GetString("ネルオス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルガート() As String
            Get
                Return ResourceManager.GetString("ネルガート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルビス() As String
            Get
                Return ResourceManager.GetString("ネルビス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルフィナビルメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ネルフィナビルメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルフィン() As String
            Get
                Return ResourceManager.GetString("ネルフィン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルフィン三角() As String
            Get
                Return ResourceManager.GetString("ネルフィン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルボン() As String
            Get
                Return ResourceManager.GetString("ネルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ネルロレン() As String
            Get
                Return ResourceManager.GetString("ネルロレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノアルテン() As String
            Get
                Return ResourceManager.GetString("ノアルテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイアート静注() As String
            Get
                Return ResourceManager.GetString("ノイアート静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイエル() As String
            Get
                Return ResourceManager.GetString("ノイエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイオミール() As String
            Get
                Return ResourceManager.GetString("ノイオミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイキノン() As String
            Get
                Return ResourceManager.GetString("ノイキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイクロニック() As String
            Get
                Return ResourceManager.GetString("ノイクロニック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイターゼ() As String
            Get
                Return ResourceManager.GetString("ノイターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ノイダブル() As String
            Get
                Return ResourceManager.GetString("ノイダブル", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
