Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ビャッコカニンジントウ白虎加人参湯() As String
            Get
                Return ResourceManager.GetString("ビャッコカニンジントウ白虎加人参湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビューシー配合() As String
            Get
                Return ResourceManager.GetString("ビューシー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒューマトロープ注() As String
            Get
                Return ResourceManager.GetString("ヒューマトロープ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒューマリン() As String
            Get
                Return ResourceManager.GetString("ヒューマリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒューマログ注() As String
            Get
                Return ResourceManager.GetString("ヒューマログ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒュミラ皮下注() As String
            Get
                Return ResourceManager.GetString("ヒュミラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒュンタラーゼ脳室内注() As String
            Get
                Return ResourceManager.GetString("ヒュンタラーゼ脳室内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピヨコール() As String
            Get
                Return ResourceManager.GetString("ピヨコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビヨントラ() As String
            Get
                Return ResourceManager.GetString("ビヨントラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピラジナミド() As String
            Get
                Return ResourceManager.GetString("ピラジナミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビラス() As String
            Get
                Return ResourceManager.GetString("ビラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビラスチン() As String
            Get
                Return ResourceManager.GetString("ビラスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピラセタム() As String
            Get
                Return ResourceManager.GetString("ピラセタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビラセプト() As String
            Get
                Return ResourceManager.GetString("ビラセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビラノア() As String
            Get
                Return ResourceManager.GetString("ビラノア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビラフトビ三角() As String
            Get
                Return ResourceManager.GetString("ビラフトビ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピラマイド原末() As String
            Get
                Return ResourceManager.GetString("ピラマイド原末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピラミスチン() As String
            Get
                Return ResourceManager.GetString("ピラミスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビラミューン() As String
            Get
                Return ResourceManager.GetString("ビラミューン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピラルビシン三角() As String
            Get
                Return ResourceManager.GetString("ピラルビシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピランテルパモ酸塩() As String
            Get
                Return ResourceManager.GetString("ピランテルパモ酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビランテロールトリフェニル酢酸塩フルチカゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("ビランテロールトリフェニル酢酸塩フルチカゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビリアード() As String
            Get
                Return ResourceManager.GetString("ビリアード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリヴィジェン静注() As String
            Get
                Return ResourceManager.GetString("ピリヴィジェン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリカップル() As String
            Get
                Return ResourceManager.GetString("ピリカップル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリドキサール() As String
            Get
                Return ResourceManager.GetString("ピリドキサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリドキサールリン酸エステル水和物() As String
            Get
                Return ResourceManager.GetString("ピリドキサールリン酸エステル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリドキサール注() As String
            Get
                Return ResourceManager.GetString("ピリドキサール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリドキシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピリドキシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリドスチグミン臭化物() As String
            Get
                Return ResourceManager.GetString("ピリドスチグミン臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピリナジン末() As String
            Get
                Return ResourceManager.GetString("ピリナジン末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビリンガル() As String
            Get
                Return ResourceManager.GetString("ビリンガル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルシカイニド塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピルシカイニド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルジカイニド塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピルジカイニド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルシカイニド塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ピルシカイニド塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルジニック() As String
            Get
                Return ResourceManager.GetString("ピルジニック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒルスカミン() As String
            Get
                Return ResourceManager.GetString("ヒルスカミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルダグリプチン() As String
            Get
                Return ResourceManager.GetString("ビルダグリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルダグリプチンメトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ビルダグリプチンメトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルタサ懸濁用() As String
            Get
                Return ResourceManager.GetString("ビルタサ懸濁用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルテプソ点滴静注() As String
            Get
                Return ResourceManager.GetString("ビルテプソ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒルドイド() As String
            Get
                Return ResourceManager.GetString("ヒルドイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒルトニン注() As String
            Get
                Return ResourceManager.GetString("ヒルトニン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルトブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("ピルトブルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルトラルセン() As String
            Get
                Return ResourceManager.GetString("ビルトラルセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルトリシド() As String
            Get
                Return ResourceManager.GetString("ビルトリシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒルナミン() As String
            Get
                Return ResourceManager.GetString("ヒルナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒルナミン筋注() As String
            Get
                Return ResourceManager.GetString("ヒルナミン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルフェニドン() As String
            Get
                Return ResourceManager.GetString("ピルフェニドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒルブリンＮ() As String
            Get
                Return ResourceManager.GetString("ヒルブリンＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルベイ() As String
            Get
                Return ResourceManager.GetString("ビルベイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルヘキサル() As String
            Get
                Return ResourceManager.GetString("ビルヘキサル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルミチンクリーム() As String
            Get
                Return ResourceManager.GetString("ビルミチンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピルメノール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ピルメノール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビルレクス眼() As String
            Get
                Return ResourceManager.GetString("ビルレクス眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビレーズトリエアロスフィア() As String
            Get
                Return ResourceManager.GetString("ビレーズトリエアロスフィア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビレーズトリエアロスフィア吸入() As String
            Get
                Return ResourceManager.GetString("ビレーズトリエアロスフィア吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレスパ() As String
            Get
                Return ResourceManager.GetString("ピレスパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレタニド() As String
            Get
                Return ResourceManager.GetString("ピレタニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレチア細粒() As String
            Get
                Return ResourceManager.GetString("ピレチア細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレチア錠() As String
            Get
                Return ResourceManager.GetString("ピレチア錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレチノール() As String
            Get
                Return ResourceManager.GetString("ピレチノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレノキシン() As String
            Get
                Return ResourceManager.GetString("ピレノキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレノキシン点眼用() As String
            Get
                Return ResourceManager.GetString("ピレノキシン点眼用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレマイン() As String
            Get
                Return ResourceManager.GetString("ピレマイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレンゼール() As String
            Get
                Return ResourceManager.GetString("ピレンゼール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレンゼピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピレンゼピン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピレンゼピン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ピレンゼピン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロアン() As String
            Get
                Return ResourceManager.GetString("ピロアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビロイ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ビロイ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロカルピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピロカルピン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロキシカム() As String
            Get
                Return ResourceManager.GetString("ピロキシカム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロキシカム坐剤() As String
            Get
                Return ResourceManager.GetString("ピロキシカム坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビロスビット() As String
            Get
                Return ResourceManager.GetString("ビロスビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロデイン() As String
            Get
                Return ResourceManager.GetString("ピロデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロニック() As String
            Get
                Return ResourceManager.GetString("ピロニック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロヘプチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピロヘプチン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヒロポン() As String
            Get
                Return ResourceManager.GetString("ヒロポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピロラクトン() As String
            Get
                Return ResourceManager.GetString("ピロラクトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビワヨウ枇杷葉() As String
            Get
                Return ResourceManager.GetString("ビワヨウ枇杷葉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピン() As String
            Get
                Return ResourceManager.GetString("ピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンガスト() As String
            Get
                Return ResourceManager.GetString("ビンガスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンクリスチン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("ビンクリスチン硫酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンゼレックス皮下注() As String
            Get
                Return ResourceManager.GetString("ビンゼレックス皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンダケル() As String
            Get
                Return ResourceManager.GetString("ビンダケル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンデシン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("ビンデシン硫酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ピンドロール() As String
            Get
                Return ResourceManager.GetString("ピンドロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンブラスチン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("ビンブラスチン硫酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンマック() As String
            Get
                Return ResourceManager.GetString("ビンマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ビンロウジ檳榔子() As String
            Get
                Return ResourceManager.GetString("ビンロウジ檳榔子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファーストシン静注() As String
            Get
                Return ResourceManager.GetString("ファーストシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファースルー() As String
            Get
                Return ResourceManager.GetString("ファースルー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファイバ静注() As String
            Get
                Return ResourceManager.GetString("ファイバ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファスジル塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("ファスジル塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファスティック() As String
            Get
                Return ResourceManager.GetString("ファスティック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファセンラ皮下注() As String
            Get
                Return ResourceManager.GetString("ファセンラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファソレミン() As String
            Get
                Return ResourceManager.GetString("ファソレミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファダプス() As String
            Get
                Return ResourceManager.GetString("ファダプス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファビハルタ() As String
            Get
                Return ResourceManager.GetString("ファビハルタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファビピラビル() As String
            Get
                Return ResourceManager.GetString("ファビピラビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファビ点鼻() As String
            Get
                Return ResourceManager.GetString("ファビ点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファブラザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("ファブラザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファボワール() As String
            Get
                Return ResourceManager.GetString("ファボワール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファムシクロビル() As String
            Get
                Return ResourceManager.GetString("ファムシクロビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファムビル() As String
            Get
                Return ResourceManager.GetString("ファムビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモガスト() As String
            Get
                Return ResourceManager.GetString("ファモガスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモスタジン() As String
            Get
                Return ResourceManager.GetString("ファモスタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモター配合() As String
            Get
                Return ResourceManager.GetString("ファモター配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモター配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("ファモター配合Ａ８１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモチジン() As String
            Get
                Return ResourceManager.GetString("ファモチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファモチジン注() As String
            Get
                Return ResourceManager.GetString("ファモチジン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファリーダック三角() As String
            Get
                Return ResourceManager.GetString("ファリーダック三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファリシマブ() As String
            Get
                Return ResourceManager.GetString("ファリシマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルキサシン点眼() As String
            Get
                Return ResourceManager.GetString("ファルキサシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルケンテープ() As String
            Get
                Return ResourceManager.GetString("ファルケンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルコバ点眼() As String
            Get
                Return ResourceManager.GetString("ファルコバ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルジー() As String
            Get
                Return ResourceManager.GetString("ファルジー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルジン() As String
            Get
                Return ResourceManager.GetString("ファルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルチモ点眼() As String
            Get
                Return ResourceManager.GetString("ファルチモ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルネシル酸プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("ファルネシル酸プレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルネゾンゲル() As String
            Get
                Return ResourceManager.GetString("ファルネゾンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルプリル() As String
            Get
                Return ResourceManager.GetString("ファルプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルラックス() As String
            Get
                Return ResourceManager.GetString("ファルラックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファルロジン() As String
            Get
                Return ResourceManager.GetString("ファルロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファレカルシトリオール() As String
            Get
                Return ResourceManager.GetString("ファレカルシトリオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファレスタック() As String
            Get
                Return ResourceManager.GetString("ファレスタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファロペネムナトリウム() As String
            Get
                Return ResourceManager.GetString("ファロペネムナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファロペネムナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ファロペネムナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファロム() As String
            Get
                Return ResourceManager.GetString("ファロム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンガード点滴() As String
            Get
                Return ResourceManager.GetString("ファンガード点滴", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンギゾン() As String
            Get
                Return ResourceManager.GetString("ファンギゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンギゾン注() As String
            Get
                Return ResourceManager.GetString("ファンギゾン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンテゾール() As String
            Get
                Return ResourceManager.GetString("ファンテゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンデヒーデ() As String
            Get
                Return ResourceManager.GetString("ファンデヒーデ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ファンミル() As String
            Get
                Return ResourceManager.GetString("ファンミル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィアスプ注() As String
            Get
                Return ResourceManager.GetString("フィアスプ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィオランス() As String
            Get
                Return ResourceManager.GetString("フィオランス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィコンパ() As String
            Get
                Return ResourceManager.GetString("フィコンパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィコンパ点滴静注() As String
            Get
                Return ResourceManager.GetString("フィコンパ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィズリン() As String
            Get
                Return ResourceManager.GetString("フィズリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィダキソマイシン() As String
            Get
                Return ResourceManager.GetString("フィダキソマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブイタマークリーム() As String
            Get
                Return ResourceManager.GetString("ブイタマークリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィトナジオン() As String
            Get
                Return ResourceManager.GetString("フィトナジオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィナステリド() As String
            Get
                Return ResourceManager.GetString("フィナステリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィニバックス点滴静注() As String
            Get
                Return ResourceManager.GetString("フィニバックス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィネレノン() As String
            Get
                Return ResourceManager.GetString("フィネレノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブイフェンド() As String
            Get
                Return ResourceManager.GetString("ブイフェンド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブイフェンド静注() As String
            Get
                Return ResourceManager.GetString("ブイフェンド静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィブラスト() As String
            Get
                Return ResourceManager.GetString("フィブラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィブリノゲンHT静注() As String
            Get
                Return ResourceManager.GetString("フィブリノゲンHT静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィブロガミンP静注() As String
            Get
                Return ResourceManager.GetString("フィブロガミンP静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィラジル皮下注() As String
            Get
                Return ResourceManager.GetString("フィラジル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィルグラスチム注() As String
            Get
                Return ResourceManager.GetString("フィルグラスチム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィルゴチニブマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("フィルゴチニブマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィンゴリモド塩酸塩() As String
            Get
                Return ResourceManager.GetString("フィンゴリモド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フィンテプラ() As String
            Get
                Return ResourceManager.GetString("フィンテプラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブーレンレップ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ブーレンレップ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェアストン三角() As String
            Get
                Return ResourceManager.GetString("フェアストン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェインジェクト静注() As String
            Get
                Return ResourceManager.GetString("フェインジェクト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェキソフェナジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("フェキソフェナジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェキソフェナジン塩酸塩塩酸プソイドエフェドリン() As String
            Get
                Return ResourceManager.GetString("フェキソフェナジン塩酸塩塩酸プソイドエフェドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェジン静注() As String
            Get
                Return ResourceManager.GetString("フェジン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェスゴ配合皮下注三角() As String
            Get
                Return ResourceManager.GetString("フェスゴ配合皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェソテロジンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("フェソテロジンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェソロデックス筋注三角() As String
            Get
                Return ResourceManager.GetString("フェソロデックス筋注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェドラチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("フェドラチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェトロージャ点滴静注() As String
            Get
                Return ResourceManager.GetString("フェトロージャ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェナシドン() As String
            Get
                Return ResourceManager.GetString("フェナシドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フエナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("フエナゾールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フエナゾール軟膏() As String
            Get
                Return ResourceManager.GetString("フエナゾール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェナゾックス() As String
            Get
                Return ResourceManager.GetString("フェナゾックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニタレン() As String
            Get
                Return ResourceManager.GetString("フェニタレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニトイン() As String
            Get
                Return ResourceManager.GetString("フェニトイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニラミン() As String
            Get
                Return ResourceManager.GetString("フェニラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニル酪酸グリセロール() As String
            Get
                Return ResourceManager.GetString("フェニル酪酸グリセロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニル酪酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("フェニル酪酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニレフリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("フェニレフリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェニレン() As String
            Get
                Return ResourceManager.GetString("フェニレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェネルミン() As String
            Get
                Return ResourceManager.GetString("フェネルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノール() As String
            Get
                Return ResourceManager.GetString("フェノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノールスルホンフタレイン注() As String
            Get
                Return ResourceManager.GetString("フェノールスルホンフタレイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノテロール臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("フェノテロール臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノトリン() As String
            Get
                Return ResourceManager.GetString("フェノトリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノバール() As String
            Get
                Return ResourceManager.GetString("フェノバール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノバール注射液() As String
            Get
                Return ResourceManager.GetString("フェノバール注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノバルビタール() As String
            Get
                Return ResourceManager.GetString("フェノバルビタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノバルビタールナトリウム() As String
            Get
                Return ResourceManager.GetString("フェノバルビタールナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノフィブラート() As String
            Get
                Return ResourceManager.GetString("フェノフィブラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェノルルン三角() As String
            Get
                Return ResourceManager.GetString("フェノルルン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェブキソスタット() As String
            Get
                Return ResourceManager.GetString("フェブキソスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェブリク() As String
            Get
                Return ResourceManager.GetString("フェブリク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェマーラ三角() As String
            Get
                Return ResourceManager.GetString("フェマーラ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェミエスト() As String
            Get
                Return ResourceManager.GetString("フェミエスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルターゼ配合カプセル() As String
            Get
                Return ResourceManager.GetString("フェルターゼ配合カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルデン() As String
            Get
                Return ResourceManager.GetString("フェルデン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルデンサポジトリ() As String
            Get
                Return ResourceManager.GetString("フェルデンサポジトリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルデン坐剤() As String
            Get
                Return ResourceManager.GetString("フェルデン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルデン軟膏() As String
            Get
                Return ResourceManager.GetString("フェルデン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルナビオンテープ() As String
            Get
                Return ResourceManager.GetString("フェルナビオンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルナビオンパップ() As String
            Get
                Return ResourceManager.GetString("フェルナビオンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビス() As String
            Get
                Return ResourceManager.GetString("フェルビス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビテン() As String
            Get
                Return ResourceManager.GetString("フェルビテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビナク() As String
            Get
                Return ResourceManager.GetString("フェルビナク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビナクスチック() As String
            Get
                Return ResourceManager.GetString("フェルビナクスチック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビナクテープ() As String
            Get
                Return ResourceManager.GetString("フェルビナクテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビナクパップ() As String
            Get
                Return ResourceManager.GetString("フェルビナクパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビナクローション() As String
            Get
                Return ResourceManager.GetString("フェルビナクローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルビナク外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("フェルビナク外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェルム() As String
            Get
                Return ResourceManager.GetString("フェルム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェレダイム() As String
            Get
                Return ResourceManager.GetString("フェレダイム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェログラデュメット() As String
            Get
                Return ResourceManager.GetString("フェログラデュメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロジピン() As String
            Get
                Return ResourceManager.GetString("フェロジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロステック() As String
            Get
                Return ResourceManager.GetString("フェロステック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロチーム() As String
            Get
                Return ResourceManager.GetString("フェロチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロフィール() As String
            Get
                Return ResourceManager.GetString("フェロフィール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロベリン配合() As String
            Get
                Return ResourceManager.GetString("フェロベリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロミア() As String
            Get
                Return ResourceManager.GetString("フェロミア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェロミック配合() As String
            Get
                Return ResourceManager.GetString("フェロミック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フエロン注射用() As String
            Get
                Return ResourceManager.GetString("フエロン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェンタニルクエン酸三角() As String
            Get
                Return ResourceManager.GetString("フェンタニルクエン酸三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェンタニルクエン酸塩三角() As String
            Get
                Return ResourceManager.GetString("フェンタニルクエン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェンタニルテープ三角() As String
            Get
                Return ResourceManager.GetString("フェンタニルテープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェンタニル三角() As String
            Get
                Return ResourceManager.GetString("フェンタニル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェンタニル注三角() As String
            Get
                Return ResourceManager.GetString("フェンタニル注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェントステープ三角() As String
            Get
                Return ResourceManager.GetString("フェントステープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェントス三角() As String
            Get
                Return ResourceManager.GetString("フェントス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェントラミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("フェントラミンメシル酸塩", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
