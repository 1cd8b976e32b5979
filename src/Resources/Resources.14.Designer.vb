Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to エヌエス配合散.
        '''</summary>
        Friend ReadOnly Property エヌエス配合散() As String
            Get
                Return ResourceManager.GetString("エヌエス配合散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エヌケーエスワン配合三角.
        '''</summary>
        Friend ReadOnly Property エヌケーエスワン配合三角() As String
            Get
                Return ResourceManager.GetString("エヌケーエスワン配合三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エヌジェンラ皮下注.
        '''</summary>
        Friend ReadOnly Property エヌジェンラ皮下注() As String
            Get
                Return ResourceManager.GetString("エヌジェンラ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エヌトレクチニブ三角.
        '''</summary>
        Friend ReadOnly Property エヌトレクチニブ三角() As String
            Get
                Return ResourceManager.GetString("エヌトレクチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エネーボ.
        '''</summary>
        Friend ReadOnly Property エネーボ() As String
            Get
                Return ResourceManager.GetString("エネーボ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エネフリード輸液.
        '''</summary>
        Friend ReadOnly Property エネフリード輸液() As String
            Get
                Return ResourceManager.GetString("エネフリード輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エネルファ.
        '''</summary>
        Friend ReadOnly Property エネルファ() As String
            Get
                Return ResourceManager.GetString("エネルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エネルファ三角.
        '''</summary>
        Friend ReadOnly Property エネルファ三角() As String
            Get
                Return ResourceManager.GetString("エネルファ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エノキサパリン.
        '''</summary>
        Friend ReadOnly Property エノキサパリン() As String
            Get
                Return ResourceManager.GetString("エノキサパリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エノキサパリンナトリウム.
        '''</summary>
        Friend ReadOnly Property エノキサパリンナトリウム() As String
            Get
                Return ResourceManager.GetString("エノキサパリンナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エノシタビン三角.
        '''</summary>
        Friend ReadOnly Property エノシタビン三角() As String
            Get
                Return ResourceManager.GetString("エノシタビン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパキャップソフト.
        '''</summary>
        Friend ReadOnly Property エパキャップソフト() As String
            Get
                Return ResourceManager.GetString("エパキャップソフト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エバシェルド筋注.
        '''</summary>
        Friend ReadOnly Property エバシェルド筋注() As String
            Get
                Return ResourceManager.GetString("エバシェルド筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エバスチン.
        '''</summary>
        Friend ReadOnly Property エバスチン() As String
            Get
                Return ResourceManager.GetString("エバスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エバステル.
        '''</summary>
        Friend ReadOnly Property エバステル() As String
            Get
                Return ResourceManager.GetString("エバステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパタット.
        '''</summary>
        Friend ReadOnly Property エパタット() As String
            Get
                Return ResourceManager.GetString("エパタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エバチコール.
        '''</summary>
        Friend ReadOnly Property エバチコール() As String
            Get
                Return ResourceManager.GetString("エバチコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパデール.
        '''</summary>
        Friend ReadOnly Property エパデール() As String
            Get
                Return ResourceManager.GetString("エパデール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパテッククリーム.
        '''</summary>
        Friend ReadOnly Property エパテッククリーム() As String
            Get
                Return ResourceManager.GetString("エパテッククリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパテックゲル.
        '''</summary>
        Friend ReadOnly Property エパテックゲル() As String
            Get
                Return ResourceManager.GetString("エパテックゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパテックローション.
        '''</summary>
        Friend ReadOnly Property エパテックローション() As String
            Get
                Return ResourceManager.GetString("エパテックローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパテック坐剤.
        '''</summary>
        Friend ReadOnly Property エパテック坐剤() As String
            Get
                Return ResourceManager.GetString("エパテック坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパフィール.
        '''</summary>
        Friend ReadOnly Property エパフィール() As String
            Get
                Return ResourceManager.GetString("エパフィール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エバミール.
        '''</summary>
        Friend ReadOnly Property エバミール() As String
            Get
                Return ResourceManager.GetString("エバミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパラ.
        '''</summary>
        Friend ReadOnly Property エパラ() As String
            Get
                Return ResourceManager.GetString("エパラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパルドース.
        '''</summary>
        Friend ReadOnly Property エパルドース() As String
            Get
                Return ResourceManager.GetString("エパルドース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパルレスタット.
        '''</summary>
        Friend ReadOnly Property エパルレスタット() As String
            Get
                Return ResourceManager.GetString("エパルレスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エパロース.
        '''</summary>
        Friend ReadOnly Property エパロース() As String
            Get
                Return ResourceManager.GetString("エパロース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピカルス配合.
        '''</summary>
        Friend ReadOnly Property エピカルス配合() As String
            Get
                Return ResourceManager.GetString("エピカルス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピサネートＧ配合.
        '''</summary>
        Friend ReadOnly Property エピサネートＧ配合() As String
            Get
                Return ResourceManager.GetString("エピサネートＧ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エビスタ.
        '''</summary>
        Friend ReadOnly Property エビスタ() As String
            Get
                Return ResourceManager.GetString("エビスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピデュオゲル.
        '''</summary>
        Friend ReadOnly Property エピデュオゲル() As String
            Get
                Return ResourceManager.GetString("エピデュオゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エビナクマブ.
        '''</summary>
        Friend ReadOnly Property エビナクマブ() As String
            Get
                Return ResourceManager.GetString("エビナクマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピナジオン.
        '''</summary>
        Friend ReadOnly Property エピナジオン() As String
            Get
                Return ResourceManager.GetString("エピナジオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピナスチン.
        '''</summary>
        Friend ReadOnly Property エピナスチン() As String
            Get
                Return ResourceManager.GetString("エピナスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピナスチン塩酸塩.
        '''</summary>
        Friend ReadOnly Property エピナスチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エピナスチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピビル.
        '''</summary>
        Friend ReadOnly Property エピビル() As String
            Get
                Return ResourceManager.GetString("エピビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エビプロスタット.
        '''</summary>
        Friend ReadOnly Property エビプロスタット() As String
            Get
                Return ResourceManager.GetString("エビプロスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エビプロスタット配合.
        '''</summary>
        Friend ReadOnly Property エビプロスタット配合() As String
            Get
                Return ResourceManager.GetString("エビプロスタット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピペン注.
        '''</summary>
        Friend ReadOnly Property エピペン注() As String
            Get
                Return ResourceManager.GetString("エピペン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピリゾール.
        '''</summary>
        Friend ReadOnly Property エピリゾール() As String
            Get
                Return ResourceManager.GetString("エピリゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピリド配合注歯科用.
        '''</summary>
        Friend ReadOnly Property エピリド配合注歯科用() As String
            Get
                Return ResourceManager.GetString("エピリド配合注歯科用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エビリファイ.
        '''</summary>
        Friend ReadOnly Property エビリファイ() As String
            Get
                Return ResourceManager.GetString("エビリファイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エビリファイ持続性水懸筋注.
        '''</summary>
        Friend ReadOnly Property エビリファイ持続性水懸筋注() As String
            Get
                Return ResourceManager.GetString("エビリファイ持続性水懸筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピルビシン塩酸塩注三角.
        '''</summary>
        Friend ReadOnly Property エピルビシン塩酸塩注三角() As String
            Get
                Return ResourceManager.GetString("エピルビシン塩酸塩注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピレオプチマル.
        '''</summary>
        Friend ReadOnly Property エピレオプチマル() As String
            Get
                Return ResourceManager.GetString("エピレオプチマル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エピレナート.
        '''</summary>
        Friend ReadOnly Property エピレナート() As String
            Get
                Return ResourceManager.GetString("エピレナート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフアネソクトコグアルファ.
        '''</summary>
        Friend ReadOnly Property エフアネソクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("エフアネソクトコグアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エファビレンツ.
        '''</summary>
        Friend ReadOnly Property エファビレンツ() As String
            Get
                Return ResourceManager.GetString("エファビレンツ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフィエント.
        '''</summary>
        Friend ReadOnly Property エフィエント() As String
            Get
                Return ResourceManager.GetString("エフィエント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフィナコナゾール.
        '''</summary>
        Friend ReadOnly Property エフィナコナゾール() As String
            Get
                Return ResourceManager.GetString("エフィナコナゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフェドリン.
        '''</summary>
        Friend ReadOnly Property エフェドリン() As String
            Get
                Return ResourceManager.GetString("エフェドリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフェドリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property エフェドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エフェドリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフォリン.
        '''</summary>
        Friend ReadOnly Property エフォリン() As String
            Get
                Return ResourceManager.GetString("エフォリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフガルチギモドアルファ.
        '''</summary>
        Friend ReadOnly Property エフガルチギモドアルファ() As String
            Get
                Return ResourceManager.GetString("エフガルチギモドアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプカロール.
        '''</summary>
        Friend ReadOnly Property エプカロール() As String
            Get
                Return ResourceManager.GetString("エプカロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプキンリ皮下注三角.
        '''</summary>
        Friend ReadOnly Property エプキンリ皮下注三角() As String
            Get
                Return ResourceManager.GetString("エプキンリ皮下注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプクルーサ配合.
        '''</summary>
        Friend ReadOnly Property エプクルーサ配合() As String
            Get
                Return ResourceManager.GetString("エプクルーサ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプコリタマブ三角.
        '''</summary>
        Friend ReadOnly Property エプコリタマブ三角() As String
            Get
                Return ResourceManager.GetString("エプコリタマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプジコム配合.
        '''</summary>
        Friend ReadOnly Property エプジコム配合() As String
            Get
                Return ResourceManager.GetString("エプジコム配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフズレン.
        '''</summary>
        Friend ReadOnly Property エフズレン() As String
            Get
                Return ResourceManager.GetString("エフズレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプタコグアルファ.
        '''</summary>
        Friend ReadOnly Property エプタコグアルファ() As String
            Get
                Return ResourceManager.GetString("エプタコグアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エブトール.
        '''</summary>
        Friend ReadOnly Property エブトール() As String
            Get
                Return ResourceManager.GetString("エブトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフトレノナコグアルファ.
        '''</summary>
        Friend ReadOnly Property エフトレノナコグアルファ() As String
            Get
                Return ResourceManager.GetString("エフトレノナコグアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフトロン.
        '''</summary>
        Friend ReadOnly Property エフトロン() As String
            Get
                Return ResourceManager.GetString("エフトロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフピー.
        '''</summary>
        Friend ReadOnly Property エフピー() As String
            Get
                Return ResourceManager.GetString("エフピー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフビタジャスト腸溶.
        '''</summary>
        Friend ReadOnly Property エフビタジャスト腸溶() As String
            Get
                Return ResourceManager.GetString("エフビタジャスト腸溶", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフミン.
        '''</summary>
        Friend ReadOnly Property エフミン() As String
            Get
                Return ResourceManager.GetString("エフミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフミン三角.
        '''</summary>
        Friend ReadOnly Property エフミン三角() As String
            Get
                Return ResourceManager.GetString("エフミン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフメノ.
        '''</summary>
        Friend ReadOnly Property エフメノ() As String
            Get
                Return ResourceManager.GetString("エフメノ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプラジノン塩酸塩.
        '''</summary>
        Friend ReadOnly Property エプラジノン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エプラジノン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフラロクトコグアルファ.
        '''</summary>
        Friend ReadOnly Property エフラロクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("エフラロクトコグアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エブランチル.
        '''</summary>
        Friend ReadOnly Property エブランチル() As String
            Get
                Return ResourceManager.GetString("エブランチル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エブリスディ.
        '''</summary>
        Friend ReadOnly Property エブリスディ() As String
            Get
                Return ResourceManager.GetString("エブリスディ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エフルエルダ筋注.
        '''</summary>
        Friend ReadOnly Property エフルエルダ筋注() As String
            Get
                Return ResourceManager.GetString("エフルエルダ筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エプレレノン.
        '''</summary>
        Friend ReadOnly Property エプレレノン() As String
            Get
                Return ResourceManager.GetString("エプレレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エペソ.
        '''</summary>
        Friend ReadOnly Property エペソ() As String
            Get
                Return ResourceManager.GetString("エペソ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エペナルド.
        '''</summary>
        Friend ReadOnly Property エペナルド() As String
            Get
                Return ResourceManager.GetString("エペナルド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エペリゾン塩酸塩.
        '''</summary>
        Friend ReadOnly Property エペリゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エペリゾン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エペリッサー.
        '''</summary>
        Friend ReadOnly Property エペリッサー() As String
            Get
                Return ResourceManager.GetString("エペリッサー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エペリナール.
        '''</summary>
        Friend ReadOnly Property エペリナール() As String
            Get
                Return ResourceManager.GetString("エペリナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エペル.
        '''</summary>
        Friend ReadOnly Property エペル() As String
            Get
                Return ResourceManager.GetString("エペル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エベレンゾ.
        '''</summary>
        Friend ReadOnly Property エベレンゾ() As String
            Get
                Return ResourceManager.GetString("エベレンゾ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エベロリムス.
        '''</summary>
        Friend ReadOnly Property エベロリムス() As String
            Get
                Return ResourceManager.GetString("エベロリムス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エベロリムス三角.
        '''</summary>
        Friend ReadOnly Property エベロリムス三角() As String
            Get
                Return ResourceManager.GetString("エベロリムス三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポエチンアルファ.
        '''</summary>
        Friend ReadOnly Property エポエチンアルファ() As String
            Get
                Return ResourceManager.GetString("エポエチンアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポエチンベータ.
        '''</summary>
        Friend ReadOnly Property エポエチンベータ() As String
            Get
                Return ResourceManager.GetString("エポエチンベータ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポエチンベータペゴル.
        '''</summary>
        Friend ReadOnly Property エポエチンベータペゴル() As String
            Get
                Return ResourceManager.GetString("エポエチンベータペゴル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エボカルセト.
        '''</summary>
        Friend ReadOnly Property エボカルセト() As String
            Get
                Return ResourceManager.GetString("エボカルセト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エホクロン.
        '''</summary>
        Friend ReadOnly Property エホクロン() As String
            Get
                Return ResourceManager.GetString("エホクロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エボザック.
        '''</summary>
        Friend ReadOnly Property エボザック() As String
            Get
                Return ResourceManager.GetString("エボザック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポジン注.
        '''</summary>
        Friend ReadOnly Property エポジン注() As String
            Get
                Return ResourceManager.GetString("エポジン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポス.
        '''</summary>
        Friend ReadOnly Property エポス() As String
            Get
                Return ResourceManager.GetString("エポス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポセリン坐剤.
        '''</summary>
        Friend ReadOnly Property エポセリン坐剤() As String
            Get
                Return ResourceManager.GetString("エポセリン坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エホチール.
        '''</summary>
        Friend ReadOnly Property エホチール() As String
            Get
                Return ResourceManager.GetString("エホチール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エホチール注.
        '''</summary>
        Friend ReadOnly Property エホチール注() As String
            Get
                Return ResourceManager.GetString("エホチール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エホチノン.
        '''</summary>
        Friend ReadOnly Property エホチノン() As String
            Get
                Return ResourceManager.GetString("エホチノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エホニジピン塩酸塩.
        '''</summary>
        Friend ReadOnly Property エホニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エホニジピン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エポプロステノール静注.
        '''</summary>
        Friend ReadOnly Property エポプロステノール静注() As String
            Get
                Return ResourceManager.GetString("エポプロステノール静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エボルトラ点滴静注三角.
        '''</summary>
        Friend ReadOnly Property エボルトラ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("エボルトラ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エボロクマブ.
        '''</summary>
        Friend ReadOnly Property エボロクマブ() As String
            Get
                Return ResourceManager.GetString("エボロクマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エボントン.
        '''</summary>
        Friend ReadOnly Property エボントン() As String
            Get
                Return ResourceManager.GetString("エボントン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エマーゲンＧ.
        '''</summary>
        Friend ReadOnly Property エマーゲンＧ() As String
            Get
                Return ResourceManager.GetString("エマーゲンＧ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エマーゲン含嗽用.
        '''</summary>
        Friend ReadOnly Property エマーゲン含嗽用() As String
            Get
                Return ResourceManager.GetString("エマーゲン含嗽用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エマベリンＬ.
        '''</summary>
        Friend ReadOnly Property エマベリンＬ() As String
            Get
                Return ResourceManager.GetString("エマベリンＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エマルック三角.
        '''</summary>
        Friend ReadOnly Property エマルック三角() As String
            Get
                Return ResourceManager.GetString("エマルック三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エマンダキシン.
        '''</summary>
        Friend ReadOnly Property エマンダキシン() As String
            Get
                Return ResourceManager.GetString("エマンダキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エミシズマブ.
        '''</summary>
        Friend ReadOnly Property エミシズマブ() As String
            Get
                Return ResourceManager.GetString("エミシズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エミレース.
        '''</summary>
        Friend ReadOnly Property エミレース() As String
            Get
                Return ResourceManager.GetString("エミレース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムガルティ皮下注.
        '''</summary>
        Friend ReadOnly Property エムガルティ皮下注() As String
            Get
                Return ResourceManager.GetString("エムガルティ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムトリシタビン.
        '''</summary>
        Friend ReadOnly Property エムトリシタビン() As String
            Get
                Return ResourceManager.GetString("エムトリシタビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムトリシタビンテノホビルアラフェナミドフマル酸塩.
        '''</summary>
        Friend ReadOnly Property エムトリシタビンテノホビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("エムトリシタビンテノホビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムトリシタビンテノホビルジソプロキシルフマル酸塩.
        '''</summary>
        Friend ReadOnly Property エムトリシタビンテノホビルジソプロキシルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("エムトリシタビンテノホビルジソプロキシルフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムトリシタビンテノホビルジソプロキシルフマル酸塩リルピビリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property エムトリシタビンテノホビルジソプロキシルフマル酸塩リルピビリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エムトリシタビンテノホビルジソプロキシルフマル酸塩リルピビリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムトリシタビンフマル酸テノホビルジソプロキシル.
        '''</summary>
        Friend ReadOnly Property エムトリシタビンフマル酸テノホビルジソプロキシル() As String
            Get
                Return ResourceManager.GetString("エムトリシタビンフマル酸テノホビルジソプロキシル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムトリバ.
        '''</summary>
        Friend ReadOnly Property エムトリバ() As String
            Get
                Return ResourceManager.GetString("エムトリバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムネクスパイク筋注.
        '''</summary>
        Friend ReadOnly Property エムネクスパイク筋注() As String
            Get
                Return ResourceManager.GetString("エムネクスパイク筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムパベリ皮下注.
        '''</summary>
        Friend ReadOnly Property エムパベリ皮下注() As String
            Get
                Return ResourceManager.GetString("エムパベリ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムプリシティ点滴静注三角.
        '''</summary>
        Friend ReadOnly Property エムプリシティ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("エムプリシティ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムラ.
        '''</summary>
        Friend ReadOnly Property エムラ() As String
            Get
                Return ResourceManager.GetString("エムラ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エムレスビア筋注.
        '''</summary>
        Friend ReadOnly Property エムレスビア筋注() As String
            Get
                Return ResourceManager.GetString("エムレスビア筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エメダスチンフマル酸塩.
        '''</summary>
        Friend ReadOnly Property エメダスチンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("エメダスチンフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エメラドール.
        '''</summary>
        Friend ReadOnly Property エメラドール() As String
            Get
                Return ResourceManager.GetString("エメラドール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エメロミン.
        '''</summary>
        Friend ReadOnly Property エメロミン() As String
            Get
                Return ResourceManager.GetString("エメロミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エモルファゾン.
        '''</summary>
        Friend ReadOnly Property エモルファゾン() As String
            Get
                Return ResourceManager.GetString("エモルファゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エラスターゼ.
        '''</summary>
        Friend ReadOnly Property エラスターゼ() As String
            Get
                Return ResourceManager.GetString("エラスターゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エラスチーム.
        '''</summary>
        Friend ReadOnly Property エラスチーム() As String
            Get
                Return ResourceManager.GetString("エラスチーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エラダーム.
        '''</summary>
        Friend ReadOnly Property エラダーム() As String
            Get
                Return ResourceManager.GetString("エラダーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エラプレース点滴静注.
        '''</summary>
        Friend ReadOnly Property エラプレース点滴静注() As String
            Get
                Return ResourceManager.GetString("エラプレース点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エラペグアデマーゼ.
        '''</summary>
        Friend ReadOnly Property エラペグアデマーゼ() As String
            Get
                Return ResourceManager.GetString("エラペグアデマーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリーテン.
        '''</summary>
        Friend ReadOnly Property エリーテン() As String
            Get
                Return ResourceManager.GetString("エリーテン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリカナール.
        '''</summary>
        Friend ReadOnly Property エリカナール() As String
            Get
                Return ResourceManager.GetString("エリカナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリキシル.
        '''</summary>
        Friend ReadOnly Property エリキシル() As String
            Get
                Return ResourceManager.GetString("エリキシル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリキュース.
        '''</summary>
        Friend ReadOnly Property エリキュース() As String
            Get
                Return ResourceManager.GetString("エリキュース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリグルスタット酒石酸塩.
        '''</summary>
        Friend ReadOnly Property エリグルスタット酒石酸塩() As String
            Get
                Return ResourceManager.GetString("エリグルスタット酒石酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリコリ眼軟膏Ｔ.
        '''</summary>
        Friend ReadOnly Property エリコリ眼軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("エリコリ眼軟膏Ｔ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリザスカプセル外用.
        '''</summary>
        Friend ReadOnly Property エリザスカプセル外用() As String
            Get
                Return ResourceManager.GetString("エリザスカプセル外用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリザス点鼻粉末噴霧用.
        '''</summary>
        Friend ReadOnly Property エリザス点鼻粉末噴霧用() As String
            Get
                Return ResourceManager.GetString("エリザス点鼻粉末噴霧用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスパン.
        '''</summary>
        Friend ReadOnly Property エリスパン() As String
            Get
                Return ResourceManager.GetString("エリスパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスモン.
        '''</summary>
        Friend ReadOnly Property エリスモン() As String
            Get
                Return ResourceManager.GetString("エリスモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロシンＷ軟膏.
        '''</summary>
        Friend ReadOnly Property エリスロシンＷ軟膏() As String
            Get
                Return ResourceManager.GetString("エリスロシンＷ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロシンＷ顆粒.
        '''</summary>
        Friend ReadOnly Property エリスロシンＷ顆粒() As String
            Get
                Return ResourceManager.GetString("エリスロシンＷ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロシンドライシロップ.
        '''</summary>
        Friend ReadOnly Property エリスロシンドライシロップ() As String
            Get
                Return ResourceManager.GetString("エリスロシンドライシロップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロシン点滴静注.
        '''</summary>
        Friend ReadOnly Property エリスロシン点滴静注() As String
            Get
                Return ResourceManager.GetString("エリスロシン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロシン錠.
        '''</summary>
        Friend ReadOnly Property エリスロシン錠() As String
            Get
                Return ResourceManager.GetString("エリスロシン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロマイシン.
        '''</summary>
        Friend ReadOnly Property エリスロマイシン() As String
            Get
                Return ResourceManager.GetString("エリスロマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロマイシンエチルコハク酸エステル.
        '''</summary>
        Friend ReadOnly Property エリスロマイシンエチルコハク酸エステル() As String
            Get
                Return ResourceManager.GetString("エリスロマイシンエチルコハク酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロマイシンステアリン酸塩.
        '''</summary>
        Friend ReadOnly Property エリスロマイシンステアリン酸塩() As String
            Get
                Return ResourceManager.GetString("エリスロマイシンステアリン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロマイシンラクトビオン酸塩.
        '''</summary>
        Friend ReadOnly Property エリスロマイシンラクトビオン酸塩() As String
            Get
                Return ResourceManager.GetString("エリスロマイシンラクトビオン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリスロマイシンラクトビオン酸塩コリスチンメタンスルホン酸ナトリウム.
        '''</summary>
        Friend ReadOnly Property エリスロマイシンラクトビオン酸塩コリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("エリスロマイシンラクトビオン酸塩コリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリチーム.
        '''</summary>
        Friend ReadOnly Property エリチーム() As String
            Get
                Return ResourceManager.GetString("エリチーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリックス点眼.
        '''</summary>
        Friend ReadOnly Property エリックス点眼() As String
            Get
                Return ResourceManager.GetString("エリックス点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリブリンメシル酸塩三角.
        '''</summary>
        Friend ReadOnly Property エリブリンメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("エリブリンメシル酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリミン.
        '''</summary>
        Friend ReadOnly Property エリミン() As String
            Get
                Return ResourceManager.GetString("エリミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エリル点滴静注.
        '''</summary>
        Friend ReadOnly Property エリル点滴静注() As String
            Get
                Return ResourceManager.GetString("エリル点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルカトニン注.
        '''</summary>
        Friend ReadOnly Property エルカトニン注() As String
            Get
                Return ResourceManager.GetString("エルカトニン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルカルチン.
        '''</summary>
        Friend ReadOnly Property エルカルチン() As String
            Get
                Return ResourceManager.GetString("エルカルチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルカルチンFF静注.
        '''</summary>
        Friend ReadOnly Property エルカルチンFF静注() As String
            Get
                Return ResourceManager.GetString("エルカルチンFF静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルグリル.
        '''</summary>
        Friend ReadOnly Property エルグリル() As String
            Get
                Return ResourceManager.GetString("エルグリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルゴスパオン.
        '''</summary>
        Friend ReadOnly Property エルゴスパオン() As String
            Get
                Return ResourceManager.GetString("エルゴスパオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルゴタミン酒石酸塩無水カフェインイソプロピルアンチピリン.
        '''</summary>
        Friend ReadOnly Property エルゴタミン酒石酸塩無水カフェインイソプロピルアンチピリン() As String
            Get
                Return ResourceManager.GetString("エルゴタミン酒石酸塩無水カフェインイソプロピルアンチピリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルサメット配合.
        '''</summary>
        Friend ReadOnly Property エルサメット配合() As String
            Get
                Return ResourceManager.GetString("エルサメット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルシドクリーム.
        '''</summary>
        Friend ReadOnly Property エルシドクリーム() As String
            Get
                Return ResourceManager.GetString("エルシドクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルシド膣錠.
        '''</summary>
        Friend ReadOnly Property エルシド膣錠() As String
            Get
                Return ResourceManager.GetString("エルシド膣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルシボン.
        '''</summary>
        Friend ReadOnly Property エルシボン() As String
            Get
                Return ResourceManager.GetString("エルシボン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルスプリーＣＡ.
        '''</summary>
        Friend ReadOnly Property エルスプリーＣＡ() As String
            Get
                Return ResourceManager.GetString("エルスプリーＣＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルゾンリス点滴静注三角.
        '''</summary>
        Friend ReadOnly Property エルゾンリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("エルゾンリス点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルタシン軟膏.
        '''</summary>
        Friend ReadOnly Property エルタシン軟膏() As String
            Get
                Return ResourceManager.GetString("エルタシン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルダフィチニブ三角.
        '''</summary>
        Friend ReadOnly Property エルダフィチニブ三角() As String
            Get
                Return ResourceManager.GetString("エルダフィチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルデカルシトール.
        '''</summary>
        Friend ReadOnly Property エルデカルシトール() As String
            Get
                Return ResourceManager.GetString("エルデカルシトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルトロンボパグオラミン.
        '''</summary>
        Friend ReadOnly Property エルトロンボパグオラミン() As String
            Get
                Return ResourceManager.GetString("エルトロンボパグオラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルネオパ輸液.
        '''</summary>
        Friend ReadOnly Property エルネオパ輸液() As String
            Get
                Return ResourceManager.GetString("エルネオパ輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルバスビル.
        '''</summary>
        Friend ReadOnly Property エルバスビル() As String
            Get
                Return ResourceManager.GetString("エルバスビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルビテグラビルコビシスタットエムトリシタビンテホノビルアラフェナミドフマル酸塩.
        '''</summary>
        Friend ReadOnly Property エルビテグラビルコビシスタットエムトリシタビンテホノビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("エルビテグラビルコビシスタットエムトリシタビンテホノビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルビテグラビルコビシスタットエムトリシタビンテホノビルジソプロキシルフマル酸塩.
        '''</summary>
        Friend ReadOnly Property エルビテグラビルコビシスタットエムトリシタビンテホノビルジソプロキシルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("エルビテグラビルコビシスタットエムトリシタビンテホノビルジソプロキシルフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルピナン.
        '''</summary>
        Friend ReadOnly Property エルピナン() As String
            Get
                Return ResourceManager.GetString("エルピナン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルプラット点滴静注三角.
        '''</summary>
        Friend ReadOnly Property エルプラット点滴静注三角() As String
            Get
                Return ResourceManager.GetString("エルプラット点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルメサット.
        '''</summary>
        Friend ReadOnly Property エルメサット() As String
            Get
                Return ResourceManager.GetString("エルメサット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルモナーゼ.
        '''</summary>
        Friend ReadOnly Property エルモナーゼ() As String
            Get
                Return ResourceManager.GetString("エルモナーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルモラン.
        '''</summary>
        Friend ReadOnly Property エルモラン() As String
            Get
                Return ResourceManager.GetString("エルモラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルラナタマブ三角.
        '''</summary>
        Friend ReadOnly Property エルラナタマブ三角() As String
            Get
                Return ResourceManager.GetString("エルラナタマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルレフィオ皮下注.
        '''</summary>
        Friend ReadOnly Property エルレフィオ皮下注() As String
            Get
                Return ResourceManager.GetString("エルレフィオ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルロチニブ三角.
        '''</summary>
        Friend ReadOnly Property エルロチニブ三角() As String
            Get
                Return ResourceManager.GetString("エルロチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エルロチニブ塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property エルロチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("エルロチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレクター点鼻.
        '''</summary>
        Friend ReadOnly Property エレクター点鼻() As String
            Get
                Return ResourceManager.GetString("エレクター点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレトリプタン.
        '''</summary>
        Friend ReadOnly Property エレトリプタン() As String
            Get
                Return ResourceManager.GetString("エレトリプタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレトリプタン臭化水素酸塩.
        '''</summary>
        Friend ReadOnly Property エレトリプタン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("エレトリプタン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレナール.
        '''</summary>
        Friend ReadOnly Property エレナール() As String
            Get
                Return ResourceManager.GetString("エレナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレナント.
        '''</summary>
        Friend ReadOnly Property エレナント() As String
            Get
                Return ResourceManager.GetString("エレナント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレヌマブ.
        '''</summary>
        Friend ReadOnly Property エレヌマブ() As String
            Get
                Return ResourceManager.GetString("エレヌマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレメンミック注.
        '''</summary>
        Friend ReadOnly Property エレメンミック注() As String
            Get
                Return ResourceManager.GetString("エレメンミック注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレルサ.
        '''</summary>
        Friend ReadOnly Property エレルサ() As String
            Get
                Return ResourceManager.GetString("エレルサ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エレンタール配合.
        '''</summary>
        Friend ReadOnly Property エレンタール配合() As String
            Get
                Return ResourceManager.GetString("エレンタール配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エロスルファーゼアルファ.
        '''</summary>
        Friend ReadOnly Property エロスルファーゼアルファ() As String
            Get
                Return ResourceManager.GetString("エロスルファーゼアルファ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エロツズマブ三角.
        '''</summary>
        Friend ReadOnly Property エロツズマブ三角() As String
            Get
                Return ResourceManager.GetString("エロツズマブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エロビキシバット水和物.
        '''</summary>
        Friend ReadOnly Property エロビキシバット水和物() As String
            Get
                Return ResourceManager.GetString("エロビキシバット水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンクラッセエリプタ吸入用.
        '''</summary>
        Friend ReadOnly Property エンクラッセエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("エンクラッセエリプタ吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンゴサク延胡索.
        '''</summary>
        Friend ReadOnly Property エンゴサク延胡索() As String
            Get
                Return ResourceManager.GetString("エンゴサク延胡索", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンコラフェニブ三角.
        '''</summary>
        Friend ReadOnly Property エンコラフェニブ三角() As String
            Get
                Return ResourceManager.GetString("エンコラフェニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンザルタミド三角.
        '''</summary>
        Friend ReadOnly Property エンザルタミド三角() As String
            Get
                Return ResourceManager.GetString("エンザルタミド三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンシェント.
        '''</summary>
        Friend ReadOnly Property エンシェント() As String
            Get
                Return ResourceManager.GetString("エンシェント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンシトレルビルフマル酸塩.
        '''</summary>
        Friend ReadOnly Property エンシトレルビルフマル酸塩() As String
            Get
                Return ResourceManager.GetString("エンシトレルビルフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンシュア.
        '''</summary>
        Friend ReadOnly Property エンシュア() As String
            Get
                Return ResourceManager.GetString("エンシュア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンスプリング皮下注.
        '''</summary>
        Friend ReadOnly Property エンスプリング皮下注() As String
            Get
                Return ResourceManager.GetString("エンスプリング皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンセバック皮下注.
        '''</summary>
        Friend ReadOnly Property エンセバック皮下注() As String
            Get
                Return ResourceManager.GetString("エンセバック皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンセロン.
        '''</summary>
        Friend ReadOnly Property エンセロン() As String
            Get
                Return ResourceManager.GetString("エンセロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンタイビオ注.
        '''</summary>
        Friend ReadOnly Property エンタイビオ注() As String
            Get
                Return ResourceManager.GetString("エンタイビオ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンタカポン.
        '''</summary>
        Friend ReadOnly Property エンタカポン() As String
            Get
                Return ResourceManager.GetString("エンタカポン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンチニン.
        '''</summary>
        Friend ReadOnly Property エンチニン() As String
            Get
                Return ResourceManager.GetString("エンチニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンチフルゾン.
        '''</summary>
        Friend ReadOnly Property エンチフルゾン() As String
            Get
                Return ResourceManager.GetString("エンチフルゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンテカビル.
        '''</summary>
        Friend ReadOnly Property エンテカビル() As String
            Get
                Return ResourceManager.GetString("エンテカビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンテカビル水和物.
        '''</summary>
        Friend ReadOnly Property エンテカビル水和物() As String
            Get
                Return ResourceManager.GetString("エンテカビル水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンテラーゼ配合.
        '''</summary>
        Friend ReadOnly Property エンテラーゼ配合() As String
            Get
                Return ResourceManager.GetString("エンテラーゼ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンテロノンＲ.
        '''</summary>
        Friend ReadOnly Property エンテロノンＲ() As String
            Get
                Return ResourceManager.GetString("エンテロノンＲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンドキサン.
        '''</summary>
        Friend ReadOnly Property エンドキサン() As String
            Get
                Return ResourceManager.GetString("エンドキサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンドキサン三角.
        '''</summary>
        Friend ReadOnly Property エンドキサン三角() As String
            Get
                Return ResourceManager.GetString("エンドキサン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エントモール.
        '''</summary>
        Friend ReadOnly Property エントモール() As String
            Get
                Return ResourceManager.GetString("エントモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンハーツ点滴静注三角.
        '''</summary>
        Friend ReadOnly Property エンハーツ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("エンハーツ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンパグリフロジン.
        '''</summary>
        Friend ReadOnly Property エンパグリフロジン() As String
            Get
                Return ResourceManager.GetString("エンパグリフロジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンビオマイシン硫酸塩.
        '''</summary>
        Friend ReadOnly Property エンビオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("エンビオマイシン硫酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンピナースＰ.
        '''</summary>
        Friend ReadOnly Property エンピナースＰ() As String
            Get
                Return ResourceManager.GetString("エンピナースＰ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンプラール.
        '''</summary>
        Friend ReadOnly Property エンプラール() As String
            Get
                Return ResourceManager.GetString("エンプラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンブレル皮下注.
        '''</summary>
        Friend ReadOnly Property エンブレル皮下注() As String
            Get
                Return ResourceManager.GetString("エンブレル皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンプロスチル.
        '''</summary>
        Friend ReadOnly Property エンプロスチル() As String
            Get
                Return ResourceManager.GetString("エンプロスチル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンペシドクリーム.
        '''</summary>
        Friend ReadOnly Property エンペシドクリーム() As String
            Get
                Return ResourceManager.GetString("エンペシドクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンペシドトローチ.
        '''</summary>
        Friend ReadOnly Property エンペシドトローチ() As String
            Get
                Return ResourceManager.GetString("エンペシドトローチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンペシド外用液.
        '''</summary>
        Friend ReadOnly Property エンペシド外用液() As String
            Get
                Return ResourceManager.GetString("エンペシド外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to エンペシド膣錠.
        '''</summary>
        Friend ReadOnly Property エンペシド膣錠() As String
            Get
                Return ResourceManager.GetString("エンペシド膣錠", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
