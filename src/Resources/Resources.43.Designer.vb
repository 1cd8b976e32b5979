Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property リボスチン点鼻() As String
            Get
                Return ResourceManager.GetString("リボスチン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポダウン() As String
            Get
                Return ResourceManager.GetString("リポダウン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボトリール() As String
            Get
                Return ResourceManager.GetString("リボトリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポバス() As String
            Get
                Return ResourceManager.GetString("リポバス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポバトール() As String
            Get
                Return ResourceManager.GetString("リポバトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボビス() As String
            Get
                Return ResourceManager.GetString("リボビス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボビックス() As String
            Get
                Return ResourceManager.GetString("リボビックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポブコール() As String
            Get
                Return ResourceManager.GetString("リポブコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボフラビン() As String
            Get
                Return ResourceManager.GetString("リボフラビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボフラビン酪酸エステル() As String
            Get
                Return ResourceManager.GetString("リボフラビン酪酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボフラビン酪酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("リボフラビン酪酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポブロック() As String
            Get
                Return ResourceManager.GetString("リポブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポラＭ() As String
            Get
                Return ResourceManager.GetString("リポラＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リマーク() As String
            Get
                Return ResourceManager.GetString("リマーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リマクタン() As String
            Get
                Return ResourceManager.GetString("リマクタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リマチル() As String
            Get
                Return ResourceManager.GetString("リマチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リマプロストアルファデクス() As String
            Get
                Return ResourceManager.GetString("リマプロストアルファデクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リマルモン() As String
            Get
                Return ResourceManager.GetString("リマルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リムパーザ三角() As String
            Get
                Return ResourceManager.GetString("リムパーザ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リメゲパント硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("リメゲパント硫酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リメタゾン静注() As String
            Get
                Return ResourceManager.GetString("リメタゾン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リメトラーク() As String
            Get
                Return ResourceManager.GetString("リメトラーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リモデリン() As String
            Get
                Return ResourceManager.GetString("リモデリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リモベロン() As String
            Get
                Return ResourceManager.GetString("リモベロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュウアト眼軟膏() As String
            Get
                Return ResourceManager.GetString("リュウアト眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュウガンニク竜眼肉() As String
            Get
                Return ResourceManager.GetString("リュウガンニク竜眼肉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュウコツ竜骨() As String
            Get
                Return ResourceManager.GetString("リュウコツ竜骨", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュウタンシャカントウ竜胆瀉肝湯() As String
            Get
                Return ResourceManager.GetString("リュウタンシャカントウ竜胆瀉肝湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュウタン竜胆() As String
            Get
                Return ResourceManager.GetString("リュウタン竜胆", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュープリン注三角() As String
            Get
                Return ResourceManager.GetString("リュープリン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リュープロレリン酢酸塩注三角() As String
            Get
                Return ResourceManager.GetString("リュープロレリン酢酸塩注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リョウカンキョウミシンゲニントウ苓甘姜味辛夏仁湯() As String
            Get
                Return ResourceManager.GetString("リョウカンキョウミシンゲニントウ苓甘姜味辛夏仁湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リョウキョウジュツカントウ苓姜朮甘湯() As String
            Get
                Return ResourceManager.GetString("リョウキョウジュツカントウ苓姜朮甘湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リョウキョウ良姜() As String
            Get
                Return ResourceManager.GetString("リョウキョウ良姜", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リョウケイジュツカントウ苓桂朮甘湯() As String
            Get
                Return ResourceManager.GetString("リョウケイジュツカントウ苓桂朮甘湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リラグルチド() As String
            Get
                Return ResourceManager.GetString("リラグルチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リラダン() As String
            Get
                Return ResourceManager.GetString("リラダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リラナフタート() As String
            Get
                Return ResourceManager.GetString("リラナフタート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リリーゼン() As String
            Get
                Return ResourceManager.GetString("リリーゼン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リリカ() As String
            Get
                Return ResourceManager.GetString("リリカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リリバー() As String
            Get
                Return ResourceManager.GetString("リリバー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リリフター() As String
            Get
                Return ResourceManager.GetString("リリフター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルゾール() As String
            Get
                Return ResourceManager.GetString("リルゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルテック() As String
            Get
                Return ResourceManager.GetString("リルテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルピビリン() As String
            Get
                Return ResourceManager.GetString("リルピビリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルピビリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("リルピビリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルマザホン塩酸塩() As String
            Get
                Return ResourceManager.GetString("リルマザホン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルマザホン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("リルマザホン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リルミン() As String
            Get
                Return ResourceManager.GetString("リルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リレンザ() As String
            Get
                Return ResourceManager.GetString("リレンザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンヴォック() As String
            Get
                Return ResourceManager.GetString("リンヴォック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンゲリーズ() As String
            Get
                Return ResourceManager.GetString("リンゲリーズ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンコシン() As String
            Get
                Return ResourceManager.GetString("リンコシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンコシン注() As String
            Get
                Return ResourceManager.GetString("リンコシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンコマイシン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("リンコマイシン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンザゴリクスコリン() As String
            Get
                Return ResourceManager.GetString("リンザゴリクスコリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンスパッド点滴静注() As String
            Get
                Return ResourceManager.GetString("リンスパッド点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンゼス() As String
            Get
                Return ResourceManager.GetString("リンゼス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロン() As String
            Get
                Return ResourceManager.GetString("リンデロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロンＤＰ() As String
            Get
                Return ResourceManager.GetString("リンデロンＤＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロンＶ() As String
            Get
                Return ResourceManager.GetString("リンデロンＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロンＶＧ() As String
            Get
                Return ResourceManager.GetString("リンデロンＶＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロン坐剤() As String
            Get
                Return ResourceManager.GetString("リンデロン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロン懸濁注() As String
            Get
                Return ResourceManager.GetString("リンデロン懸濁注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロン注() As String
            Get
                Return ResourceManager.GetString("リンデロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロン点眼() As String
            Get
                Return ResourceManager.GetString("リンデロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンデロン点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("リンデロン点眼点耳点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンドルフ() As String
            Get
                Return ResourceManager.GetString("リンドルフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リントン() As String
            Get
                Return ResourceManager.GetString("リントン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンパック透析剤() As String
            Get
                Return ResourceManager.GetString("リンパック透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンプラール() As String
            Get
                Return ResourceManager.GetString("リンプラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンブレーン() As String
            Get
                Return ResourceManager.GetString("リンブレーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンベタＰＦ眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("リンベタＰＦ眼耳鼻科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リンラキサー() As String
            Get
                Return ResourceManager.GetString("リンラキサー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸エストラムスチンナトリウム三角() As String
            Get
                Return ResourceManager.GetString("リン酸エストラムスチンナトリウム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸オセルタミビル() As String
            Get
                Return ResourceManager.GetString("リン酸オセルタミビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸コデイン() As String
            Get
                Return ResourceManager.GetString("リン酸コデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸シタグリプチン() As String
            Get
                Return ResourceManager.GetString("リン酸シタグリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸ジヒドロコデイン() As String
            Get
                Return ResourceManager.GetString("リン酸ジヒドロコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸ジメモルファン() As String
            Get
                Return ResourceManager.GetString("リン酸ジメモルファン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸デキサメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("リン酸デキサメタゾンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸ピリドキサール() As String
            Get
                Return ResourceManager.GetString("リン酸ピリドキサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸フルダラビン三角() As String
            Get
                Return ResourceManager.GetString("リン酸フルダラビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸ベタメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("リン酸ベタメタゾンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸ベンプロペリン() As String
            Get
                Return ResourceManager.GetString("リン酸ベンプロペリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸二水素ナトリウム一水和物無水リン酸水素二ナトリウム() As String
            Get
                Return ResourceManager.GetString("リン酸二水素ナトリウム一水和物無水リン酸水素二ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リン酸水素カルシウム() As String
            Get
                Return ResourceManager.GetString("リン酸水素カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルアダン() As String
            Get
                Return ResourceManager.GetString("ルアダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルイメニア() As String
            Get
                Return ResourceManager.GetString("ルイメニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルーカス() As String
            Get
                Return ResourceManager.GetString("ルーカス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルーク() As String
            Get
                Return ResourceManager.GetString("ルーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルーフル() As String
            Get
                Return ResourceManager.GetString("ルーフル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルーラン() As String
            Get
                Return ResourceManager.GetString("ルーラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルエストロジェル() As String
            Get
                Return ResourceManager.GetString("ルエストロジェル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルキソリチニブリン酸塩三角() As String
            Get
                Return ResourceManager.GetString("ルキソリチニブリン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルゲオン点眼() As String
            Get
                Return ResourceManager.GetString("ルゲオン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルゲオン点鼻() As String
            Get
                Return ResourceManager.GetString("ルゲオン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルゴール() As String
            Get
                Return ResourceManager.GetString("ルゴール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルコナック爪外用液() As String
            Get
                Return ResourceManager.GetString("ルコナック爪外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルジオミール() As String
            Get
                Return ResourceManager.GetString("ルジオミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルシドリール() As String
            Get
                Return ResourceManager.GetString("ルシドリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルシトン() As String
            Get
                Return ResourceManager.GetString("ルシトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルストロンボパグ() As String
            Get
                Return ResourceManager.GetString("ルストロンボパグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルスパテルセプト() As String
            Get
                Return ResourceManager.GetString("ルスパテルセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルセオグリフロジン水和物() As String
            Get
                Return ResourceManager.GetString("ルセオグリフロジン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルセフィ() As String
            Get
                Return ResourceManager.GetString("ルセフィ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルセンティス硝子体内注() As String
            Get
                Return ResourceManager.GetString("ルセンティス硝子体内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルタテラ静注三角() As String
            Get
                Return ResourceManager.GetString("ルタテラ静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルチアノンＲ() As String
            Get
                Return ResourceManager.GetString("ルチアノンＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルティナス() As String
            Get
                Return ResourceManager.GetString("ルティナス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルテウム膣用() As String
            Get
                Return ResourceManager.GetString("ルテウム膣用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルテオニン() As String
            Get
                Return ResourceManager.GetString("ルテオニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルテジオン配合() As String
            Get
                Return ResourceManager.GetString("ルテジオン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルテスデポー注() As String
            Get
                Return ResourceManager.GetString("ルテスデポー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルテチウムオキソドトレオチド三角() As String
            Get
                Return ResourceManager.GetString("ルテチウムオキソドトレオチド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルテチウムビピボチドテトラキセタン三角() As String
            Get
                Return ResourceManager.GetString("ルテチウムビピボチドテトラキセタン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルトラール() As String
            Get
                Return ResourceManager.GetString("ルトラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルナコール三角() As String
            Get
                Return ResourceManager.GetString("ルナコール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルナシン三角() As String
            Get
                Return ResourceManager.GetString("ルナシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルナプロン() As String
            Get
                Return ResourceManager.GetString("ルナプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルナベル配合() As String
            Get
                Return ResourceManager.GetString("ルナベル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルナポン三角() As String
            Get
                Return ResourceManager.GetString("ルナポン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルネスタ() As String
            Get
                Return ResourceManager.GetString("ルネスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルネトロン() As String
            Get
                Return ResourceManager.GetString("ルネトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルパタジンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("ルパタジンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルパフィン() As String
            Get
                Return ResourceManager.GetString("ルパフィン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルピアール坐剤() As String
            Get
                Return ResourceManager.GetString("ルピアール坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルビプロストン() As String
            Get
                Return ResourceManager.GetString("ルビプロストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルフィナミド() As String
            Get
                Return ResourceManager.GetString("ルフィナミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルプキネス() As String
            Get
                Return ResourceManager.GetString("ルプキネス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルプラック() As String
            Get
                Return ResourceManager.GetString("ルプラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルフレン配合() As String
            Get
                Return ResourceManager.GetString("ルフレン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルポック() As String
            Get
                Return ResourceManager.GetString("ルポック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルボックス() As String
            Get
                Return ResourceManager.GetString("ルボックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルポック点眼() As String
            Get
                Return ResourceManager.GetString("ルポック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルボラボン() As String
            Get
                Return ResourceManager.GetString("ルボラボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルマケラス三角() As String
            Get
                Return ResourceManager.GetString("ルマケラス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルミオス() As String
            Get
                Return ResourceManager.GetString("ルミオス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルミガン点眼() As String
            Get
                Return ResourceManager.GetString("ルミガン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルミセフ皮下注() As String
            Get
                Return ResourceManager.GetString("ルミセフ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルムジェブ注() As String
            Get
                Return ResourceManager.GetString("ルムジェブ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルメンタール() As String
            Get
                Return ResourceManager.GetString("ルメンタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルラシドン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ルラシドン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリオクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("ルリオクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリオクトコグアルファペゴル() As String
            Get
                Return ResourceManager.GetString("ルリオクトコグアルファペゴル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリクールＶＧ軟膏() As String
            Get
                Return ResourceManager.GetString("ルリクールＶＧ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリコナゾール() As String
            Get
                Return ResourceManager.GetString("ルリコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリコン() As String
            Get
                Return ResourceManager.GetString("ルリコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリシン() As String
            Get
                Return ResourceManager.GetString("ルリシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルリッド() As String
            Get
                Return ResourceManager.GetString("ルリッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルンスミオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ルンスミオ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルンスミオ皮下注三角() As String
            Get
                Return ResourceManager.GetString("ルンスミオ皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ルンボン() As String
            Get
                Return ResourceManager.GetString("ルンボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レイアタッツ() As String
            Get
                Return ResourceManager.GetString("レイアタッツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レイナノン() As String
            Get
                Return ResourceManager.GetString("レイナノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レイボー() As String
            Get
                Return ResourceManager.GetString("レイボー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レオバクトン配合() As String
            Get
                Return ResourceManager.GetString("レオバクトン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レカネマブ() As String
            Get
                Return ResourceManager.GetString("レカネマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レカルブリオ配合点滴静注() As String
            Get
                Return ResourceManager.GetString("レカルブリオ配合点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レキサビン() As String
            Get
                Return ResourceManager.GetString("レキサビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レキサルティ() As String
            Get
                Return ResourceManager.GetString("レキサルティ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レキシン() As String
            Get
                Return ResourceManager.GetString("レキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レキソタン() As String
            Get
                Return ResourceManager.GetString("レキソタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レギチーン注射液() As String
            Get
                Return ResourceManager.GetString("レギチーン注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レキップ() As String
            Get
                Return ResourceManager.GetString("レキップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レギュニール腹膜透析液() As String
            Get
                Return ResourceManager.GetString("レギュニール腹膜透析液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクサプロ() As String
            Get
                Return ResourceManager.GetString("レクサプロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクシヴァ() As String
            Get
                Return ResourceManager.GetString("レクシヴァ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクタブル注腸フォーム() As String
            Get
                Return ResourceManager.GetString("レクタブル注腸フォーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクチゾール() As String
            Get
                Return ResourceManager.GetString("レクチゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レグテクト() As String
            Get
                Return ResourceManager.GetString("レグテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクトス() As String
            Get
                Return ResourceManager.GetString("レクトス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクトス注腸() As String
            Get
                Return ResourceManager.GetString("レクトス注腸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レグナイト() As String
            Get
                Return ResourceManager.GetString("レグナイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レグパラ() As String
            Get
                Return ResourceManager.GetString("レグパラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レグパラ三角() As String
            Get
                Return ResourceManager.GetString("レグパラ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レクビオ皮下注() As String
            Get
                Return ResourceManager.GetString("レクビオ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レケンビ点滴静注() As String
            Get
                Return ResourceManager.GetString("レケンビ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レコベル皮下注() As String
            Get
                Return ResourceManager.GetString("レコベル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レゴラフェニブ三角() As String
            Get
                Return ResourceManager.GetString("レゴラフェニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レゴラフェニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("レゴラフェニブ水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レコルク() As String
            Get
                Return ResourceManager.GetString("レコルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レコルク三角() As String
            Get
                Return ResourceManager.GetString("レコルク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レザルタス配合() As String
            Get
                Return ResourceManager.GetString("レザルタス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レジパスビル() As String
            Get
                Return ResourceManager.GetString("レジパスビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスカルミン注() As String
            Get
                Return ResourceManager.GetString("レスカルミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスキュラ点眼() As String
            Get
                Return ResourceManager.GetString("レスキュラ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスタス() As String
            Get
                Return ResourceManager.GetString("レスタス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスタミン() As String
            Get
                Return ResourceManager.GetString("レスタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスタミンＡ() As String
            Get
                Return ResourceManager.GetString("レスタミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスタミンクリーム() As String
            Get
                Return ResourceManager.GetString("レスタミンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスタミンコーワクリーム() As String
            Get
                Return ResourceManager.GetString("レスタミンコーワクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスタミンコーワ錠() As String
            Get
                Return ResourceManager.GetString("レスタミンコーワ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスピア静注経口() As String
            Get
                Return ResourceManager.GetString("レスピア静注経口", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスプレン() As String
            Get
                Return ResourceManager.GetString("レスプレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスポール三角() As String
            Get
                Return ResourceManager.GetString("レスポール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスポリート() As String
            Get
                Return ResourceManager.GetString("レスポリート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスポリックス配合() As String
            Get
                Return ResourceManager.GetString("レスポリックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスミット() As String
            Get
                Return ResourceManager.GetString("レスミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスラート() As String
            Get
                Return ResourceManager.GetString("レスラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レスリン() As String
            Get
                Return ResourceManager.GetString("レスリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レズロック三角() As String
            Get
                Return ResourceManager.GetString("レズロック三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レセプロン() As String
            Get
                Return ResourceManager.GetString("レセプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レセルピン() As String
            Get
                Return ResourceManager.GetString("レセルピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レダコートクリーム() As String
            Get
                Return ResourceManager.GetString("レダコートクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レダコート軟膏() As String
            Get
                Return ResourceManager.GetString("レダコート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レダコート錠() As String
            Get
                Return ResourceManager.GetString("レダコート錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レダマイシン() As String
            Get
                Return ResourceManager.GetString("レダマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レチコラン() As String
            Get
                Return ResourceManager.GetString("レチコラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レチノールパルミチン酸エステル() As String
            Get
                Return ResourceManager.GetString("レチノールパルミチン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レチファンリマブ三角() As String
            Get
                Return ResourceManager.GetString("レチファンリマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レットヴィモ三角() As String
            Get
                Return ResourceManager.GetString("レットヴィモ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レットリット() As String
            Get
                Return ResourceManager.GetString("レットリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レテルモビル() As String
            Get
                Return ResourceManager.GetString("レテルモビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レトラック() As String
            Get
                Return ResourceManager.GetString("レトラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レドルパー() As String
            Get
                Return ResourceManager.GetString("レドルパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レトロゾール三角() As String
            Get
                Return ResourceManager.GetString("レトロゾール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レトロビル() As String
            Get
                Return ResourceManager.GetString("レトロビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナカパビルナトリウム() As String
            Get
                Return ResourceManager.GetString("レナカパビルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナジェル() As String
            Get
                Return ResourceManager.GetString("レナジェル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナデックス() As String
            Get
                Return ResourceManager.GetString("レナデックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナデックス三角() As String
            Get
                Return ResourceManager.GetString("レナデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナピリン() As String
            Get
                Return ResourceManager.GetString("レナピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナリドミド水和物三角() As String
            Get
                Return ResourceManager.GetString("レナリドミド水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナルチン() As String
            Get
                Return ResourceManager.GetString("レナルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レナルチン腸溶() As String
            Get
                Return ResourceManager.GetString("レナルチン腸溶", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レニオリシブリン酸塩() As String
            Get
                Return ResourceManager.GetString("レニオリシブリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レニベース() As String
            Get
                Return ResourceManager.GetString("レニベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レニベーゼ() As String
            Get
                Return ResourceManager.GetString("レニベーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レニメック() As String
            Get
                Return ResourceManager.GetString("レニメック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レノグラスチム() As String
            Get
                Return ResourceManager.GetString("レノグラスチム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レノペント() As String
            Get
                Return ResourceManager.GetString("レノペント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レパーサ皮下注() As String
            Get
                Return ResourceManager.GetString("レパーサ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レパグリニド() As String
            Get
                Return ResourceManager.GetString("レパグリニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レバスダン() As String
            Get
                Return ResourceManager.GetString("レバスダン", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
