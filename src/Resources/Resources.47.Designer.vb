Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property 強力セキール() As String
            Get
                Return ResourceManager.GetString("強力セキール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強力ネオミノファーゲンシー静注() As String
            Get
                Return ResourceManager.GetString("強力ネオミノファーゲンシー静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強力ビスラーゼ末() As String
            Get
                Return ResourceManager.GetString("強力ビスラーゼ末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強力ポステリザン軟膏() As String
            Get
                Return ResourceManager.GetString("強力ポステリザン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 強力レスタミンコーチゾンコーワ軟膏() As String
            Get
                Return ResourceManager.GetString("強力レスタミンコーチゾンコーワ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰トウキ() As String
            Get
                Return ResourceManager.GetString("当帰トウキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰四逆加呉茱萸生姜湯トウキシギャクカゴシュユショウキョウトウ() As String
            Get
                Return ResourceManager.GetString("当帰四逆加呉茱萸生姜湯トウキシギャクカゴシュユショウキョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰建中湯トウキケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("当帰建中湯トウキケンチュウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰湯トウキトウ() As String
            Get
                Return ResourceManager.GetString("当帰湯トウキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰芍薬散トウキシャクヤクサン() As String
            Get
                Return ResourceManager.GetString("当帰芍薬散トウキシャクヤクサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰芍薬散加附子トウキシャクヤクサンカブシ() As String
            Get
                Return ResourceManager.GetString("当帰芍薬散加附子トウキシャクヤクサンカブシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 当帰飲子トウキインシ() As String
            Get
                Return ResourceManager.GetString("当帰飲子トウキインシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 忍冬ニンドウ() As String
            Get
                Return ResourceManager.GetString("忍冬ニンドウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抑肝散ヨクカンサン() As String
            Get
                Return ResourceManager.GetString("抑肝散ヨクカンサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抑肝散加陳皮半夏ヨクカンサンカチンヒハンゲ() As String
            Get
                Return ResourceManager.GetString("抑肝散加陳皮半夏ヨクカンサンカチンヒハンゲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抗Dグロブリン筋注() As String
            Get
                Return ResourceManager.GetString("抗Dグロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抗D人免疫グロブリン筋注() As String
            Get
                Return ResourceManager.GetString("抗D人免疫グロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抗HBs人免疫グロブリン筋注() As String
            Get
                Return ResourceManager.GetString("抗HBs人免疫グロブリン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抗ヒト胸腺細胞ウサギ免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("抗ヒト胸腺細胞ウサギ免疫グロブリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抗ヒト胸腺細胞ウマ免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("抗ヒト胸腺細胞ウマ免疫グロブリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 抱水クロラール() As String
            Get
                Return ResourceManager.GetString("抱水クロラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 排膿散及湯() As String
            Get
                Return ResourceManager.GetString("排膿散及湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 新レシカルボン坐剤() As String
            Get
                Return ResourceManager.GetString("新レシカルボン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 日本脳炎ワクチン() As String
            Get
                Return ResourceManager.GetString("日本脳炎ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 日点ＤＭゾロン点眼() As String
            Get
                Return ResourceManager.GetString("日点ＤＭゾロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 日点ＦＡ点眼() As String
            Get
                Return ResourceManager.GetString("日点ＦＡ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 日点アトロピン点眼() As String
            Get
                Return ResourceManager.GetString("日点アトロピン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 有胞子性乳酸菌() As String
            Get
                Return ResourceManager.GetString("有胞子性乳酸菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 木通モクツウ() As String
            Get
                Return ResourceManager.GetString("木通モクツウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 木防已湯モクボウイトウ() As String
            Get
                Return ResourceManager.GetString("木防已湯モクボウイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 木香モッコウ() As String
            Get
                Return ResourceManager.GetString("木香モッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 杏仁キョウニン() As String
            Get
                Return ResourceManager.GetString("杏仁キョウニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 杜仲トチュウ() As String
            Get
                Return ResourceManager.GetString("杜仲トチュウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 枇杷葉ビワヨウ() As String
            Get
                Return ResourceManager.GetString("枇杷葉ビワヨウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 果糖注() As String
            Get
                Return ResourceManager.GetString("果糖注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 枳実キジツ() As String
            Get
                Return ResourceManager.GetString("枳実キジツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴朴湯サイボクトウ() As String
            Get
                Return ResourceManager.GetString("柴朴湯サイボクトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴胡サイコ() As String
            Get
                Return ResourceManager.GetString("柴胡サイコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴胡加竜骨牡蛎湯サイコカリュウコツボレイトウ() As String
            Get
                Return ResourceManager.GetString("柴胡加竜骨牡蛎湯サイコカリュウコツボレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴胡桂枝乾姜湯サイコケイシカンキョウトウ() As String
            Get
                Return ResourceManager.GetString("柴胡桂枝乾姜湯サイコケイシカンキョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴胡桂枝湯サイコケイシトウ() As String
            Get
                Return ResourceManager.GetString("柴胡桂枝湯サイコケイシトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴胡清肝湯サイコセイカントウ() As String
            Get
                Return ResourceManager.GetString("柴胡清肝湯サイコセイカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴苓湯サイレイトウ() As String
            Get
                Return ResourceManager.GetString("柴苓湯サイレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 柴陥湯サイカントウ() As String
            Get
                Return ResourceManager.GetString("柴陥湯サイカントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 栝楼仁カロニン() As String
            Get
                Return ResourceManager.GetString("栝楼仁カロニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 栝楼根カロコン() As String
            Get
                Return ResourceManager.GetString("栝楼根カロコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝ケイシ() As String
            Get
                Return ResourceManager.GetString("桂枝ケイシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝人参湯ケイシニンジントウ() As String
            Get
                Return ResourceManager.GetString("桂枝人参湯ケイシニンジントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加厚朴杏仁湯ケイシカコウボクキョウニントウ() As String
            Get
                Return ResourceManager.GetString("桂枝加厚朴杏仁湯ケイシカコウボクキョウニントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加朮附湯ケイシカジュツブトウ() As String
            Get
                Return ResourceManager.GetString("桂枝加朮附湯ケイシカジュツブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加竜骨牡蛎湯ケイシカリュウコツボレイトウ() As String
            Get
                Return ResourceManager.GetString("桂枝加竜骨牡蛎湯ケイシカリュウコツボレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加芍薬大黄湯ケイシカシャクヤクダイオウトウ() As String
            Get
                Return ResourceManager.GetString("桂枝加芍薬大黄湯ケイシカシャクヤクダイオウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加芍薬湯ケイシカシャクヤクトウ() As String
            Get
                Return ResourceManager.GetString("桂枝加芍薬湯ケイシカシャクヤクトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加苓朮附湯ケイシカリョウジュツブトウ() As String
            Get
                Return ResourceManager.GetString("桂枝加苓朮附湯ケイシカリョウジュツブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加葛根湯ケイシカカッコントウ() As String
            Get
                Return ResourceManager.GetString("桂枝加葛根湯ケイシカカッコントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝加黄耆湯ケイシカオウギョウトウ() As String
            Get
                Return ResourceManager.GetString("桂枝加黄耆湯ケイシカオウギョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝湯ケイシトウ() As String
            Get
                Return ResourceManager.GetString("桂枝湯ケイシトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝茯苓丸加薏苡仁ケイシブクリョウガンカヨクイニン() As String
            Get
                Return ResourceManager.GetString("桂枝茯苓丸加薏苡仁ケイシブクリョウガンカヨクイニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝茯苓丸料ケイシブクリョウガンリョウ() As String
            Get
                Return ResourceManager.GetString("桂枝茯苓丸料ケイシブクリョウガンリョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂枝茯苓丸料加薏苡仁ケイシブクリョウガンリョウカヨクイニン() As String
            Get
                Return ResourceManager.GetString("桂枝茯苓丸料加薏苡仁ケイシブクリョウガンリョウカヨクイニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂皮ケイヒ() As String
            Get
                Return ResourceManager.GetString("桂皮ケイヒ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂芍知母湯ケイシャクチモトウ() As String
            Get
                Return ResourceManager.GetString("桂芍知母湯ケイシャクチモトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桂麻各半湯ケイマカクハントウ() As String
            Get
                Return ResourceManager.GetString("桂麻各半湯ケイマカクハントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桃仁トウニン() As String
            Get
                Return ResourceManager.GetString("桃仁トウニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桃核承気湯トウカクジョウキトウ() As String
            Get
                Return ResourceManager.GetString("桃核承気湯トウカクジョウキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桑白皮ソウハクヒ() As String
            Get
                Return ResourceManager.GetString("桑白皮ソウハクヒ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桔梗キキョウ() As String
            Get
                Return ResourceManager.GetString("桔梗キキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桔梗湯キキョウトウ() As String
            Get
                Return ResourceManager.GetString("桔梗湯キキョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桔梗石膏キキョウセッコウ() As String
            Get
                Return ResourceManager.GetString("桔梗石膏キキョウセッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桜皮エキス() As String
            Get
                Return ResourceManager.GetString("桜皮エキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 桜皮オウヒ() As String
            Get
                Return ResourceManager.GetString("桜皮オウヒ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 梔子柏皮湯シシハクヒトウ() As String
            Get
                Return ResourceManager.GetString("梔子柏皮湯シシハクヒトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 標準化スギ花粉エキス() As String
            Get
                Return ResourceManager.GetString("標準化スギ花粉エキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 樸樕ボクソク() As String
            Get
                Return ResourceManager.GetString("樸樕ボクソク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 橘皮キッピ() As String
            Get
                Return ResourceManager.GetString("橘皮キッピ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 檳榔子ビンロウジ() As String
            Get
                Return ResourceManager.GetString("檳榔子ビンロウジ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 次没食子酸ビスマス() As String
            Get
                Return ResourceManager.GetString("次没食子酸ビスマス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 次硝酸ビスマス() As String
            Get
                Return ResourceManager.GetString("次硝酸ビスマス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 母乳強化剤() As String
            Get
                Return ResourceManager.GetString("母乳強化剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水溶性アズレン() As String
            Get
                Return ResourceManager.GetString("水溶性アズレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水溶性アズレン含嗽用() As String
            Get
                Return ResourceManager.GetString("水溶性アズレン含嗽用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水溶性ハイドロコートン注() As String
            Get
                Return ResourceManager.GetString("水溶性ハイドロコートン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水溶性プレドニン() As String
            Get
                Return ResourceManager.GetString("水溶性プレドニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水痘ワクチン() As String
            Get
                Return ResourceManager.GetString("水痘ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水痘抗原() As String
            Get
                Return ResourceManager.GetString("水痘抗原", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水酸化アルミニウムゲル水酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("水酸化アルミニウムゲル水酸化マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 水酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("水酸化マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 沈降炭酸カルシウム() As String
            Get
                Return ResourceManager.GetString("沈降炭酸カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 沈降炭酸カルシウムコレカルシフェロール炭酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("沈降炭酸カルシウムコレカルシフェロール炭酸マグネシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 沢瀉タクシャ() As String
            Get
                Return ResourceManager.GetString("沢瀉タクシャ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 治打撲一方ヂダボクイッポウ() As String
            Get
                Return ResourceManager.GetString("治打撲一方ヂダボクイッポウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 治頭瘡一方ヂヅソウイッポウ() As String
            Get
                Return ResourceManager.GetString("治頭瘡一方ヂヅソウイッポウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用GHRP() As String
            Get
                Return ResourceManager.GetString("注射用GHRP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用イホマイド三角() As String
            Get
                Return ResourceManager.GetString("注射用イホマイド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用エフオーワイ() As String
            Get
                Return ResourceManager.GetString("注射用エフオーワイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用エラスポール() As String
            Get
                Return ResourceManager.GetString("注射用エラスポール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用エンドキサン三角() As String
            Get
                Return ResourceManager.GetString("注射用エンドキサン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用サイメリン三角() As String
            Get
                Return ResourceManager.GetString("注射用サイメリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用タゴシッド() As String
            Get
                Return ResourceManager.GetString("注射用タゴシッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用パニマイシン() As String
            Get
                Return ResourceManager.GetString("注射用パニマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用ビクシリン() As String
            Get
                Return ResourceManager.GetString("注射用ビクシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用フィルデシン三角() As String
            Get
                Return ResourceManager.GetString("注射用フィルデシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用フサン() As String
            Get
                Return ResourceManager.GetString("注射用フサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用ペニシリンGカリウム() As String
            Get
                Return ResourceManager.GetString("注射用ペニシリンGカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用メソトレキセート() As String
            Get
                Return ResourceManager.GetString("注射用メソトレキセート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 注射用レザフィリン三角() As String
            Get
                Return ResourceManager.GetString("注射用レザフィリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 浜防風ハマボウフウ() As String
            Get
                Return ResourceManager.GetString("浜防風ハマボウフウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 消風散ショウフウサン() As String
            Get
                Return ResourceManager.GetString("消風散ショウフウサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 液化亜酸化窒素() As String
            Get
                Return ResourceManager.GetString("液化亜酸化窒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 清上防風湯セイジョウボウフウトウ() As String
            Get
                Return ResourceManager.GetString("清上防風湯セイジョウボウフウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 清心蓮子飲セイシンレンシイン() As String
            Get
                Return ResourceManager.GetString("清心蓮子飲セイシンレンシイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 清暑益気湯セイショエッキトウ() As String
            Get
                Return ResourceManager.GetString("清暑益気湯セイショエッキトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 清肺湯セイハイトウ() As String
            Get
                Return ResourceManager.GetString("清肺湯セイハイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 温清飲ウンセイイン() As String
            Get
                Return ResourceManager.GetString("温清飲ウンセイイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 温経湯ウンケイトウ() As String
            Get
                Return ResourceManager.GetString("温経湯ウンケイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 溶性ピロリン酸第二鉄() As String
            Get
                Return ResourceManager.GetString("溶性ピロリン酸第二鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 溶連菌抽出物三角() As String
            Get
                Return ResourceManager.GetString("溶連菌抽出物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 滅菌調整タルク三角() As String
            Get
                Return ResourceManager.GetString("滅菌調整タルク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 滋陰至宝湯ジインシホウトウ() As String
            Get
                Return ResourceManager.GetString("滋陰至宝湯ジインシホウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 滋陰降火湯ジインコウカトウ() As String
            Get
                Return ResourceManager.GetString("滋陰降火湯ジインコウカトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 滑石カッセキ() As String
            Get
                Return ResourceManager.GetString("滑石カッセキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 潤腸湯ジュンチョウトウ() As String
            Get
                Return ResourceManager.GetString("潤腸湯ジュンチョウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 濃グリセリン果糖() As String
            Get
                Return ResourceManager.GetString("濃グリセリン果糖", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 濃厚ブロチンコデイン() As String
            Get
                Return ResourceManager.GetString("濃厚ブロチンコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 濃厚ブロチンコデイン配合() As String
            Get
                Return ResourceManager.GetString("濃厚ブロチンコデイン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炙甘草シャカンゾウ() As String
            Get
                Return ResourceManager.GetString("炙甘草シャカンゾウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炙甘草湯シャカンゾウトウ() As String
            Get
                Return ResourceManager.GetString("炙甘草湯シャカンゾウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炭カル() As String
            Get
                Return ResourceManager.GetString("炭カル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炭酸ランタン() As String
            Get
                Return ResourceManager.GetString("炭酸ランタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炭酸ランタン水和物() As String
            Get
                Return ResourceManager.GetString("炭酸ランタン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炭酸リチウム() As String
            Get
                Return ResourceManager.GetString("炭酸リチウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炭酸水素ナトリウム() As String
            Get
                Return ResourceManager.GetString("炭酸水素ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 炭酸水素ナトリウム無水リン酸二水素ナトリウム() As String
            Get
                Return ResourceManager.GetString("炭酸水素ナトリウム無水リン酸二水素ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 点滴静注用ホスカビル注() As String
            Get
                Return ResourceManager.GetString("点滴静注用ホスカビル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 点眼点鼻用リンデロンＡ() As String
            Get
                Return ResourceManager.GetString("点眼点鼻用リンデロンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 点眼用エリコリＴ() As String
            Get
                Return ResourceManager.GetString("点眼用エリコリＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 無水エタノール() As String
            Get
                Return ResourceManager.GetString("無水エタノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 無水エタノール三角() As String
            Get
                Return ResourceManager.GetString("無水エタノール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 無水カフェイン() As String
            Get
                Return ResourceManager.GetString("無水カフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 無水硫酸ナトリウム硫酸カリウム硫酸マグネシウム水和物() As String
            Get
                Return ResourceManager.GetString("無水硫酸ナトリウム硫酸カリウム硫酸マグネシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 牛膝ゴシツ() As String
            Get
                Return ResourceManager.GetString("牛膝ゴシツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 牛蒡子ゴボウシ() As String
            Get
                Return ResourceManager.GetString("牛蒡子ゴボウシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 牛車腎気丸ゴシャジンキガン() As String
            Get
                Return ResourceManager.GetString("牛車腎気丸ゴシャジンキガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 牡丹皮ボタンピ() As String
            Get
                Return ResourceManager.GetString("牡丹皮ボタンピ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 牡蛎ボレイ() As String
            Get
                Return ResourceManager.GetString("牡蛎ボレイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 狂犬病ワクチン() As String
            Get
                Return ResourceManager.GetString("狂犬病ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 独活ドクカツ() As String
            Get
                Return ResourceManager.GetString("独活ドクカツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 猪苓チョレイ() As String
            Get
                Return ResourceManager.GetString("猪苓チョレイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 猪苓湯チョレイトウ() As String
            Get
                Return ResourceManager.GetString("猪苓湯チョレイトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 猪苓湯合四物湯チョレイトウゴウシモツトウ() As String
            Get
                Return ResourceManager.GetString("猪苓湯合四物湯チョレイトウゴウシモツトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 献血アルブミネート静注() As String
            Get
                Return ResourceManager.GetString("献血アルブミネート静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 献血アルブミン静注() As String
            Get
                Return ResourceManager.GetString("献血アルブミン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 献血ヴェノグロブリンIH静注() As String
            Get
                Return ResourceManager.GetString("献血ヴェノグロブリンIH静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 献血グロベニンⅠ静注() As String
            Get
                Return ResourceManager.GetString("献血グロベニンⅠ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 献血ノンスロン注() As String
            Get
                Return ResourceManager.GetString("献血ノンスロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 献血ベニロンⅠ静注() As String
            Get
                Return ResourceManager.GetString("献血ベニロンⅠ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 球形吸着炭() As String
            Get
                Return ResourceManager.GetString("球形吸着炭", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 甘草カンゾウ() As String
            Get
                Return ResourceManager.GetString("甘草カンゾウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 甘草湯カンゾウトウ() As String
            Get
                Return ResourceManager.GetString("甘草湯カンゾウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 甘麦大棗湯カンバクタイソウトウ() As String
            Get
                Return ResourceManager.GetString("甘麦大棗湯カンバクタイソウトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 生姜ショウキョウ() As String
            Get
                Return ResourceManager.GetString("生姜ショウキョウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 疎経活血湯ソケイカッケツトウ() As String
            Get
                Return ResourceManager.GetString("疎経活血湯ソケイカッケツトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 白朮ビャクジュツ() As String
            Get
                Return ResourceManager.GetString("白朮ビャクジュツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 白色ワセリン() As String
            Get
                Return ResourceManager.GetString("白色ワセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 白芷ビャクシ() As String
            Get
                Return ResourceManager.GetString("白芷ビャクシ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 白虎加人参湯ビャッコカニンジントウ() As String
            Get
                Return ResourceManager.GetString("白虎加人参湯ビャッコカニンジントウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 百合ビャクゴウ() As String
            Get
                Return ResourceManager.GetString("百合ビャクゴウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 百日せきジフテリア破傷風不活性化ポリオヘモフィルスｂ型混合ワクチン() As String
            Get
                Return ResourceManager.GetString("百日せきジフテリア破傷風不活性化ポリオヘモフィルスｂ型混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 百日せきジフテリア破傷風不活性化ポリオ混合ワクチン() As String
            Get
                Return ResourceManager.GetString("百日せきジフテリア破傷風不活性化ポリオ混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 百日せきジフテリア破傷風混合ワクチン() As String
            Get
                Return ResourceManager.GetString("百日せきジフテリア破傷風混合ワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 益母草ヤクモソウ() As String
            Get
                Return ResourceManager.GetString("益母草ヤクモソウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 真武湯シンブトウ() As String
            Get
                Return ResourceManager.GetString("真武湯シンブトウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 眼耳科用リンデロンＡ() As String
            Get
                Return ResourceManager.GetString("眼耳科用リンデロンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 知母チモ() As String
            Get
                Return ResourceManager.GetString("知母チモ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 石膏セッコウ() As String
            Get
                Return ResourceManager.GetString("石膏セッコウ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 破トキ() As String
            Get
                Return ResourceManager.GetString("破トキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 破傷風トキソイド() As String
            Get
                Return ResourceManager.GetString("破傷風トキソイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 破傷風トキソイド結合インフルエンザ菌b型多糖() As String
            Get
                Return ResourceManager.GetString("破傷風トキソイド結合インフルエンザ菌b型多糖", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硝酸イソコナゾール() As String
            Get
                Return ResourceManager.GetString("硝酸イソコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硝酸イソソルビド() As String
            Get
                Return ResourceManager.GetString("硝酸イソソルビド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硝酸エコナゾール() As String
            Get
                Return ResourceManager.GetString("硝酸エコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硝酸オキシコナゾール() As String
            Get
                Return ResourceManager.GetString("硝酸オキシコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硝酸スルコナゾール() As String
            Get
                Return ResourceManager.GetString("硝酸スルコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硝酸ナファゾリン() As String
            Get
                Return ResourceManager.GetString("硝酸ナファゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸Mg補正液() As String
            Get
                Return ResourceManager.GetString("硫酸Mg補正液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸アタザナビル() As String
            Get
                Return ResourceManager.GetString("硫酸アタザナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸アトロピン() As String
            Get
                Return ResourceManager.GetString("硫酸アトロピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸アバカビル() As String
            Get
                Return ResourceManager.GetString("硫酸アバカビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸アルミニウムカリウム水和物タンニン酸() As String
            Get
                Return ResourceManager.GetString("硫酸アルミニウムカリウム水和物タンニン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸イソプロテレノールデキサメタゾン臭化メチルアトロピン() As String
            Get
                Return ResourceManager.GetString("硫酸イソプロテレノールデキサメタゾン臭化メチルアトロピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property 硫酸インジナビルエタノール付加物() As String
            Get
                Return ResourceManager.GetString("硫酸インジナビルエタノール付加物", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
