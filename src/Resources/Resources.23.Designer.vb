Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '<summary>
        '  Looks up a localized string similar to スルチミン.
        '</summary>
        Friend ReadOnly Property スルチミン() As String
            Get
                Return ResourceManager.GetString("スルチミン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルトプリド塩酸塩.
        '</summary>
        Friend ReadOnly Property スルトプリド塩酸塩() As String
            Get
                Return ResourceManager.GetString("スルトプリド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルピリド.
        '</summary>
        Friend ReadOnly Property スルピリド() As String
            Get
                Return ResourceManager.GetString("スルピリド", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルピリン.
        '</summary>
        Friend ReadOnly Property スルピリン() As String
            Get
                Return ResourceManager.GetString("スルピリン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルピリン水和物.
        '</summary>
        Friend ReadOnly Property スルピリン水和物() As String
            Get
                Return ResourceManager.GetString("スルピリン水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルピリン注.
        '</summary>
        Friend ReadOnly Property スルピリン注() As String
            Get
                Return ResourceManager.GetString("スルピリン注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルファジアジン.
        '</summary>
        Friend ReadOnly Property スルファジアジン() As String
            Get
                Return ResourceManager.GetString("スルファジアジン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルファジアジンパスタ.
        '</summary>
        Friend ReadOnly Property スルファジアジンパスタ() As String
            Get
                Return ResourceManager.GetString("スルファジアジンパスタ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルファジメトキシン.
        '</summary>
        Friend ReadOnly Property スルファジメトキシン() As String
            Get
                Return ResourceManager.GetString("スルファジメトキシン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルファメトキサゾールトリメトプリム.
        '</summary>
        Friend ReadOnly Property スルファメトキサゾールトリメトプリム() As String
            Get
                Return ResourceManager.GetString("スルファメトキサゾールトリメトプリム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルプロチンクリーム.
        '</summary>
        Friend ReadOnly Property スルプロチンクリーム() As String
            Get
                Return ResourceManager.GetString("スルプロチンクリーム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルプロチン軟膏.
        '</summary>
        Friend ReadOnly Property スルプロチン軟膏() As String
            Get
                Return ResourceManager.GetString("スルプロチン軟膏", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルペラゾン静注.
        '</summary>
        Friend ReadOnly Property スルペラゾン静注() As String
            Get
                Return ResourceManager.GetString("スルペラゾン静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スルモンチール.
        '</summary>
        Friend ReadOnly Property スルモンチール() As String
            Get
                Return ResourceManager.GetString("スルモンチール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スレンダムクリーム.
        '</summary>
        Friend ReadOnly Property スレンダムクリーム() As String
            Get
                Return ResourceManager.GetString("スレンダムクリーム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スレンダム軟膏.
        '</summary>
        Friend ReadOnly Property スレンダム軟膏() As String
            Get
                Return ResourceManager.GetString("スレンダム軟膏", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スローケー.
        '</summary>
        Friend ReadOnly Property スローケー() As String
            Get
                Return ResourceManager.GetString("スローケー", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スローハイム.
        '</summary>
        Friend ReadOnly Property スローハイム() As String
            Get
                Return ResourceManager.GetString("スローハイム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スロービッド.
        '</summary>
        Friend ReadOnly Property スロービッド() As String
            Get
                Return ResourceManager.GetString("スロービッド", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スローフィー.
        '</summary>
        Friend ReadOnly Property スローフィー() As String
            Get
                Return ResourceManager.GetString("スローフィー", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スロンタクス.
        '</summary>
        Friend ReadOnly Property スロンタクス() As String
            Get
                Return ResourceManager.GetString("スロンタクス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スロンノンHI注.
        '</summary>
        Friend ReadOnly Property スロンノンHI注() As String
            Get
                Return ResourceManager.GetString("スロンノンHI注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to スンベプラ.
        '</summary>
        Friend ReadOnly Property スンベプラ() As String
            Get
                Return ResourceManager.GetString("スンベプラ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セイジョウボウフウトウ清上防風湯.
        '</summary>
        Friend ReadOnly Property セイジョウボウフウトウ清上防風湯() As String
            Get
                Return ResourceManager.GetString("セイジョウボウフウトウ清上防風湯", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セイショエッキトウ清暑益気湯.
        '</summary>
        Friend ReadOnly Property セイショエッキトウ清暑益気湯() As String
            Get
                Return ResourceManager.GetString("セイショエッキトウ清暑益気湯", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セイシンレンシイン清心蓮子飲.
        '</summary>
        Friend ReadOnly Property セイシンレンシイン清心蓮子飲() As String
            Get
                Return ResourceManager.GetString("セイシンレンシイン清心蓮子飲", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セイハイトウ清肺湯.
        '</summary>
        Friend ReadOnly Property セイハイトウ清肺湯() As String
            Get
                Return ResourceManager.GetString("セイハイトウ清肺湯", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セイブル.
        '</summary>
        Friend ReadOnly Property セイブル() As String
            Get
                Return ResourceManager.GetString("セイブル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼヴァリンイットリウム静注三角.
        '</summary>
        Friend ReadOnly Property ゼヴァリンイットリウム静注三角() As String
            Get
                Return ResourceManager.GetString("ゼヴァリンイットリウム静注三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼヴァリンイリジウム静注三角.
        '</summary>
        Friend ReadOnly Property ゼヴァリンイリジウム静注三角() As String
            Get
                Return ResourceManager.GetString("ゼヴァリンイリジウム静注三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セーブテンス.
        '</summary>
        Friend ReadOnly Property セーブテンス() As String
            Get
                Return ResourceManager.GetString("セーブテンス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セーラジール.
        '</summary>
        Friend ReadOnly Property セーラジール() As String
            Get
                Return ResourceManager.GetString("セーラジール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セエルカム.
        '</summary>
        Friend ReadOnly Property セエルカム() As String
            Get
                Return ResourceManager.GetString("セエルカム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セエルミート.
        '</summary>
        Friend ReadOnly Property セエルミート() As String
            Get
                Return ResourceManager.GetString("セエルミート", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セオアニン.
        '</summary>
        Friend ReadOnly Property セオアニン() As String
            Get
                Return ResourceManager.GetString("セオアニン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セオキシリン.
        '</summary>
        Friend ReadOnly Property セオキシリン() As String
            Get
                Return ResourceManager.GetString("セオキシリン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼオチン.
        '</summary>
        Friend ReadOnly Property ゼオチン() As String
            Get
                Return ResourceManager.GetString("ゼオチン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セオトタック.
        '</summary>
        Friend ReadOnly Property セオトタック() As String
            Get
                Return ResourceManager.GetString("セオトタック", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セオノマール.
        '</summary>
        Friend ReadOnly Property セオノマール() As String
            Get
                Return ResourceManager.GetString("セオノマール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼオマイン注.
        '</summary>
        Friend ReadOnly Property ゼオマイン注() As String
            Get
                Return ResourceManager.GetString("ゼオマイン注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼオマイン筋注.
        '</summary>
        Friend ReadOnly Property ゼオマイン筋注() As String
            Get
                Return ResourceManager.GetString("ゼオマイン筋注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキコデ配合.
        '</summary>
        Friend ReadOnly Property セキコデ配合() As String
            Get
                Return ResourceManager.GetString("セキコデ配合", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキシム.
        '</summary>
        Friend ReadOnly Property セキシム() As String
            Get
                Return ResourceManager.GetString("セキシム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキスパノン.
        '</summary>
        Friend ReadOnly Property セキスパノン() As String
            Get
                Return ResourceManager.GetString("セキスパノン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキソビット.
        '</summary>
        Friend ReadOnly Property セキソビット() As String
            Get
                Return ResourceManager.GetString("セキソビット", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキタール.
        '</summary>
        Friend ReadOnly Property セキタール() As String
            Get
                Return ResourceManager.GetString("セキタール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキトン.
        '</summary>
        Friend ReadOnly Property セキトン() As String
            Get
                Return ResourceManager.GetString("セキトン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキトン点眼.
        '</summary>
        Friend ReadOnly Property セキトン点眼() As String
            Get
                Return ResourceManager.GetString("セキトン点眼", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキトン点鼻.
        '</summary>
        Friend ReadOnly Property セキトン点鼻() As String
            Get
                Return ResourceManager.GetString("セキトン点鼻", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキナリン.
        '</summary>
        Friend ReadOnly Property セキナリン() As String
            Get
                Return ResourceManager.GetString("セキナリン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セキロイド.
        '</summary>
        Friend ReadOnly Property セキロイド() As String
            Get
                Return ResourceManager.GetString("セキロイド", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セクキヌマブ.
        '</summary>
        Friend ReadOnly Property セクキヌマブ() As String
            Get
                Return ResourceManager.GetString("セクキヌマブ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セクタークリーム.
        '</summary>
        Friend ReadOnly Property セクタークリーム() As String
            Get
                Return ResourceManager.GetString("セクタークリーム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セクターゲル.
        '</summary>
        Friend ReadOnly Property セクターゲル() As String
            Get
                Return ResourceManager.GetString("セクターゲル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セクターローション.
        '</summary>
        Friend ReadOnly Property セクターローション() As String
            Get
                Return ResourceManager.GetString("セクターローション", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セクトラール.
        '</summary>
        Friend ReadOnly Property セクトラール() As String
            Get
                Return ResourceManager.GetString("セクトラール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼグミューラー.
        '</summary>
        Friend ReadOnly Property ゼグミューラー() As String
            Get
                Return ResourceManager.GetString("ゼグミューラー", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セクロダン.
        '</summary>
        Friend ReadOnly Property セクロダン() As String
            Get
                Return ResourceManager.GetString("セクロダン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼジューラ三角.
        '</summary>
        Friend ReadOnly Property ゼジューラ三角() As String
            Get
                Return ResourceManager.GetString("ゼジューラ三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セシリノール.
        '</summary>
        Friend ReadOnly Property セシリノール() As String
            Get
                Return ResourceManager.GetString("セシリノール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セスジウム.
        '</summary>
        Friend ReadOnly Property セスジウム() As String
            Get
                Return ResourceManager.GetString("セスジウム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼスタッククリーム.
        '</summary>
        Friend ReadOnly Property ゼスタッククリーム() As String
            Get
                Return ResourceManager.GetString("ゼスタッククリーム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼスタックローション.
        '</summary>
        Friend ReadOnly Property ゼスタックローション() As String
            Get
                Return ResourceManager.GetString("ゼスタックローション", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セスデン.
        '</summary>
        Friend ReadOnly Property セスデン() As String
            Get
                Return ResourceManager.GetString("セスデン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セスデン注.
        '</summary>
        Friend ReadOnly Property セスデン注() As String
            Get
                Return ResourceManager.GetString("セスデン注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼストリル.
        '</summary>
        Friend ReadOnly Property ゼストリル() As String
            Get
                Return ResourceManager.GetString("ゼストリル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼストロミン.
        '</summary>
        Friend ReadOnly Property ゼストロミン() As String
            Get
                Return ResourceManager.GetString("ゼストロミン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セスファルコ.
        '</summary>
        Friend ReadOnly Property セスファルコ() As String
            Get
                Return ResourceManager.GetString("セスファルコ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セスフラン.
        '</summary>
        Friend ReadOnly Property セスフラン() As String
            Get
                Return ResourceManager.GetString("セスフラン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼスラン.
        '</summary>
        Friend ReadOnly Property ゼスラン() As String
            Get
                Return ResourceManager.GetString("ゼスラン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼスン.
        '</summary>
        Friend ReadOnly Property ゼスン() As String
            Get
                Return ResourceManager.GetString("ゼスン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セダガストン配合.
        '</summary>
        Friend ReadOnly Property セダガストン配合() As String
            Get
                Return ResourceManager.GetString("セダガストン配合", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セタネオ点眼.
        '</summary>
        Friend ReadOnly Property セタネオ点眼() As String
            Get
                Return ResourceManager.GetString("セタネオ点眼", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セタプリル.
        '</summary>
        Friend ReadOnly Property セタプリル() As String
            Get
                Return ResourceManager.GetString("セタプリル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼチーア.
        '</summary>
        Friend ReadOnly Property ゼチーア() As String
            Get
                Return ResourceManager.GetString("ゼチーア", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セチプチリンマレイン酸塩.
        '</summary>
        Friend ReadOnly Property セチプチリンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("セチプチリンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セチリジン塩酸塩.
        '</summary>
        Friend ReadOnly Property セチリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("セチリジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セチルピリジニウム塩化物.
        '</summary>
        Friend ReadOnly Property セチルピリジニウム塩化物() As String
            Get
                Return ResourceManager.GetString("セチルピリジニウム塩化物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セチロ配合.
        '</summary>
        Friend ReadOnly Property セチロ配合() As String
            Get
                Return ResourceManager.GetString("セチロ配合", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セツキシマブサロタロカンナトリウム三角.
        '</summary>
        Friend ReadOnly Property セツキシマブサロタロカンナトリウム三角() As String
            Get
                Return ResourceManager.GetString("セツキシマブサロタロカンナトリウム三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セツキシマブ三角.
        '</summary>
        Friend ReadOnly Property セツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("セツキシマブ三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セッコウ石膏.
        '</summary>
        Friend ReadOnly Property セッコウ石膏() As String
            Get
                Return ResourceManager.GetString("セッコウ石膏", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼップバウンド皮下注アテオス.
        '</summary>
        Friend ReadOnly Property ゼップバウンド皮下注アテオス() As String
            Get
                Return ResourceManager.GetString("ゼップバウンド皮下注アテオス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セディール.
        '</summary>
        Friend ReadOnly Property セディール() As String
            Get
                Return ResourceManager.GetString("セディール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セデコパン.
        '</summary>
        Friend ReadOnly Property セデコパン() As String
            Get
                Return ResourceManager.GetString("セデコパン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セトウス.
        '</summary>
        Friend ReadOnly Property セトウス() As String
            Get
                Return ResourceManager.GetString("セトウス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セトチアミン塩酸塩水和物.
        '</summary>
        Friend ReadOnly Property セトチアミン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("セトチアミン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セトラート.
        '</summary>
        Friend ReadOnly Property セトラート() As String
            Get
                Return ResourceManager.GetString("セトラート", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セトラキサート塩酸塩.
        '</summary>
        Friend ReadOnly Property セトラキサート塩酸塩() As String
            Get
                Return ResourceManager.GetString("セトラキサート塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セドリーナ.
        '</summary>
        Friend ReadOnly Property セドリーナ() As String
            Get
                Return ResourceManager.GetString("セドリーナ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セドリプス.
        '</summary>
        Friend ReadOnly Property セドリプス() As String
            Get
                Return ResourceManager.GetString("セドリプス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セトロタイド注.
        '</summary>
        Friend ReadOnly Property セトロタイド注() As String
            Get
                Return ResourceManager.GetString("セトロタイド注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セトロレリクス酢酸塩.
        '</summary>
        Friend ReadOnly Property セトロレリクス酢酸塩() As String
            Get
                Return ResourceManager.GetString("セトロレリクス酢酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セナプリド.
        '</summary>
        Friend ReadOnly Property セナプリド() As String
            Get
                Return ResourceManager.GetString("セナプリド", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セナプロスト.
        '</summary>
        Friend ReadOnly Property セナプロスト() As String
            Get
                Return ResourceManager.GetString("セナプロスト", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セニラン.
        '</summary>
        Friend ReadOnly Property セニラン() As String
            Get
                Return ResourceManager.GetString("セニラン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セニラン坐剤.
        '</summary>
        Friend ReadOnly Property セニラン坐剤() As String
            Get
                Return ResourceManager.GetString("セニラン坐剤", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セネガ.
        '</summary>
        Friend ReadOnly Property セネガ() As String
            Get
                Return ResourceManager.GetString("セネガ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セネバクール.
        '</summary>
        Friend ReadOnly Property セネバクール() As String
            Get
                Return ResourceManager.GetString("セネバクール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セパジピン.
        '</summary>
        Friend ReadOnly Property セパジピン() As String
            Get
                Return ResourceManager.GetString("セパジピン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セパゾン.
        '</summary>
        Friend ReadOnly Property セパゾン() As String
            Get
                Return ResourceManager.GetString("セパゾン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セパミット.
        '</summary>
        Friend ReadOnly Property セパミット() As String
            Get
                Return ResourceManager.GetString("セパミット", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼビアックスローション.
        '</summary>
        Friend ReadOnly Property ゼビアックスローション() As String
            Get
                Return ResourceManager.GetString("ゼビアックスローション", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セピアプテリン.
        '</summary>
        Friend ReadOnly Property セピアプテリン() As String
            Get
                Return ResourceManager.GetString("セピアプテリン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セピエンス.
        '</summary>
        Friend ReadOnly Property セピエンス() As String
            Get
                Return ResourceManager.GetString("セピエンス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セビメリン塩酸塩水和物.
        '</summary>
        Friend ReadOnly Property セビメリン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("セビメリン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼビュディ点滴静注.
        '</summary>
        Friend ReadOnly Property ゼビュディ点滴静注() As String
            Get
                Return ResourceManager.GetString("ゼビュディ点滴静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファクロル.
        '</summary>
        Friend ReadOnly Property セファクロル() As String
            Get
                Return ResourceManager.GetString("セファクロル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファゾリンNa注.
        '</summary>
        Friend ReadOnly Property セファゾリンNa注() As String
            Get
                Return ResourceManager.GetString("セファゾリンNa注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファゾリンナトリウム注.
        '</summary>
        Friend ReadOnly Property セファゾリンナトリウム注() As String
            Get
                Return ResourceManager.GetString("セファゾリンナトリウム注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファドール.
        '</summary>
        Friend ReadOnly Property セファドール() As String
            Get
                Return ResourceManager.GetString("セファドール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファメジンα注.
        '</summary>
        Friend ReadOnly Property セファメジンα注() As String
            Get
                Return ResourceManager.GetString("セファメジンα注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファランチン.
        '</summary>
        Friend ReadOnly Property セファランチン() As String
            Get
                Return ResourceManager.GetString("セファランチン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファランチン注.
        '</summary>
        Friend ReadOnly Property セファランチン注() As String
            Get
                Return ResourceManager.GetString("セファランチン注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファレキシン.
        '</summary>
        Friend ReadOnly Property セファレキシン() As String
            Get
                Return ResourceManager.GetString("セファレキシン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファレックスＳＲ.
        '</summary>
        Friend ReadOnly Property セファレックスＳＲ() As String
            Get
                Return ResourceManager.GetString("セファレックスＳＲ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セファロチンナトリウム.
        '</summary>
        Friend ReadOnly Property セファロチンナトリウム() As String
            Get
                Return ResourceManager.GetString("セファロチンナトリウム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフィーナ.
        '</summary>
        Friend ReadOnly Property セフィーナ() As String
            Get
                Return ResourceManager.GetString("セフィーナ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフィキシム.
        '</summary>
        Friend ReadOnly Property セフィキシム() As String
            Get
                Return ResourceManager.GetString("セフィキシム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼフィックス.
        '</summary>
        Friend ReadOnly Property ゼフィックス() As String
            Get
                Return ResourceManager.GetString("ゼフィックス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフィデロコルトシル酸塩硫酸塩水和物.
        '</summary>
        Friend ReadOnly Property セフィデロコルトシル酸塩硫酸塩水和物() As String
            Get
                Return ResourceManager.GetString("セフィデロコルトシル酸塩硫酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セプーロチン静注.
        '</summary>
        Friend ReadOnly Property セプーロチン静注() As String
            Get
                Return ResourceManager.GetString("セプーロチン静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフェピム塩酸塩静注.
        '</summary>
        Friend ReadOnly Property セフェピム塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("セフェピム塩酸塩静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォセフ静注.
        '</summary>
        Friend ReadOnly Property セフォセフ静注() As String
            Get
                Return ResourceManager.GetString("セフォセフ静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォゾプラン塩酸塩.
        '</summary>
        Friend ReadOnly Property セフォゾプラン塩酸塩() As String
            Get
                Return ResourceManager.GetString("セフォゾプラン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォタキシムナトリウム.
        '</summary>
        Friend ReadOnly Property セフォタキシムナトリウム() As String
            Get
                Return ResourceManager.GetString("セフォタキシムナトリウム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォタックス注.
        '</summary>
        Friend ReadOnly Property セフォタックス注() As String
            Get
                Return ResourceManager.GetString("セフォタックス注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォチアムヘキセチル塩酸塩.
        '</summary>
        Friend ReadOnly Property セフォチアムヘキセチル塩酸塩() As String
            Get
                Return ResourceManager.GetString("セフォチアムヘキセチル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォチアム塩酸塩静注.
        '</summary>
        Friend ReadOnly Property セフォチアム塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("セフォチアム塩酸塩静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォチアム静注.
        '</summary>
        Friend ReadOnly Property セフォチアム静注() As String
            Get
                Return ResourceManager.GetString("セフォチアム静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフォペラゾンナトリウムスルバクタムナトリウム.
        '</summary>
        Friend ReadOnly Property セフォペラゾンナトリウムスルバクタムナトリウム() As String
            Get
                Return ResourceManager.GetString("セフォペラゾンナトリウムスルバクタムナトリウム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフカペンピボキシル塩酸塩.
        '</summary>
        Friend ReadOnly Property セフカペンピボキシル塩酸塩() As String
            Get
                Return ResourceManager.GetString("セフカペンピボキシル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフカペンピボキシル塩酸塩水和物.
        '</summary>
        Friend ReadOnly Property セフカペンピボキシル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("セフカペンピボキシル塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフサン.
        '</summary>
        Friend ReadOnly Property セフサン() As String
            Get
                Return ResourceManager.GetString("セフサン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフジトレンピボキシル.
        '</summary>
        Friend ReadOnly Property セフジトレンピボキシル() As String
            Get
                Return ResourceManager.GetString("セフジトレンピボキシル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフジニル.
        '</summary>
        Friend ReadOnly Property セフジニル() As String
            Get
                Return ResourceManager.GetString("セフジニル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフスパン.
        '</summary>
        Friend ReadOnly Property セフスパン() As String
            Get
                Return ResourceManager.GetString("セフスパン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフゾン.
        '</summary>
        Friend ReadOnly Property セフゾン() As String
            Get
                Return ResourceManager.GetString("セフゾン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフタジジム水和物.
        '</summary>
        Friend ReadOnly Property セフタジジム水和物() As String
            Get
                Return ResourceManager.GetString("セフタジジム水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフタジジム静注.
        '</summary>
        Friend ReadOnly Property セフタジジム静注() As String
            Get
                Return ResourceManager.GetString("セフタジジム静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフタック.
        '</summary>
        Friend ReadOnly Property セフタック() As String
            Get
                Return ResourceManager.GetString("セフタック", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフチゾキシムナトリウム.
        '</summary>
        Friend ReadOnly Property セフチゾキシムナトリウム() As String
            Get
                Return ResourceManager.GetString("セフチゾキシムナトリウム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフチブテン.
        '</summary>
        Friend ReadOnly Property セフチブテン() As String
            Get
                Return ResourceManager.GetString("セフチブテン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフチブテン水和物.
        '</summary>
        Friend ReadOnly Property セフチブテン水和物() As String
            Get
                Return ResourceManager.GetString("セフチブテン水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セブテット.
        '</summary>
        Friend ReadOnly Property セブテット() As String
            Get
                Return ResourceManager.GetString("セブテット", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフテム.
        '</summary>
        Friend ReadOnly Property セフテム() As String
            Get
                Return ResourceManager.GetString("セフテム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフテラムピボキシル.
        '</summary>
        Friend ReadOnly Property セフテラムピボキシル() As String
            Get
                Return ResourceManager.GetString("セフテラムピボキシル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セプトカイン配合注.
        '</summary>
        Friend ReadOnly Property セプトカイン配合注() As String
            Get
                Return ResourceManager.GetString("セプトカイン配合注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフトリアキソンNa静注.
        '</summary>
        Friend ReadOnly Property セフトリアキソンNa静注() As String
            Get
                Return ResourceManager.GetString("セフトリアキソンNa静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフトリアキソンナトリウム水和物.
        '</summary>
        Friend ReadOnly Property セフトリアキソンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("セフトリアキソンナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフトリアキソンナトリウム静注.
        '</summary>
        Friend ReadOnly Property セフトリアキソンナトリウム静注() As String
            Get
                Return ResourceManager.GetString("セフトリアキソンナトリウム静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフトロザン硫酸塩タゾバクタムナトリウム.
        '</summary>
        Friend ReadOnly Property セフトロザン硫酸塩タゾバクタムナトリウム() As String
            Get
                Return ResourceManager.GetString("セフトロザン硫酸塩タゾバクタムナトリウム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼフナート.
        '</summary>
        Friend ReadOnly Property ゼフナート() As String
            Get
                Return ResourceManager.GetString("ゼフナート", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフニール.
        '</summary>
        Friend ReadOnly Property セフニール() As String
            Get
                Return ResourceManager.GetString("セフニール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフパ.
        '</summary>
        Friend ReadOnly Property セフパ() As String
            Get
                Return ResourceManager.GetString("セフパ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフポドキシムプロキセチル.
        '</summary>
        Friend ReadOnly Property セフポドキシムプロキセチル() As String
            Get
                Return ResourceManager.GetString("セフポドキシムプロキセチル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフミノクスナトリウム水和物.
        '</summary>
        Friend ReadOnly Property セフミノクスナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("セフミノクスナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフメタゾールNa静注.
        '</summary>
        Friend ReadOnly Property セフメタゾールNa静注() As String
            Get
                Return ResourceManager.GetString("セフメタゾールNa静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフメタゾールナトリウム静注.
        '</summary>
        Friend ReadOnly Property セフメタゾールナトリウム静注() As String
            Get
                Return ResourceManager.GetString("セフメタゾールナトリウム静注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフメタゾン注.
        '</summary>
        Friend ReadOnly Property セフメタゾン注() As String
            Get
                Return ResourceManager.GetString("セフメタゾン注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフメノキシム塩酸塩.
        '</summary>
        Friend ReadOnly Property セフメノキシム塩酸塩() As String
            Get
                Return ResourceManager.GetString("セフメノキシム塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼプリオン水懸筋注.
        '</summary>
        Friend ReadOnly Property ゼプリオン水懸筋注() As String
            Get
                Return ResourceManager.GetString("ゼプリオン水懸筋注", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セプリノック.
        '</summary>
        Friend ReadOnly Property セプリノック() As String
            Get
                Return ResourceManager.GetString("セプリノック", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セブレチン.
        '</summary>
        Friend ReadOnly Property セブレチン() As String
            Get
                Return ResourceManager.GetString("セブレチン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフロキサジン.
        '</summary>
        Friend ReadOnly Property セフロキサジン() As String
            Get
                Return ResourceManager.GetString("セフロキサジン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフロキサジン水和物.
        '</summary>
        Friend ReadOnly Property セフロキサジン水和物() As String
            Get
                Return ResourceManager.GetString("セフロキサジン水和物", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフロキシムアキセチル.
        '</summary>
        Friend ReadOnly Property セフロキシムアキセチル() As String
            Get
                Return ResourceManager.GetString("セフロキシムアキセチル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフロジール.
        '</summary>
        Friend ReadOnly Property セフロジール() As String
            Get
                Return ResourceManager.GetString("セフロジール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼフロプト.
        '</summary>
        Friend ReadOnly Property ゼフロプト() As String
            Get
                Return ResourceManager.GetString("ゼフロプト", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セプロブロック.
        '</summary>
        Friend ReadOnly Property セプロブロック() As String
            Get
                Return ResourceManager.GetString("セプロブロック", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セフロング.
        '</summary>
        Friend ReadOnly Property セフロング() As String
            Get
                Return ResourceManager.GetString("セフロング", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セブンイーＰ配合.
        '</summary>
        Friend ReadOnly Property セブンイーＰ配合() As String
            Get
                Return ResourceManager.GetString("セブンイーＰ配合", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セペタプロスト.
        '</summary>
        Friend ReadOnly Property セペタプロスト() As String
            Get
                Return ResourceManager.GetString("セペタプロスト", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セベトラルスタット.
        '</summary>
        Friend ReadOnly Property セベトラルスタット() As String
            Get
                Return ResourceManager.GetString("セベトラルスタット", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セベラマー塩酸塩.
        '</summary>
        Friend ReadOnly Property セベラマー塩酸塩() As String
            Get
                Return ResourceManager.GetString("セベラマー塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セベリパーゼアルファ.
        '</summary>
        Friend ReadOnly Property セベリパーゼアルファ() As String
            Get
                Return ResourceManager.GetString("セベリパーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼペリン点眼.
        '</summary>
        Friend ReadOnly Property ゼペリン点眼() As String
            Get
                Return ResourceManager.GetString("ゼペリン点眼", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セポキシム.
        '</summary>
        Friend ReadOnly Property セポキシム() As String
            Get
                Return ResourceManager.GetString("セポキシム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼポジア.
        '</summary>
        Friend ReadOnly Property ゼポジア() As String
            Get
                Return ResourceManager.GetString("ゼポジア", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セボチール.
        '</summary>
        Friend ReadOnly Property セボチール() As String
            Get
                Return ResourceManager.GetString("セボチール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セボフルラン吸入麻酔液.
        '</summary>
        Friend ReadOnly Property セボフルラン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("セボフルラン吸入麻酔液", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セボフレン吸入麻酔液.
        '</summary>
        Friend ReadOnly Property セボフレン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("セボフレン吸入麻酔液", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼポラステープ.
        '</summary>
        Friend ReadOnly Property ゼポラステープ() As String
            Get
                Return ResourceManager.GetString("ゼポラステープ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼポラスパップ.
        '</summary>
        Friend ReadOnly Property ゼポラスパップ() As String
            Get
                Return ResourceManager.GetString("ゼポラスパップ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セマグルチド.
        '</summary>
        Friend ReadOnly Property セマグルチド() As String
            Get
                Return ResourceManager.GetString("セマグルチド", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セミプリマブ三角.
        '</summary>
        Friend ReadOnly Property セミプリマブ三角() As String
            Get
                Return ResourceManager.GetString("セミプリマブ三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼムパック.
        '</summary>
        Friend ReadOnly Property ゼムパック() As String
            Get
                Return ResourceManager.GetString("ゼムパック", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セムブリックス三角.
        '</summary>
        Friend ReadOnly Property セムブリックス三角() As String
            Get
                Return ResourceManager.GetString("セムブリックス三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼムロン.
        '</summary>
        Friend ReadOnly Property ゼムロン() As String
            Get
                Return ResourceManager.GetString("ゼムロン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セラスター.
        '</summary>
        Friend ReadOnly Property セラスター() As String
            Get
                Return ResourceManager.GetString("セラスター", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼラチン.
        '</summary>
        Friend ReadOnly Property ゼラチン() As String
            Get
                Return ResourceManager.GetString("ゼラチン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セラトロダスト.
        '</summary>
        Friend ReadOnly Property セラトロダスト() As String
            Get
                Return ResourceManager.GetString("セラトロダスト", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セラピエース.
        '</summary>
        Friend ReadOnly Property セラピエース() As String
            Get
                Return ResourceManager.GetString("セラピエース", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セラピナ配合顆粒.
        '</summary>
        Friend ReadOnly Property セラピナ配合顆粒() As String
            Get
                Return ResourceManager.GetString("セラピナ配合顆粒", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セララ.
        '</summary>
        Friend ReadOnly Property セララ() As String
            Get
                Return ResourceManager.GetString("セララ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セリース.
        '</summary>
        Friend ReadOnly Property セリース() As String
            Get
                Return ResourceManager.GetString("セリース", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セリチニブ三角.
        '</summary>
        Friend ReadOnly Property セリチニブ三角() As String
            Get
                Return ResourceManager.GetString("セリチニブ三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼリット.
        '</summary>
        Friend ReadOnly Property ゼリット() As String
            Get
                Return ResourceManager.GetString("ゼリット", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セリナリート.
        '</summary>
        Friend ReadOnly Property セリナリート() As String
            Get
                Return ResourceManager.GetString("セリナリート", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セリプロロール塩酸塩.
        '</summary>
        Friend ReadOnly Property セリプロロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("セリプロロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セリミック.
        '</summary>
        Friend ReadOnly Property セリミック() As String
            Get
                Return ResourceManager.GetString("セリミック", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セリンクロ.
        '</summary>
        Friend ReadOnly Property セリンクロ() As String
            Get
                Return ResourceManager.GetString("セリンクロ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セループ.
        '</summary>
        Friend ReadOnly Property セループ() As String
            Get
                Return ResourceManager.GetString("セループ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルシン.
        '</summary>
        Friend ReadOnly Property セルシン() As String
            Get
                Return ResourceManager.GetString("セルシン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルシン注射液.
        '</summary>
        Friend ReadOnly Property セルシン注射液() As String
            Get
                Return ResourceManager.GetString("セルシン注射液", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルスクリーム.
        '</summary>
        Friend ReadOnly Property ゼルスクリーム() As String
            Get
                Return ResourceManager.GetString("ゼルスクリーム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルスポット.
        '</summary>
        Friend ReadOnly Property セルスポット() As String
            Get
                Return ResourceManager.GetString("セルスポット", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルス液.
        '</summary>
        Friend ReadOnly Property ゼルス液() As String
            Get
                Return ResourceManager.GetString("ゼルス液", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルセプト.
        '</summary>
        Friend ReadOnly Property セルセプト() As String
            Get
                Return ResourceManager.GetString("セルセプト", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルタッチ.
        '</summary>
        Friend ReadOnly Property セルタッチ() As String
            Get
                Return ResourceManager.GetString("セルタッチ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルチニブメシル酸塩水和物三角.
        '</summary>
        Friend ReadOnly Property ゼルチニブメシル酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("ゼルチニブメシル酸塩水和物三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルテクト.
        '</summary>
        Friend ReadOnly Property セルテクト() As String
            Get
                Return ResourceManager.GetString("セルテクト", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルテプノン.
        '</summary>
        Friend ReadOnly Property セルテプノン() As String
            Get
                Return ResourceManager.GetString("セルテプノン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルトップ.
        '</summary>
        Friend ReadOnly Property セルトップ() As String
            Get
                Return ResourceManager.GetString("セルトップ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルトミド.
        '</summary>
        Friend ReadOnly Property セルトミド() As String
            Get
                Return ResourceManager.GetString("セルトミド", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルトラリン.
        '</summary>
        Friend ReadOnly Property セルトラリン() As String
            Get
                Return ResourceManager.GetString("セルトラリン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルトラリン塩酸塩.
        '</summary>
        Friend ReadOnly Property セルトラリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("セルトラリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルトリズマブペゴル.
        '</summary>
        Friend ReadOnly Property セルトリズマブペゴル() As String
            Get
                Return ResourceManager.GetString("セルトリズマブペゴル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルニチンポーレンエキス.
        '</summary>
        Friend ReadOnly Property セルニチンポーレンエキス() As String
            Get
                Return ResourceManager.GetString("セルニチンポーレンエキス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルニルトン.
        '</summary>
        Friend ReadOnly Property セルニルトン() As String
            Get
                Return ResourceManager.GetString("セルニルトン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルパス.
        '</summary>
        Friend ReadOnly Property セルパス() As String
            Get
                Return ResourceManager.GetString("セルパス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルファミン.
        '</summary>
        Friend ReadOnly Property セルファミン() As String
            Get
                Return ResourceManager.GetString("セルファミン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルフィルム.
        '</summary>
        Friend ReadOnly Property ゼルフィルム() As String
            Get
                Return ResourceManager.GetString("ゼルフィルム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルフォーム.
        '</summary>
        Friend ReadOnly Property ゼルフォーム() As String
            Get
                Return ResourceManager.GetString("ゼルフォーム", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルベックス.
        '</summary>
        Friend ReadOnly Property セルベックス() As String
            Get
                Return ResourceManager.GetString("セルベックス", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルペルカチニブ三角.
        '</summary>
        Friend ReadOnly Property セルペルカチニブ三角() As String
            Get
                Return ResourceManager.GetString("セルペルカチニブ三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルボラフ三角.
        '</summary>
        Friend ReadOnly Property ゼルボラフ三角() As String
            Get
                Return ResourceManager.GetString("ゼルボラフ三角", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルマキール.
        '</summary>
        Friend ReadOnly Property セルマキール() As String
            Get
                Return ResourceManager.GetString("セルマキール", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルマニル.
        '</summary>
        Friend ReadOnly Property セルマニル() As String
            Get
                Return ResourceManager.GetString("セルマニル", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルマレン.
        '</summary>
        Friend ReadOnly Property セルマレン() As String
            Get
                Return ResourceManager.GetString("セルマレン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルメチニブ硫酸塩.
        '</summary>
        Friend ReadOnly Property セルメチニブ硫酸塩() As String
            Get
                Return ResourceManager.GetString("セルメチニブ硫酸塩", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to ゼルヤンツ.
        '</summary>
        Friend ReadOnly Property ゼルヤンツ() As String
            Get
                Return ResourceManager.GetString("ゼルヤンツ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セルリポナーゼアルファ.
        '</summary>
        Friend ReadOnly Property セルリポナーゼアルファ() As String
            Get
                Return ResourceManager.GetString("セルリポナーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セレイドＳ.
        '</summary>
        Friend ReadOnly Property セレイドＳ() As String
            Get
                Return ResourceManager.GetString("セレイドＳ", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セレガスロン.
        '</summary>
        Friend ReadOnly Property セレガスロン() As String
            Get
                Return ResourceManager.GetString("セレガスロン", resourceCulture)
            End Get
        End Property
        
        '<summary>
        '  Looks up a localized string similar to セレカル.
        '</summary>
        Friend ReadOnly Property セレカル() As String
            Get
                Return ResourceManager.GetString("セレカル", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
