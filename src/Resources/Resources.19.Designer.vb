Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ケトパミン外用液() As String
            Get
                Return ResourceManager.GetString("ケトパミン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケトプロフェンＸＲ() As String
            Get
                Return ResourceManager.GetString("ケトプロフェンＸＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケトプロフェンテープ() As String
            Get
                Return ResourceManager.GetString("ケトプロフェンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケトプロフェンパップ() As String
            Get
                Return ResourceManager.GetString("ケトプロフェンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケトプロフェン坐剤() As String
            Get
                Return ResourceManager.GetString("ケトプロフェン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケトプロフェン筋注() As String
            Get
                Return ResourceManager.GetString("ケトプロフェン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケトブン() As String
            Get
                Return ResourceManager.GetString("ケトブン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケナコルトＡ() As String
            Get
                Return ResourceManager.GetString("ケナコルトＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケナコルトＡＧ() As String
            Get
                Return ResourceManager.GetString("ケナコルトＡＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケナログ口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("ケナログ口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケノデオキシコール酸() As String
            Get
                Return ResourceManager.GetString("ケノデオキシコール酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケパクルＬ() As String
            Get
                Return ResourceManager.GetString("ケパクルＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲファニール() As String
            Get
                Return ResourceManager.GetString("ゲファニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲファルト() As String
            Get
                Return ResourceManager.GetString("ゲファルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲファルナート() As String
            Get
                Return ResourceManager.GetString("ゲファルナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲフィチニブ三角() As String
            Get
                Return ResourceManager.GetString("ゲフィチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケブザラ() As String
            Get
                Return ResourceManager.GetString("ケブザラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケフナン() As String
            Get
                Return ResourceManager.GetString("ケフナン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケフポリン() As String
            Get
                Return ResourceManager.GetString("ケフポリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケフラール() As String
            Get
                Return ResourceManager.GetString("ケフラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケフレックス() As String
            Get
                Return ResourceManager.GetString("ケフレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲムシタビン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ゲムシタビン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲムツズマブオゾガマイシン三角() As String
            Get
                Return ResourceManager.GetString("ゲムツズマブオゾガマイシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲメプロスト() As String
            Get
                Return ResourceManager.GetString("ゲメプロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケラチナミンコーワクリーム() As String
            Get
                Return ResourceManager.GetString("ケラチナミンコーワクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケラチナミンコーワ軟膏() As String
            Get
                Return ResourceManager.GetString("ケラチナミンコーワ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケラベンス軟膏() As String
            Get
                Return ResourceManager.GetString("ケラベンス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケリグロール() As String
            Get
                Return ResourceManager.GetString("ケリグロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケルガー() As String
            Get
                Return ResourceManager.GetString("ケルガー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲルナート() As String
            Get
                Return ResourceManager.GetString("ゲルナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケルナック() As String
            Get
                Return ResourceManager.GetString("ケルナック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケルロング() As String
            Get
                Return ResourceManager.GetString("ケルロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケレンディア() As String
            Get
                Return ResourceManager.GetString("ケレンディア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタシン注() As String
            Get
                Return ResourceManager.GetString("ゲンタシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタシン軟膏() As String
            Get
                Return ResourceManager.GetString("ゲンタシン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタマイシン点眼() As String
            Get
                Return ResourceManager.GetString("ゲンタマイシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ゲンタマイシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("ゲンタマイシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタマイシン硫酸塩点眼() As String
            Get
                Return ResourceManager.GetString("ゲンタマイシン硫酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタマイシン硫酸塩軟膏() As String
            Get
                Return ResourceManager.GetString("ゲンタマイシン硫酸塩軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンタロール点眼() As String
            Get
                Return ResourceManager.GetString("ゲンタロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケンタン() As String
            Get
                Return ResourceManager.GetString("ケンタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ケントン() As String
            Get
                Return ResourceManager.GetString("ケントン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゲンボイヤ配合() As String
            Get
                Return ResourceManager.GetString("ゲンボイヤ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コアキシン注() As String
            Get
                Return ResourceManager.GetString("コアキシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コアテック注() As String
            Get
                Return ResourceManager.GetString("コアテック注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コアベータ静注() As String
            Get
                Return ResourceManager.GetString("コアベータ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウイ膠飴() As String
            Get
                Return ResourceManager.GetString("コウイ膠飴", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウカ紅花() As String
            Get
                Return ResourceManager.GetString("コウカ紅花", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウジン紅参() As String
            Get
                Return ResourceManager.GetString("コウジン紅参", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウソサン香蘇散() As String
            Get
                Return ResourceManager.GetString("コウソサン香蘇散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウブシ香附子() As String
            Get
                Return ResourceManager.GetString("コウブシ香附子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウベイ粳米() As String
            Get
                Return ResourceManager.GetString("コウベイ粳米", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウボク厚朴() As String
            Get
                Return ResourceManager.GetString("コウボク厚朴", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コウラセシール() As String
            Get
                Return ResourceManager.GetString("コウラセシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コートリズム() As String
            Get
                Return ResourceManager.GetString("コートリズム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コートリル() As String
            Get
                Return ResourceManager.GetString("コートリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コートロシンZ筋注() As String
            Get
                Return ResourceManager.GetString("コートロシンZ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コートロシン注() As String
            Get
                Return ResourceManager.GetString("コートロシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コートン() As String
            Get
                Return ResourceManager.GetString("コートン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コーパデル() As String
            Get
                Return ResourceManager.GetString("コーパデル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴービック水性懸濁注() As String
            Get
                Return ResourceManager.GetString("ゴービック水性懸濁注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コールタイジン() As String
            Get
                Return ResourceManager.GetString("コールタイジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コールタイジン点鼻() As String
            Get
                Return ResourceManager.GetString("コールタイジン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コール酸() As String
            Get
                Return ResourceManager.GetString("コール酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コカール() As String
            Get
                Return ResourceManager.GetString("コカール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴクミシン() As String
            Get
                Return ResourceManager.GetString("ゴクミシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴコトウ五虎湯() As String
            Get
                Return ResourceManager.GetString("ゴコトウ五虎湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ココナリン() As String
            Get
                Return ResourceManager.GetString("ココナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コサイチル配合() As String
            Get
                Return ResourceManager.GetString("コサイチル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴシツ牛膝() As String
            Get
                Return ResourceManager.GetString("ゴシツ牛膝", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴシャクサン五積散() As String
            Get
                Return ResourceManager.GetString("ゴシャクサン五積散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴシャジンキガン牛車腎気丸() As String
            Get
                Return ResourceManager.GetString("ゴシャジンキガン牛車腎気丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴシュユトウ呉茱萸湯() As String
            Get
                Return ResourceManager.GetString("ゴシュユトウ呉茱萸湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴシュユ呉茱萸() As String
            Get
                Return ResourceManager.GetString("ゴシュユ呉茱萸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コスタイベ筋注() As String
            Get
                Return ResourceManager.GetString("コスタイベ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コスパノン() As String
            Get
                Return ResourceManager.GetString("コスパノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴスペールレバー腸溶() As String
            Get
                Return ResourceManager.GetString("ゴスペールレバー腸溶", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コスメゲン静注三角() As String
            Get
                Return ResourceManager.GetString("コスメゲン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴゼトチド三角() As String
            Get
                Return ResourceManager.GetString("ゴゼトチド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コセルゴ() As String
            Get
                Return ResourceManager.GetString("コセルゴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴセレリン三角() As String
            Get
                Return ResourceManager.GetString("ゴセレリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コセンティクス皮下注() As String
            Get
                Return ResourceManager.GetString("コセンティクス皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コソプトミニ配合点眼() As String
            Get
                Return ResourceManager.GetString("コソプトミニ配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コソプト配合点眼() As String
            Get
                Return ResourceManager.GetString("コソプト配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コディオ配合() As String
            Get
                Return ResourceManager.GetString("コディオ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コデイン() As String
            Get
                Return ResourceManager.GetString("コデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コデインリン酸塩() As String
            Get
                Return ResourceManager.GetString("コデインリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コデインリン酸塩水和物() As String
            Get
                Return ResourceManager.GetString("コデインリン酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コトゾール() As String
            Get
                Return ResourceManager.GetString("コトゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コトブロール() As String
            Get
                Return ResourceManager.GetString("コトブロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コトモール() As String
            Get
                Return ResourceManager.GetString("コトモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴナールエフ皮下注() As String
            Get
                Return ResourceManager.GetString("ゴナールエフ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴナックス皮下注三角() As String
            Get
                Return ResourceManager.GetString("ゴナックス皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴナドレリン酢酸塩() As String
            Get
                Return ResourceManager.GetString("ゴナドレリン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴナトロピン() As String
            Get
                Return ResourceManager.GetString("ゴナトロピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴナトロピン注() As String
            Get
                Return ResourceManager.GetString("ゴナトロピン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴナピュール() As String
            Get
                Return ResourceManager.GetString("ゴナピュール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コナン() As String
            Get
                Return ResourceManager.GetString("コナン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コニール() As String
            Get
                Return ResourceManager.GetString("コニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コニプロス() As String
            Get
                Return ResourceManager.GetString("コニプロス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバールトリイ静注() As String
            Get
                Return ResourceManager.GetString("コバールトリイ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コパキソン皮下注() As String
            Get
                Return ResourceManager.GetString("コパキソン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバクス() As String
            Get
                Return ResourceManager.GetString("コバクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コハク酸シベンゾリン() As String
            Get
                Return ResourceManager.GetString("コハク酸シベンゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コハク酸スマトリプタン() As String
            Get
                Return ResourceManager.GetString("コハク酸スマトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コハク酸ソリフェナシン() As String
            Get
                Return ResourceManager.GetString("コハク酸ソリフェナシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバシル() As String
            Get
                Return ResourceManager.GetString("コバシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コパスター() As String
            Get
                Return ResourceManager.GetString("コパスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバステン() As String
            Get
                Return ResourceManager.GetString("コバステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバスロー() As String
            Get
                Return ResourceManager.GetString("コバスロー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバテンシン() As String
            Get
                Return ResourceManager.GetString("コバテンシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバニフェートＬ() As String
            Get
                Return ResourceManager.GetString("コバニフェートＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバプリル() As String
            Get
                Return ResourceManager.GetString("コバプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバマイド() As String
            Get
                Return ResourceManager.GetString("コバマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバマミド() As String
            Get
                Return ResourceManager.GetString("コバマミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバメタシン() As String
            Get
                Return ResourceManager.GetString("コバメタシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバメチン() As String
            Get
                Return ResourceManager.GetString("コバメチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバラートＬ() As String
            Get
                Return ResourceManager.GetString("コバラートＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバラム点眼() As String
            Get
                Return ResourceManager.GetString("コバラム点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバルタミンＳ() As String
            Get
                Return ResourceManager.GetString("コバルタミンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバルノン() As String
            Get
                Return ResourceManager.GetString("コバルノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバルファ() As String
            Get
                Return ResourceManager.GetString("コバルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバレノール() As String
            Get
                Return ResourceManager.GetString("コバレノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバロキニン() As String
            Get
                Return ResourceManager.GetString("コバロキニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コバンダキシン() As String
            Get
                Return ResourceManager.GetString("コバンダキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コブゴーズ筋注() As String
            Get
                Return ResourceManager.GetString("コブゴーズ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コフチミ() As String
            Get
                Return ResourceManager.GetString("コフチミ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コフデニンＡ() As String
            Get
                Return ResourceManager.GetString("コフデニンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コフノール() As String
            Get
                Return ResourceManager.GetString("コフノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コフメジン() As String
            Get
                Return ResourceManager.GetString("コフメジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コペガス() As String
            Get
                Return ResourceManager.GetString("コペガス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コベニール配合() As String
            Get
                Return ResourceManager.GetString("コベニール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴボウシ牛蒡子() As String
            Get
                Return ResourceManager.GetString("ゴボウシ牛蒡子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コポネント() As String
            Get
                Return ResourceManager.GetString("コポネント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴマ胡麻() As String
            Get
                Return ResourceManager.GetString("ゴマ胡麻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴミシ五味子() As String
            Get
                Return ResourceManager.GetString("ゴミシ五味子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コミナティRTU筋注() As String
            Get
                Return ResourceManager.GetString("コミナティRTU筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コムクロシャンプー() As String
            Get
                Return ResourceManager.GetString("コムクロシャンプー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コムタン() As String
            Get
                Return ResourceManager.GetString("コムタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コムプレラ配合() As String
            Get
                Return ResourceManager.GetString("コムプレラ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コムレクス耳科用() As String
            Get
                Return ResourceManager.GetString("コムレクス耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コメスゲン() As String
            Get
                Return ResourceManager.GetString("コメスゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コメリアンコーワ() As String
            Get
                Return ResourceManager.GetString("コメリアンコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コララン() As String
            Get
                Return ResourceManager.GetString("コララン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コランチル配合() As String
            Get
                Return ResourceManager.GetString("コランチル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリオゴナドトロピンアルファ() As String
            Get
                Return ResourceManager.GetString("コリオゴナドトロピンアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリオパン() As String
            Get
                Return ResourceManager.GetString("コリオパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリクール() As String
            Get
                Return ResourceManager.GetString("コリクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("コリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリスパー() As String
            Get
                Return ResourceManager.GetString("コリスパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリナコール点眼() As String
            Get
                Return ResourceManager.GetString("コリナコール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリネール() As String
            Get
                Return ResourceManager.GetString("コリネール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリフメシンパップ() As String
            Get
                Return ResourceManager.GetString("コリフメシンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリマイＣ点眼() As String
            Get
                Return ResourceManager.GetString("コリマイＣ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリマイシン() As String
            Get
                Return ResourceManager.GetString("コリマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴリムマブ() As String
            Get
                Return ResourceManager.GetString("ゴリムマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴリムマブBS皮下注() As String
            Get
                Return ResourceManager.GetString("ゴリムマブBS皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリリック() As String
            Get
                Return ResourceManager.GetString("コリリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴリンサン五淋散() As String
            Get
                Return ResourceManager.GetString("ゴリンサン五淋散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コリンホール() As String
            Get
                Return ResourceManager.GetString("コリンホール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルスバ静注透析用() As String
            Get
                Return ResourceManager.GetString("コルスバ静注透析用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルタゴン() As String
            Get
                Return ResourceManager.GetString("コルタゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルチコ() As String
            Get
                Return ResourceManager.GetString("コルチコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルチコレリン() As String
            Get
                Return ResourceManager.GetString("コルチコレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルチゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("コルチゾン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルドリン() As String
            Get
                Return ResourceManager.GetString("コルドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルヒチン() As String
            Get
                Return ResourceManager.GetString("コルヒチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルベット() As String
            Get
                Return ResourceManager.GetString("コルベット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コルホルシンダロパート塩酸塩() As String
            Get
                Return ResourceManager.GetString("コルホルシンダロパート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレアジン() As String
            Get
                Return ResourceManager.GetString("コレアジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゴレイサン五苓散() As String
            Get
                Return ResourceManager.GetString("ゴレイサン五苓散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレキサミン() As String
            Get
                Return ResourceManager.GetString("コレキサミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレクチム軟膏() As String
            Get
                Return ResourceManager.GetString("コレクチム軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレスチミド() As String
            Get
                Return ResourceManager.GetString("コレスチミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレスチラミン() As String
            Get
                Return ResourceManager.GetString("コレスチラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレチメント() As String
            Get
                Return ResourceManager.GetString("コレチメント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレバイン() As String
            Get
                Return ResourceManager.GetString("コレバイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレポリＲ() As String
            Get
                Return ResourceManager.GetString("コレポリＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレミナール() As String
            Get
                Return ResourceManager.GetString("コレミナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレリット() As String
            Get
                Return ResourceManager.GetString("コレリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コレンソール() As String
            Get
                Return ResourceManager.GetString("コレンソール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロキノン() As String
            Get
                Return ResourceManager.GetString("コロキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロジレート() As String
            Get
                Return ResourceManager.GetString("コロジレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロナウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("コロナウイルスワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロナモール() As String
            Get
                Return ResourceManager.GetString("コロナモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロネル() As String
            Get
                Return ResourceManager.GetString("コロネル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロヒポナリン() As String
            Get
                Return ResourceManager.GetString("コロヒポナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロヘルサー() As String
            Get
                Return ResourceManager.GetString("コロヘルサー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コロンメン() As String
            Get
                Return ResourceManager.GetString("コロンメン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンクチームＮ配合() As String
            Get
                Return ResourceManager.GetString("コンクチームＮ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンコエイトHT() As String
            Get
                Return ResourceManager.GetString("コンコエイトHT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンサータ() As String
            Get
                Return ResourceManager.GetString("コンサータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンシズマブ() As String
            Get
                Return ResourceManager.GetString("コンシズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンスーベン() As String
            Get
                Return ResourceManager.GetString("コンスーベン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンズール() As String
            Get
                Return ResourceManager.GetString("コンズール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンスーン() As String
            Get
                Return ResourceManager.GetString("コンスーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンスタン() As String
            Get
                Return ResourceManager.GetString("コンスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コントール() As String
            Get
                Return ResourceManager.GetString("コントール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コントミン筋注() As String
            Get
                Return ResourceManager.GetString("コントミン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コントミン糖衣() As String
            Get
                Return ResourceManager.GetString("コントミン糖衣", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドリアーゼ() As String
            Get
                Return ResourceManager.GetString("コンドリアーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドロイチンZ() As String
            Get
                Return ResourceManager.GetString("コンドロイチンZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドロイチン点眼() As String
            Get
                Return ResourceManager.GetString("コンドロイチン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドロイチン硫酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("コンドロイチン硫酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドロイチン硫酸エステルナトリウムサリチル酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("コンドロイチン硫酸エステルナトリウムサリチル酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドロンデキサ点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("コンドロンデキサ点眼点耳点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンドロン点眼() As String
            Get
                Return ResourceManager.GetString("コンドロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンバントリン() As String
            Get
                Return ResourceManager.GetString("コンバントリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンビビル配合() As String
            Get
                Return ResourceManager.GetString("コンビビル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンファクトF静注() As String
            Get
                Return ResourceManager.GetString("コンファクトF静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンプラビン配合() As String
            Get
                Return ResourceManager.GetString("コンプラビン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンベッククリーム() As String
            Get
                Return ResourceManager.GetString("コンベッククリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンベック軟膏() As String
            Get
                Return ResourceManager.GetString("コンベック軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンベルミン() As String
            Get
                Return ResourceManager.GetString("コンベルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property コンボン() As String
            Get
                Return ResourceManager.GetString("コンボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サーカネッテン() As String
            Get
                Return ResourceManager.GetString("サーカネッテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サーカネッテン配合() As String
            Get
                Return ResourceManager.GetString("サーカネッテン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サークリサ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("サークリサ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サークリンＳ() As String
            Get
                Return ResourceManager.GetString("サークリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サークレチンＳ() As String
            Get
                Return ResourceManager.GetString("サークレチンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザーコリ三角() As String
            Get
                Return ResourceManager.GetString("ザーコリ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サーティカン() As String
            Get
                Return ResourceManager.GetString("サーティカン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サーティカン三角() As String
            Get
                Return ResourceManager.GetString("サーティカン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザーネ() As String
            Get
                Return ResourceManager.GetString("ザーネ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サーバリックス() As String
            Get
                Return ResourceManager.GetString("サーバリックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サーファクテン気管注入用() As String
            Get
                Return ResourceManager.GetString("サーファクテン気管注入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サアミオン() As String
            Get
                Return ResourceManager.GetString("サアミオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サールツー() As String
            Get
                Return ResourceManager.GetString("サールツー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザイアジェン() As String
            Get
                Return ResourceManager.GetString("ザイアジェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイカントウ柴陥湯() As String
            Get
                Return ResourceManager.GetString("サイカントウ柴陥湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイクロジル点眼() As String
            Get
                Return ResourceManager.GetString("サイクロジル点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイクロセリン() As String
            Get
                Return ResourceManager.GetString("サイクロセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイコカリュウコツボレイトウ柴胡加竜骨牡蛎湯() As String
            Get
                Return ResourceManager.GetString("サイコカリュウコツボレイトウ柴胡加竜骨牡蛎湯", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
