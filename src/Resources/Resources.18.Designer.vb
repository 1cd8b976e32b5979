Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to クリゾチニブ三角.
        '''</summary>
        Friend ReadOnly Property クリゾチニブ三角() As String
            Get
                Return ResourceManager.GetString("クリゾチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリチオール.
        '''</summary>
        Friend ReadOnly Property グリチオール() As String
            Get
                Return ResourceManager.GetString("グリチオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリチルリチン酸一アンモニウム.
        '''</summary>
        Friend ReadOnly Property グリチルリチン酸一アンモニウム() As String
            Get
                Return ResourceManager.GetString("グリチルリチン酸一アンモニウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリチルリチン酸二カリウム.
        '''</summary>
        Friend ReadOnly Property グリチルリチン酸二カリウム() As String
            Get
                Return ResourceManager.GetString("グリチルリチン酸二カリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリチルレチン酸.
        '''</summary>
        Friend ReadOnly Property グリチルレチン酸() As String
            Get
                Return ResourceManager.GetString("グリチルレチン酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリチロン配合.
        '''</summary>
        Friend ReadOnly Property グリチロン配合() As String
            Get
                Return ResourceManager.GetString("グリチロン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリノフィブラート.
        '''</summary>
        Friend ReadOnly Property クリノフィブラート() As String
            Get
                Return ResourceManager.GetString("クリノフィブラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリノラート.
        '''</summary>
        Friend ReadOnly Property グリノラート() As String
            Get
                Return ResourceManager.GetString("グリノラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリノリル.
        '''</summary>
        Friend ReadOnly Property クリノリル() As String
            Get
                Return ResourceManager.GetString("クリノリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリパスＣ.
        '''</summary>
        Friend ReadOnly Property グリパスＣ() As String
            Get
                Return ResourceManager.GetString("グリパスＣ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリピナート.
        '''</summary>
        Friend ReadOnly Property グリピナート() As String
            Get
                Return ResourceManager.GetString("グリピナート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリベック三角.
        '''</summary>
        Friend ReadOnly Property グリベック三角() As String
            Get
                Return ResourceManager.GetString("グリベック三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリベンクラミド.
        '''</summary>
        Friend ReadOnly Property グリベンクラミド() As String
            Get
                Return ResourceManager.GetString("グリベンクラミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリマーゲン.
        '''</summary>
        Friend ReadOnly Property クリマーゲン() As String
            Get
                Return ResourceManager.GetString("クリマーゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリマック配合.
        '''</summary>
        Friend ReadOnly Property グリマック配合() As String
            Get
                Return ResourceManager.GetString("グリマック配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリミクロン.
        '''</summary>
        Friend ReadOnly Property グリミクロン() As String
            Get
                Return ResourceManager.GetString("グリミクロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリミクロンＨＡ.
        '''</summary>
        Friend ReadOnly Property グリミクロンＨＡ() As String
            Get
                Return ResourceManager.GetString("グリミクロンＨＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリミラン.
        '''</summary>
        Friend ReadOnly Property グリミラン() As String
            Get
                Return ResourceManager.GetString("グリミラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリメサゾン.
        '''</summary>
        Friend ReadOnly Property グリメサゾン() As String
            Get
                Return ResourceManager.GetString("グリメサゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリメピリド.
        '''</summary>
        Friend ReadOnly Property グリメピリド() As String
            Get
                Return ResourceManager.GetString("グリメピリド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリメラン懸濁用配合.
        '''</summary>
        Friend ReadOnly Property クリメラン懸濁用配合() As String
            Get
                Return ResourceManager.GetString("クリメラン懸濁用配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリモール.
        '''</summary>
        Friend ReadOnly Property グリモール() As String
            Get
                Return ResourceManager.GetString("グリモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリレール.
        '''</summary>
        Friend ReadOnly Property クリレール() As String
            Get
                Return ResourceManager.GetString("クリレール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グリンクール.
        '''</summary>
        Friend ReadOnly Property グリンクール() As String
            Get
                Return ResourceManager.GetString("グリンクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリンダマイシン.
        '''</summary>
        Friend ReadOnly Property クリンダマイシン() As String
            Get
                Return ResourceManager.GetString("クリンダマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリンダマイシンゲル.
        '''</summary>
        Friend ReadOnly Property クリンダマイシンゲル() As String
            Get
                Return ResourceManager.GetString("クリンダマイシンゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリンダマイシンリン酸エステルゲル.
        '''</summary>
        Friend ReadOnly Property クリンダマイシンリン酸エステルゲル() As String
            Get
                Return ResourceManager.GetString("クリンダマイシンリン酸エステルゲル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クリンダマイシン塩酸塩.
        '''</summary>
        Friend ReadOnly Property クリンダマイシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("クリンダマイシン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルカゴンGノボ注.
        '''</summary>
        Friend ReadOnly Property グルカゴンGノボ注() As String
            Get
                Return ResourceManager.GetString("グルカゴンGノボ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルカゴン注.
        '''</summary>
        Friend ReadOnly Property グルカゴン注() As String
            Get
                Return ResourceManager.GetString("グルカゴン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルカルピダーゼ三角.
        '''</summary>
        Friend ReadOnly Property グルカルピダーゼ三角() As String
            Get
                Return ResourceManager.GetString("グルカルピダーゼ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルカロン三角.
        '''</summary>
        Friend ReadOnly Property グルカロン三角() As String
            Get
                Return ResourceManager.GetString("グルカロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルコバイ.
        '''</summary>
        Friend ReadOnly Property グルコバイ() As String
            Get
                Return ResourceManager.GetString("グルコバイ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルコンサンＫ.
        '''</summary>
        Friend ReadOnly Property グルコンサンＫ() As String
            Get
                Return ResourceManager.GetString("グルコンサンＫ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルコン酸カリウム.
        '''</summary>
        Friend ReadOnly Property グルコン酸カリウム() As String
            Get
                Return ResourceManager.GetString("グルコン酸カリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルコン酸カルシウム.
        '''</summary>
        Friend ReadOnly Property グルコン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("グルコン酸カルシウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルタチオン.
        '''</summary>
        Friend ReadOnly Property グルタチオン() As String
            Get
                Return ResourceManager.GetString("グルタチオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルタチオンＴ点眼.
        '''</summary>
        Friend ReadOnly Property グルタチオンＴ点眼() As String
            Get
                Return ResourceManager.GetString("グルタチオンＴ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルタチオン注射用.
        '''</summary>
        Friend ReadOnly Property グルタチオン注射用() As String
            Get
                Return ResourceManager.GetString("グルタチオン注射用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルタミール.
        '''</summary>
        Friend ReadOnly Property グルタミール() As String
            Get
                Return ResourceManager.GetString("グルタミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルトパ注.
        '''</summary>
        Friend ReadOnly Property グルトパ注() As String
            Get
                Return ResourceManager.GetString("グルトパ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルファスト.
        '''</summary>
        Friend ReadOnly Property グルファスト() As String
            Get
                Return ResourceManager.GetString("グルファスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルベス配合.
        '''</summary>
        Friend ReadOnly Property グルベス配合() As String
            Get
                Return ResourceManager.GetString("グルベス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グルミン.
        '''</summary>
        Friend ReadOnly Property グルミン() As String
            Get
                Return ResourceManager.GetString("グルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グレースビット.
        '''</summary>
        Friend ReadOnly Property グレースビット() As String
            Get
                Return ResourceManager.GetString("グレースビット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グレカプレビル水和物ピブレンタスビル.
        '''</summary>
        Friend ReadOnly Property グレカプレビル水和物ピブレンタスビル() As String
            Get
                Return ResourceManager.GetString("グレカプレビル水和物ピブレンタスビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレキサン皮下注.
        '''</summary>
        Friend ReadOnly Property クレキサン皮下注() As String
            Get
                Return ResourceManager.GetString("クレキサン皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレスエパ.
        '''</summary>
        Friend ReadOnly Property クレスエパ() As String
            Get
                Return ResourceManager.GetString("クレスエパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレスチン三角.
        '''</summary>
        Friend ReadOnly Property クレスチン三角() As String
            Get
                Return ResourceManager.GetString("クレスチン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレストール.
        '''</summary>
        Friend ReadOnly Property クレストール() As String
            Get
                Return ResourceManager.GetString("クレストール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレセンバ.
        '''</summary>
        Friend ReadOnly Property クレセンバ() As String
            Get
                Return ResourceManager.GetString("クレセンバ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレセンバ点滴静注.
        '''</summary>
        Friend ReadOnly Property クレセンバ点滴静注() As String
            Get
                Return ResourceManager.GetString("クレセンバ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレチール三角.
        '''</summary>
        Friend ReadOnly Property クレチール三角() As String
            Get
                Return ResourceManager.GetString("クレチール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレナフィン爪外用液.
        '''</summary>
        Friend ReadOnly Property クレナフィン爪外用液() As String
            Get
                Return ResourceManager.GetString("クレナフィン爪外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレマスチン.
        '''</summary>
        Friend ReadOnly Property クレマスチン() As String
            Get
                Return ResourceManager.GetString("クレマスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレマスチンフマル酸塩.
        '''</summary>
        Friend ReadOnly Property クレマスチンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("クレマスチンフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレマニル.
        '''</summary>
        Friend ReadOnly Property クレマニル() As String
            Get
                Return ResourceManager.GetString("クレマニル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレママレット.
        '''</summary>
        Friend ReadOnly Property クレママレット() As String
            Get
                Return ResourceManager.GetString("クレママレット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレミール.
        '''</summary>
        Friend ReadOnly Property クレミール() As String
            Get
                Return ResourceManager.GetString("クレミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレミン.
        '''</summary>
        Friend ReadOnly Property クレミン() As String
            Get
                Return ResourceManager.GetString("クレミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレメジン.
        '''</summary>
        Friend ReadOnly Property クレメジン() As String
            Get
                Return ResourceManager.GetString("クレメジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレメジン速崩.
        '''</summary>
        Friend ReadOnly Property クレメジン速崩() As String
            Get
                Return ResourceManager.GetString("クレメジン速崩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グレリース.
        '''</summary>
        Friend ReadOnly Property グレリース() As String
            Get
                Return ResourceManager.GetString("グレリース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレルモン.
        '''</summary>
        Friend ReadOnly Property クレルモン() As String
            Get
                Return ResourceManager.GetString("クレルモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレンブテロール.
        '''</summary>
        Friend ReadOnly Property クレンブテロール() As String
            Get
                Return ResourceManager.GetString("クレンブテロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クレンブテロール塩酸塩.
        '''</summary>
        Friend ReadOnly Property クレンブテロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("クレンブテロール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グロウジェクト皮下注.
        '''</summary>
        Friend ReadOnly Property グロウジェクト皮下注() As String
            Get
                Return ResourceManager.GetString("グロウジェクト皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロカプラミン塩酸塩.
        '''</summary>
        Friend ReadOnly Property クロカプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("クロカプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロカプラミン塩酸塩水和物.
        '''</summary>
        Friend ReadOnly Property クロカプラミン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("クロカプラミン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロキサゾラム.
        '''</summary>
        Friend ReadOnly Property クロキサゾラム() As String
            Get
                Return ResourceManager.GetString("クロキサゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロキナン.
        '''</summary>
        Friend ReadOnly Property クロキナン() As String
            Get
                Return ResourceManager.GetString("クロキナン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロキナン三角.
        '''</summary>
        Friend ReadOnly Property クロキナン三角() As String
            Get
                Return ResourceManager.GetString("クロキナン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロコデミン配合.
        '''</summary>
        Friend ReadOnly Property クロコデミン配合() As String
            Get
                Return ResourceManager.GetString("クロコデミン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロザピン.
        '''</summary>
        Friend ReadOnly Property クロザピン() As String
            Get
                Return ResourceManager.GetString("クロザピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロザリル.
        '''</summary>
        Friend ReadOnly Property クロザリル() As String
            Get
                Return ResourceManager.GetString("クロザリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロスエイトMC静注.
        '''</summary>
        Friend ReadOnly Property クロスエイトMC静注() As String
            Get
                Return ResourceManager.GetString("クロスエイトMC静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロストリン.
        '''</summary>
        Friend ReadOnly Property クロストリン() As String
            Get
                Return ResourceManager.GetString("クロストリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グロスパール.
        '''</summary>
        Friend ReadOnly Property グロスパール() As String
            Get
                Return ResourceManager.GetString("グロスパール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロタミトン.
        '''</summary>
        Friend ReadOnly Property クロタミトン() As String
            Get
                Return ResourceManager.GetString("クロタミトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロタミトンクリーム.
        '''</summary>
        Friend ReadOnly Property クロタミトンクリーム() As String
            Get
                Return ResourceManager.GetString("クロタミトンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロタミトン軟膏.
        '''</summary>
        Friend ReadOnly Property クロタミトン軟膏() As String
            Get
                Return ResourceManager.GetString("クロタミトン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロダミン.
        '''</summary>
        Friend ReadOnly Property クロダミン() As String
            Get
                Return ResourceManager.GetString("クロダミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロダミン注.
        '''</summary>
        Friend ReadOnly Property クロダミン注() As String
            Get
                Return ResourceManager.GetString("クロダミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロチアゼパム.
        '''</summary>
        Friend ReadOnly Property クロチアゼパム() As String
            Get
                Return ResourceManager.GetString("クロチアゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロトリマゾール.
        '''</summary>
        Friend ReadOnly Property クロトリマゾール() As String
            Get
                Return ResourceManager.GetString("クロトリマゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロトリマゾールクリーム.
        '''</summary>
        Friend ReadOnly Property クロトリマゾールクリーム() As String
            Get
                Return ResourceManager.GetString("クロトリマゾールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロトリマゾール外用液.
        '''</summary>
        Friend ReadOnly Property クロトリマゾール外用液() As String
            Get
                Return ResourceManager.GetString("クロトリマゾール外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロナゼパム.
        '''</summary>
        Friend ReadOnly Property クロナゼパム() As String
            Get
                Return ResourceManager.GetString("クロナゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロニジン塩酸塩.
        '''</summary>
        Friend ReadOnly Property クロニジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("クロニジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロバザム.
        '''</summary>
        Friend ReadOnly Property クロバザム() As String
            Get
                Return ResourceManager.GetString("クロバザム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロバリマブ.
        '''</summary>
        Friend ReadOnly Property クロバリマブ() As String
            Get
                Return ResourceManager.GetString("クロバリマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロピドグレル.
        '''</summary>
        Friend ReadOnly Property クロピドグレル() As String
            Get
                Return ResourceManager.GetString("クロピドグレル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロピドグレル硫酸塩.
        '''</summary>
        Friend ReadOnly Property クロピドグレル硫酸塩() As String
            Get
                Return ResourceManager.GetString("クロピドグレル硫酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロピドグレル硫酸塩アスピリン.
        '''</summary>
        Friend ReadOnly Property クロピドグレル硫酸塩アスピリン() As String
            Get
                Return ResourceManager.GetString("クロピドグレル硫酸塩アスピリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロファジミン.
        '''</summary>
        Friend ReadOnly Property クロファジミン() As String
            Get
                Return ResourceManager.GetString("クロファジミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロファラビン三角.
        '''</summary>
        Friend ReadOnly Property クロファラビン三角() As String
            Get
                Return ResourceManager.GetString("クロファラビン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロフィブラート.
        '''</summary>
        Friend ReadOnly Property クロフィブラート() As String
            Get
                Return ResourceManager.GetString("クロフィブラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロフェクトン.
        '''</summary>
        Friend ReadOnly Property クロフェクトン() As String
            Get
                Return ResourceManager.GetString("クロフェクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロフェダノール塩酸塩.
        '''</summary>
        Friend ReadOnly Property クロフェダノール塩酸塩() As String
            Get
                Return ResourceManager.GetString("クロフェダノール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロフェドリンＳ.
        '''</summary>
        Friend ReadOnly Property クロフェドリンＳ() As String
            Get
                Return ResourceManager.GetString("クロフェドリンＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グロブリン筋注.
        '''</summary>
        Friend ReadOnly Property グロブリン筋注() As String
            Get
                Return ResourceManager.GetString("グロブリン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロベート.
        '''</summary>
        Friend ReadOnly Property クロベート() As String
            Get
                Return ResourceManager.GetString("クロベート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロベタゾールプロピオン酸エステル.
        '''</summary>
        Friend ReadOnly Property クロベタゾールプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("クロベタゾールプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロベタゾールプロピオン酸エステル軟膏.
        '''</summary>
        Friend ReadOnly Property クロベタゾールプロピオン酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("クロベタゾールプロピオン酸エステル軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロベタゾン酪酸エステル.
        '''</summary>
        Friend ReadOnly Property クロベタゾン酪酸エステル() As String
            Get
                Return ResourceManager.GetString("クロベタゾン酪酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロベタゾン酪酸エステル軟膏.
        '''</summary>
        Friend ReadOnly Property クロベタゾン酪酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("クロベタゾン酪酸エステル軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロベタポロン軟膏.
        '''</summary>
        Friend ReadOnly Property クロベタポロン軟膏() As String
            Get
                Return ResourceManager.GetString("クロベタポロン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロペラスチン.
        '''</summary>
        Friend ReadOnly Property クロペラスチン() As String
            Get
                Return ResourceManager.GetString("クロペラスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロポリジン.
        '''</summary>
        Friend ReadOnly Property クロポリジン() As String
            Get
                Return ResourceManager.GetString("クロポリジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロマイＰ軟膏.
        '''</summary>
        Friend ReadOnly Property クロマイＰ軟膏() As String
            Get
                Return ResourceManager.GetString("クロマイＰ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロマイ膣錠.
        '''</summary>
        Friend ReadOnly Property クロマイ膣錠() As String
            Get
                Return ResourceManager.GetString("クロマイ膣錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロミッド.
        '''</summary>
        Friend ReadOnly Property クロミッド() As String
            Get
                Return ResourceManager.GetString("クロミッド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロミフェンクエン酸塩.
        '''</summary>
        Friend ReadOnly Property クロミフェンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("クロミフェンクエン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロミプラミン塩酸塩.
        '''</summary>
        Friend ReadOnly Property クロミプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("クロミプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモグリク酸Ｎａ吸入液.
        '''</summary>
        Friend ReadOnly Property クロモグリク酸Ｎａ吸入液() As String
            Get
                Return ResourceManager.GetString("クロモグリク酸Ｎａ吸入液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモグリク酸Ｎａ点眼.
        '''</summary>
        Friend ReadOnly Property クロモグリク酸Ｎａ点眼() As String
            Get
                Return ResourceManager.GetString("クロモグリク酸Ｎａ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモグリク酸Ｎａ点鼻.
        '''</summary>
        Friend ReadOnly Property クロモグリク酸Ｎａ点鼻() As String
            Get
                Return ResourceManager.GetString("クロモグリク酸Ｎａ点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモグリク酸Ｎａ細粒.
        '''</summary>
        Friend ReadOnly Property クロモグリク酸Ｎａ細粒() As String
            Get
                Return ResourceManager.GetString("クロモグリク酸Ｎａ細粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモグリク酸ナトリウム.
        '''</summary>
        Friend ReadOnly Property クロモグリク酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("クロモグリク酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモフェロン点眼.
        '''</summary>
        Friend ReadOnly Property クロモフェロン点眼() As String
            Get
                Return ResourceManager.GetString("クロモフェロン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロモリーク点眼.
        '''</summary>
        Friend ReadOnly Property クロモリーク点眼() As String
            Get
                Return ResourceManager.GetString("クロモリーク点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロラゼプ酸二カリウム.
        '''</summary>
        Friend ReadOnly Property クロラゼプ酸二カリウム() As String
            Get
                Return ResourceManager.GetString("クロラゼプ酸二カリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロラムフェニコール.
        '''</summary>
        Friend ReadOnly Property クロラムフェニコール() As String
            Get
                Return ResourceManager.GetString("クロラムフェニコール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロラムフェニコールコハク酸エステルナトリウム.
        '''</summary>
        Friend ReadOnly Property クロラムフェニコールコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("クロラムフェニコールコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロラムフェニコールコリスチンメタンスルホン酸ナトリウム.
        '''</summary>
        Friend ReadOnly Property クロラムフェニコールコリスチンメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("クロラムフェニコールコリスチンメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロラムフェニコール点眼.
        '''</summary>
        Friend ReadOnly Property クロラムフェニコール点眼() As String
            Get
                Return ResourceManager.GetString("クロラムフェニコール点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロラムフェニコール硫酸フラジオマイシン.
        '''</summary>
        Friend ReadOnly Property クロラムフェニコール硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("クロラムフェニコール硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グロリアミン配合.
        '''</summary>
        Friend ReadOnly Property グロリアミン配合() As String
            Get
                Return ResourceManager.GetString("グロリアミン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルジアゼポキシド.
        '''</summary>
        Friend ReadOnly Property クロルジアゼポキシド() As String
            Get
                Return ResourceManager.GetString("クロルジアゼポキシド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルゾキサゾン.
        '''</summary>
        Friend ReadOnly Property クロルゾキサゾン() As String
            Get
                Return ResourceManager.GetString("クロルゾキサゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルフェニラミンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property クロルフェニラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("クロルフェニラミンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルフェネシンカルバミン酸エステル.
        '''</summary>
        Friend ReadOnly Property クロルフェネシンカルバミン酸エステル() As String
            Get
                Return ResourceManager.GetString("クロルフェネシンカルバミン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルプロパミド.
        '''</summary>
        Friend ReadOnly Property クロルプロパミド() As String
            Get
                Return ResourceManager.GetString("クロルプロパミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルプロマジン.
        '''</summary>
        Friend ReadOnly Property クロルプロマジン() As String
            Get
                Return ResourceManager.GetString("クロルプロマジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルプロマジン塩酸塩.
        '''</summary>
        Friend ReadOnly Property クロルプロマジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("クロルプロマジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルヘキシジン塩酸塩.
        '''</summary>
        Friend ReadOnly Property クロルヘキシジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("クロルヘキシジン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルマジノン酢酸エステル.
        '''</summary>
        Friend ReadOnly Property クロルマジノン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("クロルマジノン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルマジノン酢酸エステルメストラノール.
        '''</summary>
        Friend ReadOnly Property クロルマジノン酢酸エステルメストラノール() As String
            Get
                Return ResourceManager.GetString("クロルマジノン酢酸エステルメストラノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロルマジノン酢酸エステル三角.
        '''</summary>
        Friend ReadOnly Property クロルマジノン酢酸エステル三角() As String
            Get
                Return ResourceManager.GetString("クロルマジノン酢酸エステル三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロロマイセチンサクシネート静注.
        '''</summary>
        Friend ReadOnly Property クロロマイセチンサクシネート静注() As String
            Get
                Return ResourceManager.GetString("クロロマイセチンサクシネート静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロロマイセチンパルミテート.
        '''</summary>
        Friend ReadOnly Property クロロマイセチンパルミテート() As String
            Get
                Return ResourceManager.GetString("クロロマイセチンパルミテート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロロマイセチン局所用液.
        '''</summary>
        Friend ReadOnly Property クロロマイセチン局所用液() As String
            Get
                Return ResourceManager.GetString("クロロマイセチン局所用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロロマイセチン耳科用.
        '''</summary>
        Friend ReadOnly Property クロロマイセチン耳科用() As String
            Get
                Return ResourceManager.GetString("クロロマイセチン耳科用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロロマイセチン軟膏.
        '''</summary>
        Friend ReadOnly Property クロロマイセチン軟膏() As String
            Get
                Return ResourceManager.GetString("クロロマイセチン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロロマイセチン錠.
        '''</summary>
        Friend ReadOnly Property クロロマイセチン錠() As String
            Get
                Return ResourceManager.GetString("クロロマイセチン錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to グロント.
        '''</summary>
        Friend ReadOnly Property グロント() As String
            Get
                Return ResourceManager.GetString("グロント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to クロンモリン.
        '''</summary>
        Friend ReadOnly Property クロンモリン() As String
            Get
                Return ResourceManager.GetString("クロンモリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケアラム.
        '''</summary>
        Friend ReadOnly Property ケアラム() As String
            Get
                Return ResourceManager.GetString("ケアラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケアロードＬＡ.
        '''</summary>
        Friend ReadOnly Property ケアロードＬＡ() As String
            Get
                Return ResourceManager.GetString("ケアロードＬＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイガイレンギョウトウ荊芥連翹湯.
        '''</summary>
        Friend ReadOnly Property ケイガイレンギョウトウ荊芥連翹湯() As String
            Get
                Return ResourceManager.GetString("ケイガイレンギョウトウ荊芥連翹湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイガイ荊芥.
        '''</summary>
        Friend ReadOnly Property ケイガイ荊芥() As String
            Get
                Return ResourceManager.GetString("ケイガイ荊芥", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイキサレート.
        '''</summary>
        Friend ReadOnly Property ケイキサレート() As String
            Get
                Return ResourceManager.GetString("ケイキサレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイサミン.
        '''</summary>
        Friend ReadOnly Property ケイサミン() As String
            Get
                Return ResourceManager.GetString("ケイサミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカオウギョウトウ桂枝加黄耆湯.
        '''</summary>
        Friend ReadOnly Property ケイシカオウギョウトウ桂枝加黄耆湯() As String
            Get
                Return ResourceManager.GetString("ケイシカオウギョウトウ桂枝加黄耆湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカカッコントウ桂枝加葛根湯.
        '''</summary>
        Friend ReadOnly Property ケイシカカッコントウ桂枝加葛根湯() As String
            Get
                Return ResourceManager.GetString("ケイシカカッコントウ桂枝加葛根湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカコウボクキョウニントウ桂枝加厚朴杏仁湯.
        '''</summary>
        Friend ReadOnly Property ケイシカコウボクキョウニントウ桂枝加厚朴杏仁湯() As String
            Get
                Return ResourceManager.GetString("ケイシカコウボクキョウニントウ桂枝加厚朴杏仁湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカシャクヤクダイオウトウ桂枝加芍薬大黄湯.
        '''</summary>
        Friend ReadOnly Property ケイシカシャクヤクダイオウトウ桂枝加芍薬大黄湯() As String
            Get
                Return ResourceManager.GetString("ケイシカシャクヤクダイオウトウ桂枝加芍薬大黄湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカシャクヤクトウ桂枝加芍薬湯.
        '''</summary>
        Friend ReadOnly Property ケイシカシャクヤクトウ桂枝加芍薬湯() As String
            Get
                Return ResourceManager.GetString("ケイシカシャクヤクトウ桂枝加芍薬湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカジュツブトウ桂枝加朮附湯.
        '''</summary>
        Friend ReadOnly Property ケイシカジュツブトウ桂枝加朮附湯() As String
            Get
                Return ResourceManager.GetString("ケイシカジュツブトウ桂枝加朮附湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカリュウコツボレイトウ桂枝加竜骨牡蛎湯.
        '''</summary>
        Friend ReadOnly Property ケイシカリュウコツボレイトウ桂枝加竜骨牡蛎湯() As String
            Get
                Return ResourceManager.GetString("ケイシカリュウコツボレイトウ桂枝加竜骨牡蛎湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシカリョウジュツブトウ桂枝加苓朮附湯.
        '''</summary>
        Friend ReadOnly Property ケイシカリョウジュツブトウ桂枝加苓朮附湯() As String
            Get
                Return ResourceManager.GetString("ケイシカリョウジュツブトウ桂枝加苓朮附湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシトウ桂枝湯.
        '''</summary>
        Friend ReadOnly Property ケイシトウ桂枝湯() As String
            Get
                Return ResourceManager.GetString("ケイシトウ桂枝湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシニンジントウ桂枝人参湯.
        '''</summary>
        Friend ReadOnly Property ケイシニンジントウ桂枝人参湯() As String
            Get
                Return ResourceManager.GetString("ケイシニンジントウ桂枝人参湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシブクリョウガンカヨクイニン桂枝茯苓丸加薏苡仁.
        '''</summary>
        Friend ReadOnly Property ケイシブクリョウガンカヨクイニン桂枝茯苓丸加薏苡仁() As String
            Get
                Return ResourceManager.GetString("ケイシブクリョウガンカヨクイニン桂枝茯苓丸加薏苡仁", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシブクリョウガンリョウカヨクイニン桂枝茯苓丸料加薏苡仁.
        '''</summary>
        Friend ReadOnly Property ケイシブクリョウガンリョウカヨクイニン桂枝茯苓丸料加薏苡仁() As String
            Get
                Return ResourceManager.GetString("ケイシブクリョウガンリョウカヨクイニン桂枝茯苓丸料加薏苡仁", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシブクリョウガンリョウ桂枝茯苓丸料.
        '''</summary>
        Friend ReadOnly Property ケイシブクリョウガンリョウ桂枝茯苓丸料() As String
            Get
                Return ResourceManager.GetString("ケイシブクリョウガンリョウ桂枝茯苓丸料", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシャクチモトウ桂芍知母湯.
        '''</summary>
        Friend ReadOnly Property ケイシャクチモトウ桂芍知母湯() As String
            Get
                Return ResourceManager.GetString("ケイシャクチモトウ桂芍知母湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイシ桂枝.
        '''</summary>
        Friend ReadOnly Property ケイシ桂枝() As String
            Get
                Return ResourceManager.GetString("ケイシ桂枝", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイセントラ静注.
        '''</summary>
        Friend ReadOnly Property ケイセントラ静注() As String
            Get
                Return ResourceManager.GetString("ケイセントラ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイチール.
        '''</summary>
        Friend ReadOnly Property ケイチール() As String
            Get
                Return ResourceManager.GetString("ケイチール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイツー.
        '''</summary>
        Friend ReadOnly Property ケイツー() As String
            Get
                Return ResourceManager.GetString("ケイツー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイツーN静注.
        '''</summary>
        Friend ReadOnly Property ケイツーN静注() As String
            Get
                Return ResourceManager.GetString("ケイツーN静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイビスケン.
        '''</summary>
        Friend ReadOnly Property ケイビスケン() As String
            Get
                Return ResourceManager.GetString("ケイビスケン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイヒトウ啓脾湯.
        '''</summary>
        Friend ReadOnly Property ケイヒトウ啓脾湯() As String
            Get
                Return ResourceManager.GetString("ケイヒトウ啓脾湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイヒ桂皮.
        '''</summary>
        Friend ReadOnly Property ケイヒ桂皮() As String
            Get
                Return ResourceManager.GetString("ケイヒ桂皮", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイマカクハントウ桂麻各半湯.
        '''</summary>
        Friend ReadOnly Property ケイマカクハントウ桂麻各半湯() As String
            Get
                Return ResourceManager.GetString("ケイマカクハントウ桂麻各半湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイラーゼＡT配合カプセル.
        '''</summary>
        Friend ReadOnly Property ケイラーゼＡT配合カプセル() As String
            Get
                Return ResourceManager.GetString("ケイラーゼＡT配合カプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイラーゼＡカプセル.
        '''</summary>
        Friend ReadOnly Property ケイラーゼＡカプセル() As String
            Get
                Return ResourceManager.GetString("ケイラーゼＡカプセル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイラーゼＳA配合顆粒.
        '''</summary>
        Friend ReadOnly Property ケイラーゼＳA配合顆粒() As String
            Get
                Return ResourceManager.GetString("ケイラーゼＳA配合顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケイラーゼＳ顆粒.
        '''</summary>
        Friend ReadOnly Property ケイラーゼＳ顆粒() As String
            Get
                Return ResourceManager.GetString("ケイラーゼＳ顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケーサプライ.
        '''</summary>
        Friend ReadOnly Property ケーサプライ() As String
            Get
                Return ResourceManager.GetString("ケーサプライ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲースベン.
        '''</summary>
        Friend ReadOnly Property ゲースベン() As String
            Get
                Return ResourceManager.GetString("ゲースベン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケーテー.
        '''</summary>
        Friend ReadOnly Property ケーテー() As String
            Get
                Return ResourceManager.GetString("ケーテー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲーファピキサントクエン酸塩.
        '''</summary>
        Friend ReadOnly Property ゲーファピキサントクエン酸塩() As String
            Get
                Return ResourceManager.GetString("ゲーファピキサントクエン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲーベンクリーム.
        '''</summary>
        Friend ReadOnly Property ゲーベンクリーム() As String
            Get
                Return ResourceManager.GetString("ゲーベンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケーワン.
        '''</summary>
        Friend ReadOnly Property ケーワン() As String
            Get
                Return ResourceManager.GetString("ケーワン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケサンラ点滴静注.
        '''</summary>
        Friend ReadOnly Property ケサンラ点滴静注() As String
            Get
                Return ResourceManager.GetString("ケサンラ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property けしごむ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("けしごむ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲシュウル配合.
        '''</summary>
        Friend ReadOnly Property ゲシュウル配合() As String
            Get
                Return ResourceManager.GetString("ゲシュウル配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲシン.
        '''</summary>
        Friend ReadOnly Property ゲシン() As String
            Get
                Return ResourceManager.GetString("ゲシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケシンプタ皮下注.
        '''</summary>
        Friend ReadOnly Property ケシンプタ皮下注() As String
            Get
                Return ResourceManager.GetString("ケシンプタ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲシン三角.
        '''</summary>
        Friend ReadOnly Property ゲシン三角() As String
            Get
                Return ResourceManager.GetString("ゲシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ゲストノロンカプロン酸エステル.
        '''</summary>
        Friend ReadOnly Property ゲストノロンカプロン酸エステル() As String
            Get
                Return ResourceManager.GetString("ゲストノロンカプロン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケタス.
        '''</summary>
        Friend ReadOnly Property ケタス() As String
            Get
                Return ResourceManager.GetString("ケタス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケタス点眼.
        '''</summary>
        Friend ReadOnly Property ケタス点眼() As String
            Get
                Return ResourceManager.GetString("ケタス点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケタミン塩酸塩.
        '''</summary>
        Friend ReadOnly Property ケタミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ケタミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケタラール.
        '''</summary>
        Friend ReadOnly Property ケタラール() As String
            Get
                Return ResourceManager.GetString("ケタラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトコナゾール.
        '''</summary>
        Friend ReadOnly Property ケトコナゾール() As String
            Get
                Return ResourceManager.GetString("ケトコナゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトコナゾールクリーム.
        '''</summary>
        Friend ReadOnly Property ケトコナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("ケトコナゾールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトコナゾールローション.
        '''</summary>
        Friend ReadOnly Property ケトコナゾールローション() As String
            Get
                Return ResourceManager.GetString("ケトコナゾールローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトコナゾール外用ポンプスプレー.
        '''</summary>
        Friend ReadOnly Property ケトコナゾール外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("ケトコナゾール外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトタックス.
        '''</summary>
        Friend ReadOnly Property ケトタックス() As String
            Get
                Return ResourceManager.GetString("ケトタックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチフェン.
        '''</summary>
        Friend ReadOnly Property ケトチフェン() As String
            Get
                Return ResourceManager.GetString("ケトチフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチフェンＰＦ点眼.
        '''</summary>
        Friend ReadOnly Property ケトチフェンＰＦ点眼() As String
            Get
                Return ResourceManager.GetString("ケトチフェンＰＦ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチフェンネーザル.
        '''</summary>
        Friend ReadOnly Property ケトチフェンネーザル() As String
            Get
                Return ResourceManager.GetString("ケトチフェンネーザル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチフェンフマル酸塩.
        '''</summary>
        Friend ReadOnly Property ケトチフェンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("ケトチフェンフマル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチフェン点眼.
        '''</summary>
        Friend ReadOnly Property ケトチフェン点眼() As String
            Get
                Return ResourceManager.GetString("ケトチフェン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチフェン点鼻.
        '''</summary>
        Friend ReadOnly Property ケトチフェン点鼻() As String
            Get
                Return ResourceManager.GetString("ケトチフェン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトチロン.
        '''</summary>
        Friend ReadOnly Property ケトチロン() As String
            Get
                Return ResourceManager.GetString("ケトチロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトテン.
        '''</summary>
        Friend ReadOnly Property ケトテン() As String
            Get
                Return ResourceManager.GetString("ケトテン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトテン点眼.
        '''</summary>
        Friend ReadOnly Property ケトテン点眼() As String
            Get
                Return ResourceManager.GetString("ケトテン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトテン点鼻.
        '''</summary>
        Friend ReadOnly Property ケトテン点鼻() As String
            Get
                Return ResourceManager.GetString("ケトテン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトパミンクリーム.
        '''</summary>
        Friend ReadOnly Property ケトパミンクリーム() As String
            Get
                Return ResourceManager.GetString("ケトパミンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ケトパミン外用スプレー.
        '''</summary>
        Friend ReadOnly Property ケトパミン外用スプレー() As String
            Get
                Return ResourceManager.GetString("ケトパミン外用スプレー", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
