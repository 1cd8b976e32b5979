Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property カルボクリン末三角() As String
            Get
                Return ResourceManager.GetString("カルボクリン末三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルボシステイン() As String
            Get
                Return ResourceManager.GetString("カルボシステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルボプラチン注三角() As String
            Get
                Return ResourceManager.GetString("カルボプラチン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルボプラチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("カルボプラチン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルミサール() As String
            Get
                Return ResourceManager.GetString("カルミサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルムスチン三角() As String
            Get
                Return ResourceManager.GetString("カルムスチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルメゾシン() As String
            Get
                Return ResourceManager.GetString("カルメゾシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルメロースナトリウム() As String
            Get
                Return ResourceManager.GetString("カルメロースナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルモザシン() As String
            Get
                Return ResourceManager.GetString("カルモザシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルヨン() As String
            Get
                Return ResourceManager.GetString("カルヨン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガレシロール点眼() As String
            Get
                Return ResourceManager.GetString("ガレシロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カレトラ配合() As String
            Get
                Return ResourceManager.GetString("カレトラ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガレンドピン() As String
            Get
                Return ResourceManager.GetString("ガレンドピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カログラ() As String
            Get
                Return ResourceManager.GetString("カログラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロコン栝楼根() As String
            Get
                Return ResourceManager.GetString("カロコン栝楼根", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロテグラストメチル() As String
            Get
                Return ResourceManager.GetString("カロテグラストメチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロデリン() As String
            Get
                Return ResourceManager.GetString("カロデリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロナール() As String
            Get
                Return ResourceManager.GetString("カロナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロニン栝楼仁() As String
            Get
                Return ResourceManager.GetString("カロニン栝楼仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロマイド() As String
            Get
                Return ResourceManager.GetString("カロマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カロリール() As String
            Get
                Return ResourceManager.GetString("カロリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property かわらたけ多糖体製剤粉末三角() As String
            Get
                Return ResourceManager.GetString("かわらたけ多糖体製剤粉末三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンキョウ乾姜() As String
            Get
                Return ResourceManager.GetString("カンキョウ乾姜", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンサイダス点滴静注() As String
            Get
                Return ResourceManager.GetString("カンサイダス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンシクロビル点滴静注() As String
            Get
                Return ResourceManager.GetString("ガンシクロビル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンセリン() As String
            Get
                Return ResourceManager.GetString("カンセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンゾウトウ甘草湯() As String
            Get
                Return ResourceManager.GetString("カンゾウトウ甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンゾウ抽出物メタケイ酸アルミン酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("カンゾウ抽出物メタケイ酸アルミン酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンゾウ甘草() As String
            Get
                Return ResourceManager.GetString("カンゾウ甘草", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンタリジン() As String
            Get
                Return ResourceManager.GetString("カンタリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンデサルタン() As String
            Get
                Return ResourceManager.GetString("カンデサルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンデサルタンシレキセチル() As String
            Get
                Return ResourceManager.GetString("カンデサルタンシレキセチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンデサルタンシレキセチルヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("カンデサルタンシレキセチルヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンテック() As String
            Get
                Return ResourceManager.GetString("カンテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンバクタイソウトウ甘麦大棗湯() As String
            Get
                Return ResourceManager.GetString("カンバクタイソウトウ甘麦大棗湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンファタニン() As String
            Get
                Return ResourceManager.GetString("カンファタニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンプト点滴静注三角() As String
            Get
                Return ResourceManager.GetString("カンプト点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンマアミノ酪酸() As String
            Get
                Return ResourceManager.GetString("ガンマアミノ酪酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンマオリザノール() As String
            Get
                Return ResourceManager.GetString("ガンマオリザノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンマガード静注() As String
            Get
                Return ResourceManager.GetString("ガンマガード静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンマグロブリン筋注() As String
            Get
                Return ResourceManager.GetString("ガンマグロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンマジャスト() As String
            Get
                Return ResourceManager.GetString("ガンマジャスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガンマロン() As String
            Get
                Return ResourceManager.GetString("ガンマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カンレノ酸カリウム静注() As String
            Get
                Return ResourceManager.GetString("カンレノ酸カリウム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キイトルーダ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("キイトルーダ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キーンス配合注() As String
            Get
                Return ResourceManager.GetString("キーンス配合注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キキョウセッコウ桔梗石膏() As String
            Get
                Return ResourceManager.GetString("キキョウセッコウ桔梗石膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キキョウトウ桔梗湯() As String
            Get
                Return ResourceManager.GetString("キキョウトウ桔梗湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キキョウ桔梗() As String
            Get
                Return ResourceManager.GetString("キキョウ桔梗", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キサトロン点眼() As String
            Get
                Return ResourceManager.GetString("キサトロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キサフロール() As String
            Get
                Return ResourceManager.GetString("キサフロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キサラートＬ() As String
            Get
                Return ResourceManager.GetString("キサラートＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キサラタン点眼() As String
            Get
                Return ResourceManager.GetString("キサラタン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キザルチニブ三角() As String
            Get
                Return ResourceManager.GetString("キザルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キザルチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("キザルチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キジツ枳実() As String
            Get
                Return ResourceManager.GetString("キジツ枳実", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キシナホ酸サルメテロール() As String
            Get
                Return ResourceManager.GetString("キシナホ酸サルメテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キシリトール注() As String
            Get
                Return ResourceManager.GetString("キシリトール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キシレステシンA注射液() As String
            Get
                Return ResourceManager.GetString("キシレステシンA注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キシロカイン() As String
            Get
                Return ResourceManager.GetString("キシロカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キシロカイン注() As String
            Get
                Return ResourceManager.GetString("キシロカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キシロカイン点眼液() As String
            Get
                Return ResourceManager.GetString("キシロカイン点眼液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キソラミン() As String
            Get
                Return ResourceManager.GetString("キソラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キッカルジン() As String
            Get
                Return ResourceManager.GetString("キッカルジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キッカ菊花() As String
            Get
                Return ResourceManager.GetString("キッカ菊花", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キックリン() As String
            Get
                Return ResourceManager.GetString("キックリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キッピ橘皮() As String
            Get
                Return ResourceManager.GetString("キッピ橘皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キドパレン輸液() As String
            Get
                Return ResourceManager.GetString("キドパレン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キドミン輸液() As String
            Get
                Return ResourceManager.GetString("キドミン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キナプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("キナプリル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キナルドース() As String
            Get
                Return ResourceManager.GetString("キナルドース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キニーネ塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("キニーネ塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キニジン硫酸塩() As String
            Get
                Return ResourceManager.GetString("キニジン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キニジン硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("キニジン硫酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キネアドール() As String
            Get
                Return ResourceManager.GetString("キネアドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キネグルコ() As String
            Get
                Return ResourceManager.GetString("キネグルコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キネスタット() As String
            Get
                Return ResourceManager.GetString("キネスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キネダック() As String
            Get
                Return ResourceManager.GetString("キネダック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キネックス() As String
            Get
                Return ResourceManager.GetString("キネックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キネルダー() As String
            Get
                Return ResourceManager.GetString("キネルダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キヒトウ帰脾湯() As String
            Get
                Return ResourceManager.GetString("キヒトウ帰脾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギブラーリ皮下注() As String
            Get
                Return ResourceManager.GetString("ギブラーリ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キプレス() As String
            Get
                Return ResourceManager.GetString("キプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギボシランナトリウム() As String
            Get
                Return ResourceManager.GetString("ギボシランナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギボンズ() As String
            Get
                Return ResourceManager.GetString("ギボンズ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キモタブＳ() As String
            Get
                Return ResourceManager.GetString("キモタブＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キモタブ配合() As String
            Get
                Return ResourceManager.GetString("キモタブ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キャップバックス筋注() As String
            Get
                Return ResourceManager.GetString("キャップバックス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギャバロン() As String
            Get
                Return ResourceManager.GetString("ギャバロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギャバロン髄注() As String
            Get
                Return ResourceManager.GetString("ギャバロン髄注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キャブピリン配合() As String
            Get
                Return ResourceManager.GetString("キャブピリン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キャベジンＵコーワ() As String
            Get
                Return ResourceManager.GetString("キャベジンＵコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キャルマック() As String
            Get
                Return ResourceManager.GetString("キャルマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キューカル() As String
            Get
                Return ResourceManager.GetString("キューカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュウキキョウガイトウ芎帰膠艾湯() As String
            Get
                Return ResourceManager.GetString("キュウキキョウガイトウ芎帰膠艾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュウキチョウケツイン芎帰調血飲() As String
            Get
                Return ResourceManager.GetString("キュウキチョウケツイン芎帰調血飲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュウパップＭ() As String
            Get
                Return ResourceManager.GetString("キュウパップＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュービトル皮下注() As String
            Get
                Return ResourceManager.GetString("キュービトル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュウメート() As String
            Get
                Return ResourceManager.GetString("キュウメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュバールエアゾール() As String
            Get
                Return ResourceManager.GetString("キュバールエアゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キュビシン静注() As String
            Get
                Return ResourceManager.GetString("キュビシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョウカツ羌活() As String
            Get
                Return ResourceManager.GetString("キョウカツ羌活", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョウニン杏仁() As String
            Get
                Return ResourceManager.GetString("キョウニン杏仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョウニン水() As String
            Get
                Return ResourceManager.GetString("キョウニン水", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョウベリン() As String
            Get
                Return ResourceManager.GetString("キョウベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョーフィリン静注() As String
            Get
                Return ResourceManager.GetString("キョーフィリン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョーリンＡＰ２配合() As String
            Get
                Return ResourceManager.GetString("キョーリンＡＰ２配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キョワクロン() As String
            Get
                Return ResourceManager.GetString("キョワクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キランガ() As String
            Get
                Return ResourceManager.GetString("キランガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギリアデル脳内留置用三角() As String
            Get
                Return ResourceManager.GetString("ギリアデル脳内留置用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キリガミール点鼻() As String
            Get
                Return ResourceManager.GetString("キリガミール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キリット注() As String
            Get
                Return ResourceManager.GetString("キリット注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギルテリチニブフマル酸塩三角() As String
            Get
                Return ResourceManager.GetString("ギルテリチニブフマル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キロサイド注三角() As String
            Get
                Return ResourceManager.GetString("キロサイド注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ギンギョウサン銀翹散() As String
            Get
                Return ResourceManager.GetString("ギンギョウサン銀翹散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キングローン軟膏() As String
            Get
                Return ResourceManager.GetString("キングローン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キンダベート軟膏() As String
            Get
                Return ResourceManager.GetString("キンダベート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キンダリー() As String
            Get
                Return ResourceManager.GetString("キンダリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キンダリー透析剤() As String
            Get
                Return ResourceManager.GetString("キンダリー透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キンダロンローション() As String
            Get
                Return ResourceManager.GetString("キンダロンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property キンダロン軟膏() As String
            Get
                Return ResourceManager.GetString("キンダロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グアイフェネシン() As String
            Get
                Return ResourceManager.GetString("グアイフェネシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クアゼパム() As String
            Get
                Return ResourceManager.GetString("クアゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クアトロバック皮下注() As String
            Get
                Return ResourceManager.GetString("クアトロバック皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グアナベンズ酢酸塩() As String
            Get
                Return ResourceManager.GetString("グアナベンズ酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クアルソディ髄注() As String
            Get
                Return ResourceManager.GetString("クアルソディ髄注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グアンファシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("グアンファシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クィーブラン() As String
            Get
                Return ResourceManager.GetString("クィーブラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クインスロン() As String
            Get
                Return ResourceManager.GetString("クインスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クイントバック水性懸濁注() As String
            Get
                Return ResourceManager.GetString("クイントバック水性懸濁注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クインプレス() As String
            Get
                Return ResourceManager.GetString("クインプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クインロン() As String
            Get
                Return ResourceManager.GetString("クインロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クービビック() As String
            Get
                Return ResourceManager.GetString("クービビック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グーフィス() As String
            Get
                Return ResourceManager.GetString("グーフィス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クーペラシン() As String
            Get
                Return ResourceManager.GetString("クーペラシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クールウェイ点眼() As String
            Get
                Return ResourceManager.GetString("クールウェイ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クールスパン() As String
            Get
                Return ResourceManager.GetString("クールスパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエストラン() As String
            Get
                Return ResourceManager.GetString("クエストラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエチアピン() As String
            Get
                Return ResourceManager.GetString("クエチアピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエチアピンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("クエチアピンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエンメット配合() As String
            Get
                Return ResourceManager.GetString("クエンメット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸カリウムクエン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("クエン酸カリウムクエン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸クロミフェン() As String
            Get
                Return ResourceManager.GetString("クエン酸クロミフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸ジエチルカルバマジン() As String
            Get
                Return ResourceManager.GetString("クエン酸ジエチルカルバマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸シルデナフィル() As String
            Get
                Return ResourceManager.GetString("クエン酸シルデナフィル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸タモキシフェン三角() As String
            Get
                Return ResourceManager.GetString("クエン酸タモキシフェン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸タンドスピロン() As String
            Get
                Return ResourceManager.GetString("クエン酸タンドスピロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸トレミフェン三角() As String
            Get
                Return ResourceManager.GetString("クエン酸トレミフェン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸フェンタニル三角() As String
            Get
                Return ResourceManager.GetString("クエン酸フェンタニル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸ペントキシベリン() As String
            Get
                Return ResourceManager.GetString("クエン酸ペントキシベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("クエン酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸モサプリド() As String
            Get
                Return ResourceManager.GetString("クエン酸モサプリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸第一鉄Ｎａ() As String
            Get
                Return ResourceManager.GetString("クエン酸第一鉄Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸第一鉄ナトリウム() As String
            Get
                Return ResourceManager.GetString("クエン酸第一鉄ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クエン酸第二鉄水和物() As String
            Get
                Return ResourceManager.GetString("クエン酸第二鉄水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クシセミン() As String
            Get
                Return ResourceManager.GetString("クシセミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クジン苦參() As String
            Get
                Return ResourceManager.GetString("クジン苦參", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グスペリムス塩酸塩() As String
            Get
                Return ResourceManager.GetString("グスペリムス塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グセルクマブ() As String
            Get
                Return ResourceManager.GetString("グセルクマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クックール() As String
            Get
                Return ResourceManager.GetString("クックール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グッドミン() As String
            Get
                Return ResourceManager.GetString("グッドミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クノラミンＬ() As String
            Get
                Return ResourceManager.GetString("クノラミンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クバクロン() As String
            Get
                Return ResourceManager.GetString("クバクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グペリース() As String
            Get
                Return ResourceManager.GetString("グペリース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グマロンチニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("グマロンチニブ水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クミビンロウトウ九味檳榔湯() As String
            Get
                Return ResourceManager.GetString("クミビンロウトウ九味檳榔湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クモロール点眼() As String
            Get
                Return ResourceManager.GetString("クモロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クモロール点鼻() As String
            Get
                Return ResourceManager.GetString("クモロール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラアルファ配合点眼() As String
            Get
                Return ResourceManager.GetString("グラアルファ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クライスリン() As String
            Get
                Return ResourceManager.GetString("クライスリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラウナート() As String
            Get
                Return ResourceManager.GetString("クラウナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラクティブ() As String
            Get
                Return ResourceManager.GetString("グラクティブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラケー() As String
            Get
                Return ResourceManager.GetString("グラケー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラジナ() As String
            Get
                Return ResourceManager.GetString("グラジナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラセプター() As String
            Get
                Return ResourceManager.GetString("グラセプター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラゾセンタンナトリウム注() As String
            Get
                Return ResourceManager.GetString("クラゾセンタンナトリウム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラソパン() As String
            Get
                Return ResourceManager.GetString("クラソパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラゾプレビル水和物() As String
            Get
                Return ResourceManager.GetString("グラゾプレビル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラチラマー酢酸塩() As String
            Get
                Return ResourceManager.GetString("グラチラマー酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラッシュビスタ外用液() As String
            Get
                Return ResourceManager.GetString("グラッシュビスタ外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラドイド() As String
            Get
                Return ResourceManager.GetString("クラドイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラドリビン三角() As String
            Get
                Return ResourceManager.GetString("クラドリビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラナテック点眼() As String
            Get
                Return ResourceManager.GetString("グラナテック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラニセトロン三角() As String
            Get
                Return ResourceManager.GetString("グラニセトロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラニセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("グラニセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラニセトロン静注三角() As String
            Get
                Return ResourceManager.GetString("グラニセトロン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラバモックス配合() As String
            Get
                Return ResourceManager.GetString("クラバモックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラビット() As String
            Get
                Return ResourceManager.GetString("クラビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラビット点滴静注() As String
            Get
                Return ResourceManager.GetString("クラビット点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラビット点眼() As String
            Get
                Return ResourceManager.GetString("クラビット点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラフェデン() As String
            Get
                Return ResourceManager.GetString("クラフェデン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラフォラン注() As String
            Get
                Return ResourceManager.GetString("クラフォラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラマリール() As String
            Get
                Return ResourceManager.GetString("グラマリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラリシッド() As String
            Get
                Return ResourceManager.GetString("クラリシッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラリス() As String
            Get
                Return ResourceManager.GetString("クラリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラリスロマイシン() As String
            Get
                Return ResourceManager.GetString("クラリスロマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラリチン() As String
            Get
                Return ResourceManager.GetString("クラリチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラリチンレディタブ() As String
            Get
                Return ResourceManager.GetString("クラリチンレディタブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラルート() As String
            Get
                Return ResourceManager.GetString("クラルート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラレット() As String
            Get
                Return ResourceManager.GetString("クラレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クラロイシン() As String
            Get
                Return ResourceManager.GetString("クラロイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グランダキシン() As String
            Get
                Return ResourceManager.GetString("グランダキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グランパム() As String
            Get
                Return ResourceManager.GetString("グランパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クランポール() As String
            Get
                Return ResourceManager.GetString("クランポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グラン注() As String
            Get
                Return ResourceManager.GetString("グラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリアクター静注() As String
            Get
                Return ResourceManager.GetString("クリアクター静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリアナール() As String
            Get
                Return ResourceManager.GetString("クリアナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリアミン配合() As String
            Get
                Return ResourceManager.GetString("クリアミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリースビータ皮下注() As String
            Get
                Return ResourceManager.GetString("クリースビータ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリード() As String
            Get
                Return ResourceManager.GetString("クリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリエイト内服() As String
            Get
                Return ResourceManager.GetString("クリエイト内服", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリオスチン() As String
            Get
                Return ResourceManager.GetString("グリオスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリキシバン() As String
            Get
                Return ResourceManager.GetString("クリキシバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリクラジド() As String
            Get
                Return ResourceManager.GetString("グリクラジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリクラミン配合() As String
            Get
                Return ResourceManager.GetString("グリクラミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリクロピラミド() As String
            Get
                Return ResourceManager.GetString("グリクロピラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリコピロニウムトシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("グリコピロニウムトシル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリコピロニウム臭化物() As String
            Get
                Return ResourceManager.GetString("グリコピロニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリコピロニウム臭化物インダカテロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("グリコピロニウム臭化物インダカテロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリコピロニウム臭化物ホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("グリコピロニウム臭化物ホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリコベース軟膏() As String
            Get
                Return ResourceManager.GetString("グリコベース軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリコラン() As String
            Get
                Return ResourceManager.GetString("グリコラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリサンタスパーゼ三角() As String
            Get
                Return ResourceManager.GetString("クリサンタスパーゼ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリジールクリーム() As String
            Get
                Return ResourceManager.GetString("グリジールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリジールスカルプ() As String
            Get
                Return ResourceManager.GetString("グリジールスカルプ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリジール軟膏() As String
            Get
                Return ResourceManager.GetString("グリジール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property クリストファン注() As String
            Get
                Return ResourceManager.GetString("クリストファン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリセオール注() As String
            Get
                Return ResourceManager.GetString("グリセオール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property グリセリン() As String
            Get
                Return ResourceManager.GetString("グリセリン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
