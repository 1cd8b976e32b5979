Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property シャゼンソウエキス() As String
            Get
                Return ResourceManager.GetString("シャゼンソウエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャックマール() As String
            Get
                Return ResourceManager.GetString("ジャックマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャディアンス() As String
            Get
                Return ResourceManager.GetString("ジャディアンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャドニュ() As String
            Get
                Return ResourceManager.GetString("ジャドニュ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャヌビア() As String
            Get
                Return ResourceManager.GetString("ジャヌビア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャミール() As String
            Get
                Return ResourceManager.GetString("ジャミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャルカ配合() As String
            Get
                Return ResourceManager.GetString("ジャルカ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シュアポスト() As String
            Get
                Return ResourceManager.GetString("シュアポスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シューアルミン() As String
            Get
                Return ResourceManager.GetString("シューアルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジュウゼンタイホトウ十全大補湯() As String
            Get
                Return ResourceManager.GetString("ジュウゼンタイホトウ十全大補湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジュウミハイドクトウ十味敗毒湯() As String
            Get
                Return ResourceManager.GetString("ジュウミハイドクトウ十味敗毒湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シュクシャ縮砂() As String
            Get
                Return ResourceManager.GetString("シュクシャ縮砂", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シュプレース() As String
            Get
                Return ResourceManager.GetString("シュプレース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シュランダー() As String
            Get
                Return ResourceManager.GetString("シュランダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジュリナ() As String
            Get
                Return ResourceManager.GetString("ジュリナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジュンチョウトウ潤腸湯() As String
            Get
                Return ResourceManager.GetString("ジュンチョウトウ潤腸湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シュンレンカ() As String
            Get
                Return ResourceManager.GetString("シュンレンカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シュンレンカ皮下注() As String
            Get
                Return ResourceManager.GetString("シュンレンカ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジョイクル関節注() As String
            Get
                Return ResourceManager.GetString("ジョイクル関節注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウキョウ生姜() As String
            Get
                Return ResourceManager.GetString("ショウキョウ生姜", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウケンチュウトウ小建中湯() As String
            Get
                Return ResourceManager.GetString("ショウケンチュウトウ小建中湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウサイコトウカキキョウセッコウ小柴胡湯加桔梗石膏() As String
            Get
                Return ResourceManager.GetString("ショウサイコトウカキキョウセッコウ小柴胡湯加桔梗石膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウサイコトウ小柴胡湯() As String
            Get
                Return ResourceManager.GetString("ショウサイコトウ小柴胡湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウセイリュウトウ小青竜湯() As String
            Get
                Return ResourceManager.GetString("ショウセイリュウトウ小青竜湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウハンゲカブクリョウトウ小半夏加茯苓湯() As String
            Get
                Return ResourceManager.GetString("ショウハンゲカブクリョウトウ小半夏加茯苓湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウフウサン消風散() As String
            Get
                Return ResourceManager.GetString("ショウフウサン消風散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウマカッコントウ升麻葛根湯() As String
            Get
                Return ResourceManager.GetString("ショウマカッコントウ升麻葛根湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ショウマ升麻() As String
            Get
                Return ResourceManager.GetString("ショウマ升麻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジョエンジャ() As String
            Get
                Return ResourceManager.GetString("ジョエンジャ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジョサマイ() As String
            Get
                Return ResourceManager.GetString("ジョサマイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジョサマイシン() As String
            Get
                Return ResourceManager.GetString("ジョサマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジョサマイシンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("ジョサマイシンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シラザプリル() As String
            Get
                Return ResourceManager.GetString("シラザプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シラザプリル水和物() As String
            Get
                Return ResourceManager.GetString("シラザプリル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シラザベース() As String
            Get
                Return ResourceManager.GetString("シラザベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジラゼアン() As String
            Get
                Return ResourceManager.GetString("ジラゼアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジラゼプ塩酸塩() As String
            Get
                Return ResourceManager.GetString("ジラゼプ塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジラゼプ塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ジラゼプ塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シリカミン() As String
            Get
                Return ResourceManager.GetString("シリカミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルカーゼット() As String
            Get
                Return ResourceManager.GetString("シルカーゼット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルガード９水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("シルガード９水性懸濁筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルコニウムシクロケイ酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ジルコニウムシクロケイ酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルコプランナトリウム() As String
            Get
                Return ResourceManager.GetString("ジルコプランナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルスタンＬ() As String
            Get
                Return ResourceManager.GetString("ジルスタンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルダザック() As String
            Get
                Return ResourceManager.GetString("ジルダザック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルチアゼム塩酸塩() As String
            Get
                Return ResourceManager.GetString("ジルチアゼム塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルチアゼム塩酸塩注射用() As String
            Get
                Return ResourceManager.GetString("ジルチアゼム塩酸塩注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルテック() As String
            Get
                Return ResourceManager.GetString("ジルテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルデナフィル() As String
            Get
                Return ResourceManager.GetString("シルデナフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルデナフィルクエン酸塩() As String
            Get
                Return ResourceManager.GetString("シルデナフィルクエン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルニジピン() As String
            Get
                Return ResourceManager.GetString("シルニジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルビスク皮下注() As String
            Get
                Return ResourceManager.GetString("ジルビスク皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルビノール() As String
            Get
                Return ResourceManager.GetString("シルビノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルベイト() As String
            Get
                Return ResourceManager.GetString("ジルベイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シルベラン軟膏() As String
            Get
                Return ResourceManager.GetString("シルベラン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルペンダー() As String
            Get
                Return ResourceManager.GetString("ジルペンダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジルムロ配合() As String
            Get
                Return ResourceManager.GetString("ジルムロ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シレイトウ四苓湯() As String
            Get
                Return ResourceManager.GetString("シレイトウ四苓湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジレニア() As String
            Get
                Return ResourceManager.GetString("ジレニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロシナミン() As String
            Get
                Return ResourceManager.GetString("シロシナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロスタゾール() As String
            Get
                Return ResourceManager.GetString("シロスタゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロステート() As String
            Get
                Return ResourceManager.GetString("シロステート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロスレット内服() As String
            Get
                Return ResourceManager.GetString("シロスレット内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロドシン() As String
            Get
                Return ResourceManager.GetString("シロドシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロバスチン() As String
            Get
                Return ResourceManager.GetString("シロバスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シロリムス() As String
            Get
                Return ResourceManager.GetString("シロリムス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンイセイハイトウ辛夷清肺湯() As String
            Get
                Return ResourceManager.GetString("シンイセイハイトウ辛夷清肺湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンイ辛夷() As String
            Get
                Return ResourceManager.GetString("シンイ辛夷", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シングリックス筋注() As String
            Get
                Return ResourceManager.GetString("シングリックス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンクル() As String
            Get
                Return ResourceManager.GetString("シンクル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シングレア() As String
            Get
                Return ResourceManager.GetString("シングレア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンスタチン() As String
            Get
                Return ResourceManager.GetString("シンスタチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンセラキン() As String
            Get
                Return ResourceManager.GetString("シンセラキン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンセロン三角() As String
            Get
                Return ResourceManager.GetString("シンセロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジンソイン参蘇飲() As String
            Get
                Return ResourceManager.GetString("ジンソイン参蘇飲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジンタス() As String
            Get
                Return ResourceManager.GetString("ジンタス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンバスタチン() As String
            Get
                Return ResourceManager.GetString("シンバスタチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンバメルク() As String
            Get
                Return ResourceManager.GetString("シンバメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンビット静注() As String
            Get
                Return ResourceManager.GetString("シンビット静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンピトウ神秘湯() As String
            Get
                Return ResourceManager.GetString("シンピトウ神秘湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンフェーズＴ() As String
            Get
                Return ResourceManager.GetString("シンフェーズＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンブトウ真武湯() As String
            Get
                Return ResourceManager.GetString("シンブトウ真武湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンプラール() As String
            Get
                Return ResourceManager.GetString("シンプラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンベノン() As String
            Get
                Return ResourceManager.GetString("シンベノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンポニー皮下注() As String
            Get
                Return ResourceManager.GetString("シンポニー皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンメトレル() As String
            Get
                Return ResourceManager.GetString("シンメトレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンラック() As String
            Get
                Return ResourceManager.GetString("シンラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シンレスタール() As String
            Get
                Return ResourceManager.GetString("シンレスタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スイニー() As String
            Get
                Return ResourceManager.GetString("スイニー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スイムタール() As String
            Get
                Return ResourceManager.GetString("スイムタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スイロリン() As String
            Get
                Return ResourceManager.GetString("スイロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スインプロイク三角() As String
            Get
                Return ResourceManager.GetString("スインプロイク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スーグラ() As String
            Get
                Return ResourceManager.GetString("スーグラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スージャヌ配合() As String
            Get
                Return ResourceManager.GetString("スージャヌ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スーテント三角() As String
            Get
                Return ResourceManager.GetString("スーテント三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スープレン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("スープレン吸入麻酔液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スールキット() As String
            Get
                Return ResourceManager.GetString("スールキット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スオード() As String
            Get
                Return ResourceManager.GetString("スオード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スカイロン点鼻() As String
            Get
                Return ResourceManager.GetString("スカイロン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スカジロール() As String
            Get
                Return ResourceManager.GetString("スカジロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スカノーゼリン() As String
            Get
                Return ResourceManager.GetString("スカノーゼリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スカノーゼン() As String
            Get
                Return ResourceManager.GetString("スカノーゼン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スカノーリン() As String
            Get
                Return ResourceManager.GetString("スカノーリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スガマデクス静注() As String
            Get
                Return ResourceManager.GetString("スガマデクス静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スカルナーゼ() As String
            Get
                Return ResourceManager.GetString("スカルナーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スキサメトニウム注() As String
            Get
                Return ResourceManager.GetString("スキサメトニウム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スキャンドネスト() As String
            Get
                Return ResourceManager.GetString("スキャンドネスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スキリージ点滴静注() As String
            Get
                Return ResourceManager.GetString("スキリージ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スキリージ皮下注() As String
            Get
                Return ResourceManager.GetString("スキリージ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スクエアキッズ皮下注() As String
            Get
                Return ResourceManager.GetString("スクエアキッズ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スクラルファート() As String
            Get
                Return ResourceManager.GetString("スクラルファート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スクラルファート水和物() As String
            Get
                Return ResourceManager.GetString("スクラルファート水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スクリノール() As String
            Get
                Return ResourceManager.GetString("スクリノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スクロオキシ水酸化鉄() As String
            Get
                Return ResourceManager.GetString("スクロオキシ水酸化鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スクロードパスタ() As String
            Get
                Return ResourceManager.GetString("スクロードパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スコーウエ() As String
            Get
                Return ResourceManager.GetString("スコーウエ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スズトロン() As String
            Get
                Return ResourceManager.GetString("スズトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スソクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("スソクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スターシス() As String
            Get
                Return ResourceManager.GetString("スターシス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタデルムクリーム() As String
            Get
                Return ResourceManager.GetString("スタデルムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタデルム軟膏() As String
            Get
                Return ResourceManager.GetString("スタデルム軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタドルフ() As String
            Get
                Return ResourceManager.GetString("スタドルフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタビント() As String
            Get
                Return ResourceManager.GetString("スタビント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタフルミン点眼() As String
            Get
                Return ResourceManager.GetString("スタフルミン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタラシド三角() As String
            Get
                Return ResourceManager.GetString("スタラシド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタリビルド配合() As String
            Get
                Return ResourceManager.GetString("スタリビルド配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタレボ配合() As String
            Get
                Return ResourceManager.GetString("スタレボ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スタンゾーム() As String
            Get
                Return ResourceManager.GetString("スタンゾーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチックゼノールＡ() As String
            Get
                Return ResourceManager.GetString("スチックゼノールＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチバーガ三角() As String
            Get
                Return ResourceManager.GetString("スチバーガ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチブロンクリーム() As String
            Get
                Return ResourceManager.GetString("スチブロンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチブロンローション() As String
            Get
                Return ResourceManager.GetString("スチブロンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチブロン軟膏() As String
            Get
                Return ResourceManager.GetString("スチブロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチムリマブ() As String
            Get
                Return ResourceManager.GetString("スチムリマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スチリペントール() As String
            Get
                Return ResourceManager.GetString("スチリペントール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステアコール() As String
            Get
                Return ResourceManager.GetString("ステアコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステアリン酸エリスロマイシン() As String
            Get
                Return ResourceManager.GetString("ステアリン酸エリスロマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステイバンパップ() As String
            Get
                Return ResourceManager.GetString("ステイバンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステーブラ() As String
            Get
                Return ResourceManager.GetString("ステーブラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステボロニン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ステボロニン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステラーラ注() As String
            Get
                Return ResourceManager.GetString("ステラーラ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステリネブクロモリン吸入液() As String
            Get
                Return ResourceManager.GetString("ステリネブクロモリン吸入液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステルイズ水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("ステルイズ水性懸濁筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステロジン三角() As String
            Get
                Return ResourceManager.GetString("ステロジン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステロネマ注腸() As String
            Get
                Return ResourceManager.GetString("ステロネマ注腸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ステンベルガー() As String
            Get
                Return ResourceManager.GetString("ステンベルガー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストガー() As String
            Get
                Return ResourceManager.GetString("ストガー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストックリン() As String
            Get
                Return ResourceManager.GetString("ストックリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストバニール() As String
            Get
                Return ResourceManager.GetString("ストバニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストブラン() As String
            Get
                Return ResourceManager.GetString("ストブラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストマゼピン() As String
            Get
                Return ResourceManager.GetString("ストマゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストマチジン() As String
            Get
                Return ResourceManager.GetString("ストマチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストマルコン() As String
            Get
                Return ResourceManager.GetString("ストマルコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストミラーゼ() As String
            Get
                Return ResourceManager.GetString("ストミラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストミンＡ配合() As String
            Get
                Return ResourceManager.GetString("ストミンＡ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストメリンＤ() As String
            Get
                Return ResourceManager.GetString("ストメリンＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストラテラ() As String
            Get
                Return ResourceManager.GetString("ストラテラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストレプトゾシン三角() As String
            Get
                Return ResourceManager.GetString("ストレプトゾシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストレプトマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("ストレプトマイシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストレンジック皮下注() As String
            Get
                Return ResourceManager.GetString("ストレンジック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストローク() As String
            Get
                Return ResourceManager.GetString("ストローク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストロカイン() As String
            Get
                Return ResourceManager.GetString("ストロカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ストロメクトール() As String
            Get
                Return ResourceManager.GetString("ストロメクトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スナイリン() As String
            Get
                Return ResourceManager.GetString("スナイリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スニチニブリンゴ酸塩三角() As String
            Get
                Return ResourceManager.GetString("スニチニブリンゴ酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スネリング() As String
            Get
                Return ResourceManager.GetString("スネリング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパイクバックス筋注() As String
            Get
                Return ResourceManager.GetString("スパイクバックス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパカール() As String
            Get
                Return ResourceManager.GetString("スパカール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパクリット() As String
            Get
                Return ResourceManager.GetString("スパクリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパクロミン() As String
            Get
                Return ResourceManager.GetString("スパクロミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパシオール() As String
            Get
                Return ResourceManager.GetString("スパシオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパトニン() As String
            Get
                Return ResourceManager.GetString("スパトニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スパニジン点滴静注() As String
            Get
                Return ResourceManager.GetString("スパニジン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピール膏M() As String
            Get
                Return ResourceManager.GetString("スピール膏M", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピオルトレスピマット() As String
            Get
                Return ResourceManager.GetString("スピオルトレスピマット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピジア点鼻() As String
            Get
                Return ResourceManager.GetString("スピジア点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピペロン() As String
            Get
                Return ResourceManager.GetString("スピペロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピラクトン() As String
            Get
                Return ResourceManager.GetString("スピラクトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピラゾンクリーム() As String
            Get
                Return ResourceManager.GetString("スピラゾンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピラゾンローション() As String
            Get
                Return ResourceManager.GetString("スピラゾンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピラゾン軟膏() As String
            Get
                Return ResourceManager.GetString("スピラゾン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピラマイシン() As String
            Get
                Return ResourceManager.GetString("スピラマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピラマイシン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("スピラマイシン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピリーバレスピマット吸入() As String
            Get
                Return ResourceManager.GetString("スピリーバレスピマット吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピリーバ吸入用() As String
            Get
                Return ResourceManager.GetString("スピリーバ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピロノラクトン() As String
            Get
                Return ResourceManager.GetString("スピロノラクトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピロピタン() As String
            Get
                Return ResourceManager.GetString("スピロピタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピロペント() As String
            Get
                Return ResourceManager.GetString("スピロペント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スピンラザ髄注() As String
            Get
                Return ResourceManager.GetString("スピンラザ髄注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ズファジラン() As String
            Get
                Return ResourceManager.GetString("ズファジラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ズファジラン筋注() As String
            Get
                Return ResourceManager.GetString("ズファジラン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプデル() As String
            Get
                Return ResourceManager.GetString("スプデル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプデル点眼() As String
            Get
                Return ResourceManager.GetString("スプデル点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプデル点鼻() As String
            Get
                Return ResourceManager.GetString("スプデル点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプラタストトシル酸塩() As String
            Get
                Return ResourceManager.GetString("スプラタストトシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプラン() As String
            Get
                Return ResourceManager.GetString("スプラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプリセル三角() As String
            Get
                Return ResourceManager.GetString("スプリセル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプレキュア点鼻() As String
            Get
                Return ResourceManager.GetString("スプレキュア点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプレンジール() As String
            Get
                Return ResourceManager.GetString("スプレンジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプロール() As String
            Get
                Return ResourceManager.GetString("スプロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スプロフェン() As String
            Get
                Return ResourceManager.GetString("スプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スペクチノマイシン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("スペクチノマイシン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スペソリマブ() As String
            Get
                Return ResourceManager.GetString("スペソリマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スベニールディスポ関節注() As String
            Get
                Return ResourceManager.GetString("スベニールディスポ関節注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スペビゴ点滴静注() As String
            Get
                Return ResourceManager.GetString("スペビゴ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スペリア() As String
            Get
                Return ResourceManager.GetString("スペリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スボレキサント() As String
            Get
                Return ResourceManager.GetString("スボレキサント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スポンゼル() As String
            Get
                Return ResourceManager.GetString("スポンゼル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スマイラフ() As String
            Get
                Return ResourceManager.GetString("スマイラフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スマトリプタン() As String
            Get
                Return ResourceManager.GetString("スマトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スマトリプタンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("スマトリプタンコハク酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スマトリプタン内用() As String
            Get
                Return ResourceManager.GetString("スマトリプタン内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミスリンローション() As String
            Get
                Return ResourceManager.GetString("スミスリンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミドルミン() As String
            Get
                Return ResourceManager.GetString("スミドルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミフェロン() As String
            Get
                Return ResourceManager.GetString("スミフェロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミルスチック() As String
            Get
                Return ResourceManager.GetString("スミルスチック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミルテープ() As String
            Get
                Return ResourceManager.GetString("スミルテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミルローション() As String
            Get
                Return ResourceManager.GetString("スミルローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スミル外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("スミル外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スラックシン() As String
            Get
                Return ResourceManager.GetString("スラックシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ズラノロン() As String
            Get
                Return ResourceManager.GetString("ズラノロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スラマ() As String
            Get
                Return ResourceManager.GetString("スラマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スリノフェン() As String
            Get
                Return ResourceManager.GetString("スリノフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スリメン() As String
            Get
                Return ResourceManager.GetString("スリメン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スリンダ() As String
            Get
                Return ResourceManager.GetString("スリンダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スリンダク() As String
            Get
                Return ResourceManager.GetString("スリンダク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルカイン() As String
            Get
                Return ResourceManager.GetString("スルカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルカイン配合() As String
            Get
                Return ResourceManager.GetString("スルカイン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルガフェン() As String
            Get
                Return ResourceManager.GetString("スルガフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルガム() As String
            Get
                Return ResourceManager.GetString("スルガム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("スルコナゾール硝酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルタミシリントシル酸塩() As String
            Get
                Return ResourceManager.GetString("スルタミシリントシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルタミシリントシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("スルタミシリントシル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property スルチアム() As String
            Get
                Return ResourceManager.GetString("スルチアム", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
