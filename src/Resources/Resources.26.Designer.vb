Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property チモロール点眼() As String
            Get
                Return ResourceManager.GetString("チモロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チモロール点眼Ｔ() As String
            Get
                Return ResourceManager.GetString("チモロール点眼Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チモ知母() As String
            Get
                Return ResourceManager.GetString("チモ知母", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チャルドール() As String
            Get
                Return ResourceManager.GetString("チャルドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チャンピックス() As String
            Get
                Return ResourceManager.GetString("チャンピックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョウイジョウキトウ調胃承気湯() As String
            Get
                Return ResourceManager.GetString("チョウイジョウキトウ調胃承気湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョウジ丁子() As String
            Get
                Return ResourceManager.GetString("チョウジ丁子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョウトウコウ釣藤鈎() As String
            Get
                Return ResourceManager.GetString("チョウトウコウ釣藤鈎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョウトウサン釣藤散() As String
            Get
                Return ResourceManager.GetString("チョウトウサン釣藤散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョウヨウトウ腸癰湯() As String
            Get
                Return ResourceManager.GetString("チョウヨウトウ腸癰湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラＡ() As String
            Get
                Return ResourceManager.GetString("チョコラＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョコラA筋注() As String
            Get
                Return ResourceManager.GetString("チョコラA筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チヨバン() As String
            Get
                Return ResourceManager.GetString("チヨバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョレイトウゴウシモツトウ猪苓湯合四物湯() As String
            Get
                Return ResourceManager.GetString("チョレイトウゴウシモツトウ猪苓湯合四物湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョレイトウ猪苓湯() As String
            Get
                Return ResourceManager.GetString("チョレイトウ猪苓湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チョレイ猪苓() As String
            Get
                Return ResourceManager.GetString("チョレイ猪苓", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チラーヂン() As String
            Get
                Return ResourceManager.GetString("チラーヂン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チラーヂンＳ() As String
            Get
                Return ResourceManager.GetString("チラーヂンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チラーヂンＳ静注() As String
            Get
                Return ResourceManager.GetString("チラーヂンＳ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チラブルチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("チラブルチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チルゼパチド() As String
            Get
                Return ResourceManager.GetString("チルゼパチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チルドラキズマブ() As String
            Get
                Return ResourceManager.GetString("チルドラキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チルミメール() As String
            Get
                Return ResourceManager.GetString("チルミメール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チルミン() As String
            Get
                Return ResourceManager.GetString("チルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チレオイド() As String
            Get
                Return ResourceManager.GetString("チレオイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チロキサポール() As String
            Get
                Return ResourceManager.GetString("チロキサポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チロナミン() As String
            Get
                Return ResourceManager.GetString("チロナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チロルビット() As String
            Get
                Return ResourceManager.GetString("チロルビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チワン() As String
            Get
                Return ResourceManager.GetString("チワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property チンピ陳皮() As String
            Get
                Return ResourceManager.GetString("チンピ陳皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツイミーグ() As String
            Get
                Return ResourceManager.GetString("ツイミーグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツインパル輸液() As String
            Get
                Return ResourceManager.GetString("ツインパル輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツインライン() As String
            Get
                Return ResourceManager.GetString("ツインライン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツウドウサン通導散() As String
            Get
                Return ResourceManager.GetString("ツウドウサン通導散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツートラム() As String
            Get
                Return ResourceManager.GetString("ツートラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツートラム三角() As String
            Get
                Return ResourceManager.GetString("ツートラム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツカイザ() As String
            Get
                Return ResourceManager.GetString("ツカイザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツカチニブエタノール付加物三角() As String
            Get
                Return ResourceManager.GetString("ツカチニブエタノール付加物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property つくしＡＭ配合散() As String
            Get
                Return ResourceManager.GetString("つくしＡＭ配合散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツシジノスタット三角() As String
            Get
                Return ResourceManager.GetString("ツシジノスタット三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツナルミン() As String
            Get
                Return ResourceManager.GetString("ツナルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツベラクチン筋注() As String
            Get
                Return ResourceManager.GetString("ツベラクチン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツベルクリン() As String
            Get
                Return ResourceManager.GetString("ツベルクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツベルミン() As String
            Get
                Return ResourceManager.GetString("ツベルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルセピン() As String
            Get
                Return ResourceManager.GetString("ツルセピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルデック() As String
            Get
                Return ResourceManager.GetString("ツルデック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルドパミ点滴静注() As String
            Get
                Return ResourceManager.GetString("ツルドパミ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルバダ配合() As String
            Get
                Return ResourceManager.GetString("ツルバダ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルピネート() As String
            Get
                Return ResourceManager.GetString("ツルピネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルベール() As String
            Get
                Return ResourceManager.GetString("ツルベール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツルメリン() As String
            Get
                Return ResourceManager.GetString("ツルメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツロクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("ツロクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツロクトコグアルファペゴル() As String
            Get
                Return ResourceManager.GetString("ツロクトコグアルファペゴル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツロブテロール() As String
            Get
                Return ResourceManager.GetString("ツロブテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツロブテロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ツロブテロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツロブテン() As String
            Get
                Return ResourceManager.GetString("ツロブテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ツロブニスト() As String
            Get
                Return ResourceManager.GetString("ツロブニスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デアノサート() As String
            Get
                Return ResourceManager.GetString("デアノサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デアメリンＳ() As String
            Get
                Return ResourceManager.GetString("デアメリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディアコミット() As String
            Get
                Return ResourceManager.GetString("ディアコミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ティアバランス点眼() As String
            Get
                Return ResourceManager.GetString("ティアバランス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディーアルファ() As String
            Get
                Return ResourceManager.GetString("ディーアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ティーエスワン配合三角() As String
            Get
                Return ResourceManager.GetString("ティーエスワン配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディーピーポロン() As String
            Get
                Return ResourceManager.GetString("ディーピーポロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディオバン() As String
            Get
                Return ResourceManager.GetString("ディオバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テイガスト内服() As String
            Get
                Return ResourceManager.GetString("テイガスト内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テイカゾン点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("テイカゾン点眼点耳点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディクアノン配合() As String
            Get
                Return ResourceManager.GetString("ディクアノン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テイコプラニン点滴静注() As String
            Get
                Return ResourceManager.GetString("テイコプラニン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディナゲスト() As String
            Get
                Return ResourceManager.GetString("ディナゲスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディビゲル() As String
            Get
                Return ResourceManager.GetString("ディビゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディフェリンゲル() As String
            Get
                Return ResourceManager.GetString("ディフェリンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ティブソボ三角() As String
            Get
                Return ResourceManager.GetString("ティブソボ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディプリバン注() As String
            Get
                Return ResourceManager.GetString("ディプリバン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テイブロック() As String
            Get
                Return ResourceManager.GetString("テイブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ディレグラ配合() As String
            Get
                Return ResourceManager.GetString("ディレグラ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デエビゴ() As String
            Get
                Return ResourceManager.GetString("デエビゴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオカルヂンＭ() As String
            Get
                Return ResourceManager.GetString("テオカルヂンＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオスロー() As String
            Get
                Return ResourceManager.GetString("テオスロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオドール() As String
            Get
                Return ResourceManager.GetString("テオドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオフィリン() As String
            Get
                Return ResourceManager.GetString("テオフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオフルマート() As String
            Get
                Return ResourceManager.GetString("テオフルマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオロップ() As String
            Get
                Return ResourceManager.GetString("テオロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テオロング() As String
            Get
                Return ResourceManager.GetString("テオロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカソフト() As String
            Get
                Return ResourceManager.GetString("デカソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカドロン() As String
            Get
                Return ResourceManager.GetString("デカドロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカドロンエリキシル() As String
            Get
                Return ResourceManager.GetString("デカドロンエリキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカドロンエリキシル三角() As String
            Get
                Return ResourceManager.GetString("デカドロンエリキシル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカドロン三角() As String
            Get
                Return ResourceManager.GetString("デカドロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカドロン注() As String
            Get
                Return ResourceManager.GetString("デカドロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テガフールウラシル三角() As String
            Get
                Return ResourceManager.GetString("テガフールウラシル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テガフールギメラシルオテラシルカリウム三角() As String
            Get
                Return ResourceManager.GetString("テガフールギメラシルオテラシルカリウム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テガフール三角() As String
            Get
                Return ResourceManager.GetString("テガフール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デカリニウム塩化物() As String
            Get
                Return ResourceManager.GetString("デカリニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デガレリクス酢酸塩三角() As String
            Get
                Return ResourceManager.GetString("デガレリクス酢酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサＡ軟膏() As String
            Get
                Return ResourceManager.GetString("デキサＡ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサート注() As String
            Get
                Return ResourceManager.GetString("デキサート注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾンＥ() As String
            Get
                Return ResourceManager.GetString("デキサメサゾンＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾンエリキシル() As String
            Get
                Return ResourceManager.GetString("デキサメサゾンエリキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾンエリキシル三角() As String
            Get
                Return ResourceManager.GetString("デキサメサゾンエリキシル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾンクリーム() As String
            Get
                Return ResourceManager.GetString("デキサメサゾンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾンローション() As String
            Get
                Return ResourceManager.GetString("デキサメサゾンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾン三角() As String
            Get
                Return ResourceManager.GetString("デキサメサゾン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメサゾン軟膏() As String
            Get
                Return ResourceManager.GetString("デキサメサゾン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾン() As String
            Get
                Return ResourceManager.GetString("デキサメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンクリーム() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンシペシル酸() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンシペシル酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンシペシル酸エステル() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンシペシル酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンパルミチン酸エステル() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンパルミチン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンメタスルホ安息香酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンメタスルホ安息香酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("デキサメタゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾン三角() As String
            Get
                Return ResourceManager.GetString("デキサメタゾン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾン吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("デキサメタゾン吉草酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾン眼軟膏() As String
            Get
                Return ResourceManager.GetString("デキサメタゾン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサメタゾン軟膏口腔用() As String
            Get
                Return ResourceManager.GetString("デキサメタゾン軟膏口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサルチン() As String
            Get
                Return ResourceManager.GetString("デキサルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサルチン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("デキサルチン口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキサンＶＧ() As String
            Get
                Return ResourceManager.GetString("デキサンＶＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキストファン() As String
            Get
                Return ResourceManager.GetString("デキストファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキストラン硫酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("デキストラン硫酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキストラン硫酸ナトリウムイオウ() As String
            Get
                Return ResourceManager.GetString("デキストラン硫酸ナトリウムイオウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキストロメトルファン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("デキストロメトルファン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デキストロメトルファン臭化水素酸塩水和物() As String
            Get
                Return ResourceManager.GetString("デキストロメトルファン臭化水素酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デクスメデトミジン静注液() As String
            Get
                Return ResourceManager.GetString("デクスメデトミジン静注液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テクスメテンユニバーサルクリーム() As String
            Get
                Return ResourceManager.GetString("テクスメテンユニバーサルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テクスメテン軟膏() As String
            Get
                Return ResourceManager.GetString("テクスメテン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デクスラゾキサン三角() As String
            Get
                Return ResourceManager.GetString("デクスラゾキサン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テクニス() As String
            Get
                Return ResourceManager.GetString("テクニス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テクフィデラ() As String
            Get
                Return ResourceManager.GetString("テクフィデラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テクベイリ皮下注三角() As String
            Get
                Return ResourceManager.GetString("テクベイリ皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テクリスタマブ三角() As String
            Get
                Return ResourceManager.GetString("テクリスタマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テグレトール() As String
            Get
                Return ResourceManager.GetString("テグレトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テコビリマト水和物() As String
            Get
                Return ResourceManager.GetString("テコビリマト水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デザレックス() As String
            Get
                Return ResourceManager.GetString("デザレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デシコビ配合() As String
            Get
                Return ResourceManager.GetString("デシコビ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テジゾリドリン酸エステル() As String
            Get
                Return ResourceManager.GetString("テジゾリドリン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テシプール() As String
            Get
                Return ResourceManager.GetString("テシプール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デジレル() As String
            Get
                Return ResourceManager.GetString("デジレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テスチノンデポー筋注() As String
            Get
                Return ResourceManager.GetString("テスチノンデポー筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テストーゲン() As String
            Get
                Return ResourceManager.GetString("テストーゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テストステロンエナント酸エステル筋注() As String
            Get
                Return ResourceManager.GetString("テストステロンエナント酸エステル筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスパコーワ口腔用クリーム() As String
            Get
                Return ResourceManager.GetString("デスパコーワ口腔用クリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスフェラール注() As String
            Get
                Return ResourceManager.GetString("デスフェラール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスフルラン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("デスフルラン吸入麻酔液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスモプレシン() As String
            Get
                Return ResourceManager.GetString("デスモプレシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスモプレシン点鼻() As String
            Get
                Return ResourceManager.GetString("デスモプレシン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスモプレシン酢酸塩水和物() As String
            Get
                Return ResourceManager.GetString("デスモプレシン酢酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスモプレシン静注() As String
            Get
                Return ResourceManager.GetString("デスモプレシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスラノシド() As String
            Get
                Return ResourceManager.GetString("デスラノシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デスロラタジン() As String
            Get
                Return ResourceManager.GetString("デスロラタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デズワルト() As String
            Get
                Return ResourceManager.GetString("デズワルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デズワルト点鼻() As String
            Get
                Return ResourceManager.GetString("デズワルト点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テゼスパイア皮下注() As String
            Get
                Return ResourceManager.GetString("テゼスパイア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テゼペルマブ() As String
            Get
                Return ResourceManager.GetString("テゼペルマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テセロイキン三角() As String
            Get
                Return ResourceManager.GetString("テセロイキン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テセントリク点滴静注三角() As String
            Get
                Return ResourceManager.GetString("テセントリク点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デソパン() As String
            Get
                Return ResourceManager.GetString("デソパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デゾラム() As String
            Get
                Return ResourceManager.GetString("デゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テタガムP筋注() As String
            Get
                Return ResourceManager.GetString("テタガムP筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テタノブリンIH静注() As String
            Get
                Return ResourceManager.GetString("テタノブリンIH静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デタントール() As String
            Get
                Return ResourceManager.GetString("デタントール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デタントールR() As String
            Get
                Return ResourceManager.GetString("デタントールR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デタントール点眼() As String
            Get
                Return ResourceManager.GetString("デタントール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テツクール() As String
            Get
                Return ResourceManager.GetString("テツクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テッペーザ点滴静注() As String
            Get
                Return ResourceManager.GetString("テッペーザ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テデュグルチド() As String
            Get
                Return ResourceManager.GetString("テデュグルチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デトキソール静注() As String
            Get
                Return ResourceManager.GetString("デトキソール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デトメファン() As String
            Get
                Return ResourceManager.GetString("デトメファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラコサクチド酢酸塩() As String
            Get
                Return ResourceManager.GetString("テトラコサクチド酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラサイクリンプレステロン歯科用() As String
            Get
                Return ResourceManager.GetString("テトラサイクリンプレステロン歯科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("テトラサイクリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラサイクリン塩酸塩パスタ() As String
            Get
                Return ResourceManager.GetString("テトラサイクリン塩酸塩パスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラビック皮下注() As String
            Get
                Return ResourceManager.GetString("テトラビック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラヒドロゾリン() As String
            Get
                Return ResourceManager.GetString("テトラヒドロゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラヒドロゾリンプレドニゾロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("テトラヒドロゾリンプレドニゾロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラヒドロゾリン鼻用() As String
            Get
                Return ResourceManager.GetString("テトラヒドロゾリン鼻用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラベナジン() As String
            Get
                Return ResourceManager.GetString("テトラベナジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトラミド() As String
            Get
                Return ResourceManager.GetString("テトラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テトリネン() As String
            Get
                Return ResourceManager.GetString("テトリネン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デトルシトール() As String
            Get
                Return ResourceManager.GetString("デトルシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テナキシル() As String
            Get
                Return ResourceManager.GetString("テナキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テナパノル塩酸塩() As String
            Get
                Return ResourceManager.GetString("テナパノル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デニロイキンジフチトクス三角() As String
            Get
                Return ResourceManager.GetString("デニロイキンジフチトクス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テネリア() As String
            Get
                Return ResourceManager.GetString("テネリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テネリグリプチン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("テネリグリプチン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テネリグリプチン臭化水素酸塩水和物() As String
            Get
                Return ResourceManager.GetString("テネリグリプチン臭化水素酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テノーミン() As String
            Get
                Return ResourceManager.GetString("テノーミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デノシン点滴静注() As String
            Get
                Return ResourceManager.GetString("デノシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デノスマブ() As String
            Get
                Return ResourceManager.GetString("デノスマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デノスマブBS皮下注() As String
            Get
                Return ResourceManager.GetString("デノスマブBS皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テノゼット() As String
            Get
                Return ResourceManager.GetString("テノゼット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デノタスチュアブル配合錠() As String
            Get
                Return ResourceManager.GetString("デノタスチュアブル配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テノックス配合三角() As String
            Get
                Return ResourceManager.GetString("テノックス配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デノパミール() As String
            Get
                Return ResourceManager.GetString("デノパミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デノパミン() As String
            Get
                Return ResourceManager.GetString("デノパミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テノホビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("テノホビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テノホビルジソプロキシルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("テノホビルジソプロキシルフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テノミロール() As String
            Get
                Return ResourceManager.GetString("テノミロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デパケン() As String
            Get
                Return ResourceManager.GetString("デパケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デパス() As String
            Get
                Return ResourceManager.GetString("デパス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デパロ() As String
            Get
                Return ResourceManager.GetString("デパロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テビーナ() As String
            Get
                Return ResourceManager.GetString("テビーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デビオンＶＧ() As String
            Get
                Return ResourceManager.GetString("デビオンＶＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テビケイ() As String
            Get
                Return ResourceManager.GetString("テビケイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デヒドロコール酸注() As String
            Get
                Return ResourceManager.GetString("デヒドロコール酸注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テビナシールクリーム() As String
            Get
                Return ResourceManager.GetString("テビナシールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テビペネムピボキシル() As String
            Get
                Return ResourceManager.GetString("テビペネムピボキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テビムブラ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("テビムブラ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デファイテリオ静注() As String
            Get
                Return ResourceManager.GetString("デファイテリオ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デフィブラーゼ点滴静注() As String
            Get
                Return ResourceManager.GetString("デフィブラーゼ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デフィブロチドナトリウム() As String
            Get
                Return ResourceManager.GetString("デフィブロチドナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デフェクトン() As String
            Get
                Return ResourceManager.GetString("デフェクトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デフェラシロクス() As String
            Get
                Return ResourceManager.GetString("デフェラシロクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デフェロキサミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("デフェロキサミンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デフォルダー() As String
            Get
                Return ResourceManager.GetString("デフォルダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テフシール三角() As String
            Get
                Return ResourceManager.GetString("テフシール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テブダック点滴静注三角() As String
            Get
                Return ResourceManager.GetString("テブダック点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テプミトコ三角() As String
            Get
                Return ResourceManager.GetString("テプミトコ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テフメチン() As String
            Get
                Return ResourceManager.GetString("テフメチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テプレノン() As String
            Get
                Return ResourceManager.GetString("テプレノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property テプロツムマブ() As String
            Get
                Return ResourceManager.GetString("テプロツムマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デプロドンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("デプロドンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デプロメール() As String
            Get
                Return ResourceManager.GetString("デプロメール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property デペモキマブ() As String
            Get
                Return ResourceManager.GetString("デペモキマブ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
