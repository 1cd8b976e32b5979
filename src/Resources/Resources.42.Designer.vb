Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property ラニチジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ラニチジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラニナミビルオクタン酸エステル水和物() As String
            Get
                Return ResourceManager.GetString("ラニナミビルオクタン酸エステル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラニビズマブ() As String
            Get
                Return ResourceManager.GetString("ラニビズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラニビズマブBS硝子体内注() As String
            Get
                Return ResourceManager.GetString("ラニビズマブBS硝子体内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラニムスチン三角() As String
            Get
                Return ResourceManager.GetString("ラニムスチン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラニメルク() As String
            Get
                Return ResourceManager.GetString("ラニメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラニラピッド() As String
            Get
                Return ResourceManager.GetString("ラニラピッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラノコナゾール() As String
            Get
                Return ResourceManager.GetString("ラノコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラノビ() As String
            Get
                Return ResourceManager.GetString("ラノビ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラノフェン() As String
            Get
                Return ResourceManager.GetString("ラノフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラノミン() As String
            Get
                Return ResourceManager.GetString("ラノミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラパチニブトシル酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("ラパチニブトシル酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラバミコム配合() As String
            Get
                Return ResourceManager.GetString("ラバミコム配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラパリムス() As String
            Get
                Return ResourceManager.GetString("ラパリムス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラパリムスゲル() As String
            Get
                Return ResourceManager.GetString("ラパリムスゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラピアクタ点滴静注() As String
            Get
                Return ResourceManager.GetString("ラピアクタ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラビピュール筋注() As String
            Get
                Return ResourceManager.GetString("ラビピュール筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラピフォートワイプ() As String
            Get
                Return ResourceManager.GetString("ラピフォートワイプ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラビン() As String
            Get
                Return ResourceManager.GetString("ラビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラフェンタテープ三角() As String
            Get
                Return ResourceManager.GetString("ラフェンタテープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラフセジン() As String
            Get
                Return ResourceManager.GetString("ラフセジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラブチーム() As String
            Get
                Return ResourceManager.GetString("ラブチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラフチジン() As String
            Get
                Return ResourceManager.GetString("ラフチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラブリズマブ() As String
            Get
                Return ResourceManager.GetString("ラブリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベキュアパック() As String
            Get
                Return ResourceManager.GetString("ラベキュアパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベタロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ラベタロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベファインパック() As String
            Get
                Return ResourceManager.GetString("ラベファインパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベプラゾールＮａ() As String
            Get
                Return ResourceManager.GetString("ラベプラゾールＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベプラゾールＮａ塩() As String
            Get
                Return ResourceManager.GetString("ラベプラゾールＮａ塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベプラゾールナトリウム() As String
            Get
                Return ResourceManager.GetString("ラベプラゾールナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラベルフィーユ() As String
            Get
                Return ResourceManager.GetString("ラベルフィーユ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラボナ() As String
            Get
                Return ResourceManager.GetString("ラボナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラボナール注射用() As String
            Get
                Return ResourceManager.GetString("ラボナール注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラマトロバン() As String
            Get
                Return ResourceManager.GetString("ラマトロバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミアン() As String
            Get
                Return ResourceManager.GetString("ラミアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミクタール() As String
            Get
                Return ResourceManager.GetString("ラミクタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミシール() As String
            Get
                Return ResourceManager.GetString("ラミシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミシールクリーム() As String
            Get
                Return ResourceManager.GetString("ラミシールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミシール外用() As String
            Get
                Return ResourceManager.GetString("ラミシール外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミセンス() As String
            Get
                Return ResourceManager.GetString("ラミセンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミタレート() As String
            Get
                Return ResourceManager.GetString("ラミタレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミテクト() As String
            Get
                Return ResourceManager.GetString("ラミテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミブジン() As String
            Get
                Return ResourceManager.GetString("ラミブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミブジンアバカビル硫酸塩() As String
            Get
                Return ResourceManager.GetString("ラミブジンアバカビル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラミブジン硫酸アバカビル() As String
            Get
                Return ResourceManager.GetString("ラミブジン硫酸アバカビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラムシルマブ三角() As String
            Get
                Return ResourceManager.GetString("ラムシルマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラメルテオン() As String
            Get
                Return ResourceManager.GetString("ラメルテオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラモセトロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ラモセトロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラモセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ラモセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラモトリギン() As String
            Get
                Return ResourceManager.GetString("ラモトリギン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラリキシン() As String
            Get
                Return ResourceManager.GetString("ラリキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラリルドン() As String
            Get
                Return ResourceManager.GetString("ラリルドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラルテグラビルカリウム() As String
            Get
                Return ResourceManager.GetString("ラルテグラビルカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラルビル() As String
            Get
                Return ResourceManager.GetString("ラルビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラロキシフェン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ラロキシフェン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラロトレクチニブ硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("ラロトレクチニブ硫酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ラロニダーゼ() As String
            Get
                Return ResourceManager.GetString("ラロニダーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランクリック() As String
            Get
                Return ResourceManager.GetString("ランクリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランサップ() As String
            Get
                Return ResourceManager.GetString("ランサップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランジオロール塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("ランジオロール塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランソプラゾール() As String
            Get
                Return ResourceManager.GetString("ランソプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランソラール() As String
            Get
                Return ResourceManager.GetString("ランソラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランタス注() As String
            Get
                Return ResourceManager.GetString("ランタス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランダ注三角() As String
            Get
                Return ResourceManager.GetString("ランダ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランツジールコーワ() As String
            Get
                Return ResourceManager.GetString("ランツジールコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランデールチオン() As String
            Get
                Return ResourceManager.GetString("ランデールチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランデールチオンＳ() As String
            Get
                Return ResourceManager.GetString("ランデールチオンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランデールン() As String
            Get
                Return ResourceManager.GetString("ランデールン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランデル() As String
            Get
                Return ResourceManager.GetString("ランデル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランテロール() As String
            Get
                Return ResourceManager.GetString("ランテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランドセン() As String
            Get
                Return ResourceManager.GetString("ランドセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランピオンパック() As String
            Get
                Return ResourceManager.GetString("ランピオンパック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランプレン() As String
            Get
                Return ResourceManager.GetString("ランプレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランマーク皮下注() As String
            Get
                Return ResourceManager.GetString("ランマーク皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ランレオチド酢酸塩() As String
            Get
                Return ResourceManager.GetString("ランレオチド酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リアメット配合() As String
            Get
                Return ResourceManager.GetString("リアメット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リアルダ() As String
            Get
                Return ResourceManager.GetString("リアルダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーゼ() As String
            Get
                Return ResourceManager.GetString("リーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーダイＭＭ配合() As String
            Get
                Return ResourceManager.GetString("リーダイＭＭ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーダイ配合() As String
            Get
                Return ResourceManager.GetString("リーダイ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーダイ配合錠() As String
            Get
                Return ResourceManager.GetString("リーダイ配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーナック() As String
            Get
                Return ResourceManager.GetString("リーナック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーバクト配合() As String
            Get
                Return ResourceManager.GetString("リーバクト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーマス() As String
            Get
                Return ResourceManager.GetString("リーマス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リーメント() As String
            Get
                Return ResourceManager.GetString("リーメント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リウマトレックス() As String
            Get
                Return ResourceManager.GetString("リウマトレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リエントン点眼() As String
            Get
                Return ResourceManager.GetString("リエントン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リオシグアト() As String
            Get
                Return ResourceManager.GetString("リオシグアト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リオチロニンナトリウム() As String
            Get
                Return ResourceManager.GetString("リオチロニンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リオナ() As String
            Get
                Return ResourceManager.GetString("リオナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リオハード() As String
            Get
                Return ResourceManager.GetString("リオハード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リオベル配合() As String
            Get
                Return ResourceManager.GetString("リオベル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リオレサール() As String
            Get
                Return ResourceManager.GetString("リオレサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リカバリン() As String
            Get
                Return ResourceManager.GetString("リカバリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リカマイシン() As String
            Get
                Return ResourceManager.GetString("リカマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リカムビス水懸筋注() As String
            Get
                Return ResourceManager.GetString("リカムビス水懸筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リカルボン() As String
            Get
                Return ResourceManager.GetString("リカルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リキシセナチド() As String
            Get
                Return ResourceManager.GetString("リキシセナチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リキスミア皮下注() As String
            Get
                Return ResourceManager.GetString("リキスミア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リクシアナ() As String
            Get
                Return ResourceManager.GetString("リクシアナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リクモース() As String
            Get
                Return ResourceManager.GetString("リクモース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リクラスト点滴静注() As String
            Get
                Return ResourceManager.GetString("リクラスト点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リグロス歯科用液() As String
            Get
                Return ResourceManager.GetString("リグロス歯科用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リコチオン() As String
            Get
                Return ResourceManager.GetString("リコチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リコモジュリン点滴静注() As String
            Get
                Return ResourceManager.GetString("リコモジュリン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リサイオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("リサイオ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リザスト() As String
            Get
                Return ResourceManager.GetString("リザスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リサチーフ() As String
            Get
                Return ResourceManager.GetString("リサチーフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リザトリプタン() As String
            Get
                Return ResourceManager.GetString("リザトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リザトリプタン安息香酸塩() As String
            Get
                Return ResourceManager.GetString("リザトリプタン安息香酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リザベン() As String
            Get
                Return ResourceManager.GetString("リザベン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リザベン点眼() As String
            Get
                Return ResourceManager.GetString("リザベン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リザラスト() As String
            Get
                Return ResourceManager.GetString("リザラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リサンキズマブ() As String
            Get
                Return ResourceManager.GetString("リサンキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リシトリル() As String
            Get
                Return ResourceManager.GetString("リシトリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リシノプリル() As String
            Get
                Return ResourceManager.GetString("リシノプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リシノプリル水和物() As String
            Get
                Return ResourceManager.GetString("リシノプリル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リジュセアミニ点眼() As String
            Get
                Return ResourceManager.GetString("リジュセアミニ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスジプラム() As String
            Get
                Return ResourceManager.GetString("リスジプラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスティーゴ皮下注() As String
            Get
                Return ResourceManager.GetString("リスティーゴ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスデキサンフェタミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("リスデキサンフェタミンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リストール() As String
            Get
                Return ResourceManager.GetString("リストール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リストリーム() As String
            Get
                Return ResourceManager.GetString("リストリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスパダール() As String
            Get
                Return ResourceManager.GetString("リスパダール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスパダールコンスタ筋注用() As String
            Get
                Return ResourceManager.GetString("リスパダールコンスタ筋注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスピン() As String
            Get
                Return ResourceManager.GetString("リスピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスペリドン() As String
            Get
                Return ResourceManager.GetString("リスペリドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズマイル() As String
            Get
                Return ResourceManager.GetString("リズマイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスミー() As String
            Get
                Return ResourceManager.GetString("リスミー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズミック() As String
            Get
                Return ResourceManager.GetString("リズミック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズミラート() As String
            Get
                Return ResourceManager.GetString("リズミラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズムコート() As String
            Get
                Return ResourceManager.GetString("リズムコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズムサット() As String
            Get
                Return ResourceManager.GetString("リズムサット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズメリック() As String
            Get
                Return ResourceManager.GetString("リズメリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスモダン() As String
            Get
                Return ResourceManager.GetString("リスモダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスモダンP静注() As String
            Get
                Return ResourceManager.GetString("リスモダンP静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスモリース() As String
            Get
                Return ResourceManager.GetString("リスモリース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズモンＴＧ点眼() As String
            Get
                Return ResourceManager.GetString("リズモンＴＧ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リズモン点眼() As String
            Get
                Return ResourceManager.GetString("リズモン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リスラミドＲ() As String
            Get
                Return ResourceManager.GetString("リスラミドＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リセドロン酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("リセドロン酸Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リセドロン酸Ｎａ塩() As String
            Get
                Return ResourceManager.GetString("リセドロン酸Ｎａ塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リセドロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("リセドロン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リセドロン酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("リセドロン酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リゾスミン() As String
            Get
                Return ResourceManager.GetString("リゾスミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リゾチーム塩酸塩() As String
            Get
                Return ResourceManager.GetString("リゾチーム塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リゾチオーゼ() As String
            Get
                Return ResourceManager.GetString("リゾチオーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リゾティア点眼() As String
            Get
                Return ResourceManager.GetString("リゾティア点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リソバリシブメシル酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("リソバリシブメシル酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リゾラミド() As String
            Get
                Return ResourceManager.GetString("リゾラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リタアルミン() As String
            Get
                Return ResourceManager.GetString("リタアルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リダスロン() As String
            Get
                Return ResourceManager.GetString("リダスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リタセンド() As String
            Get
                Return ResourceManager.GetString("リタセンド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リダックＭ() As String
            Get
                Return ResourceManager.GetString("リダックＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リタリン() As String
            Get
                Return ResourceManager.GetString("リタリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リタロクス懸濁用配合() As String
            Get
                Return ResourceManager.GetString("リタロクス懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リチーム() As String
            Get
                Return ResourceManager.GetString("リチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リチオマール() As String
            Get
                Return ResourceManager.GetString("リチオマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リチゲーン() As String
            Get
                Return ResourceManager.GetString("リチゲーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リツキサン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("リツキサン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リツキシマブBS点滴静注三角() As String
            Get
                Return ResourceManager.GetString("リツキシマブBS点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リックル配合() As String
            Get
                Return ResourceManager.GetString("リックル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リックンシトウ六君子湯() As String
            Get
                Return ResourceManager.GetString("リックンシトウ六君子湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リッコウサン立効散() As String
            Get
                Return ResourceManager.GetString("リッコウサン立効散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リットフーロ() As String
            Get
                Return ResourceManager.GetString("リットフーロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リティンパ耳科用() As String
            Get
                Return ResourceManager.GetString("リティンパ耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドーラ() As String
            Get
                Return ResourceManager.GetString("リドーラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドカイン() As String
            Get
                Return ResourceManager.GetString("リドカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドカインプロピトカイン() As String
            Get
                Return ResourceManager.GetString("リドカインプロピトカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドカイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("リドカイン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("リドカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドカイン注() As String
            Get
                Return ResourceManager.GetString("リドカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトゴビ三角() As String
            Get
                Return ResourceManager.GetString("リトゴビ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトドリン() As String
            Get
                Return ResourceManager.GetString("リトドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("リトドリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトドリン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("リトドリン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトナビル() As String
            Get
                Return ResourceManager.GetString("リトナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドベノン() As String
            Get
                Return ResourceManager.GetString("リドベノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドメックスコーワクリーム() As String
            Get
                Return ResourceManager.GetString("リドメックスコーワクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドメックスコーワローション() As String
            Get
                Return ResourceManager.GetString("リドメックスコーワローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リドメックスコーワ軟膏() As String
            Get
                Return ResourceManager.GetString("リドメックスコーワ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトメリン() As String
            Get
                Return ResourceManager.GetString("リトメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リトレシチニブトシル酸塩() As String
            Get
                Return ResourceManager.GetString("リトレシチニブトシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リナグリプチン() As String
            Get
                Return ResourceManager.GetString("リナグリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リナクロチド() As String
            Get
                Return ResourceManager.GetString("リナクロチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リネイルゲル() As String
            Get
                Return ResourceManager.GetString("リネイルゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リネステロン() As String
            Get
                Return ResourceManager.GetString("リネステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リネゾリド() As String
            Get
                Return ResourceManager.GetString("リネゾリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リネゾリド注() As String
            Get
                Return ResourceManager.GetString("リネゾリド注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リノコートパウダー() As String
            Get
                Return ResourceManager.GetString("リノコートパウダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リノコート鼻用() As String
            Get
                Return ResourceManager.GetString("リノコート鼻用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リノジェット吸入液() As String
            Get
                Return ResourceManager.GetString("リノジェット吸入液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リノロサール注() As String
            Get
                Return ResourceManager.GetString("リノロサール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リノロサール眼科耳鼻科用() As String
            Get
                Return ResourceManager.GetString("リノロサール眼科耳鼻科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバーロキサバン() As String
            Get
                Return ResourceManager.GetString("リバーロキサバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバオール() As String
            Get
                Return ResourceManager.GetString("リバオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リパクレオン() As String
            Get
                Return ResourceManager.GetString("リパクレオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リパスジル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("リパスジル塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リパスジル塩酸塩水和物ブリモニジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("リパスジル塩酸塩水和物ブリモニジン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバスタッチパッチ() As String
            Get
                Return ResourceManager.GetString("リバスタッチパッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバスチグミン() As String
            Get
                Return ResourceManager.GetString("リバスチグミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバゼブ配合() As String
            Get
                Return ResourceManager.GetString("リバゼブ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リハビックス輸液() As String
            Get
                Return ResourceManager.GetString("リハビックス輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバビリン() As String
            Get
                Return ResourceManager.GetString("リバビリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバレバン配合() As String
            Get
                Return ResourceManager.GetString("リバレバン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リバロ() As String
            Get
                Return ResourceManager.GetString("リバロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リビゲット点眼() As String
            Get
                Return ResourceManager.GetString("リビゲット点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リピディル() As String
            Get
                Return ResourceManager.GetString("リピディル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リピトール() As String
            Get
                Return ResourceManager.GetString("リピトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リビリスター() As String
            Get
                Return ResourceManager.GetString("リビリスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リファキシミン() As String
            Get
                Return ResourceManager.GetString("リファキシミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リファジン() As String
            Get
                Return ResourceManager.GetString("リファジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リファタック() As String
            Get
                Return ResourceManager.GetString("リファタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リファブチン() As String
            Get
                Return ResourceManager.GetString("リファブチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リファンピシン() As String
            Get
                Return ResourceManager.GetString("リファンピシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフェロン() As String
            Get
                Return ResourceManager.GetString("リフェロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフォロース() As String
            Get
                Return ResourceManager.GetString("リフォロース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフキシマ() As String
            Get
                Return ResourceManager.GetString("リフキシマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフタマイシン点眼() As String
            Get
                Return ResourceManager.GetString("リフタマイシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リブタヨ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("リブタヨ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リブテンシティ() As String
            Get
                Return ResourceManager.GetString("リブテンシティ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフヌア() As String
            Get
                Return ResourceManager.GetString("リフヌア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リプノール() As String
            Get
                Return ResourceManager.GetString("リプノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リブマーリ内用() As String
            Get
                Return ResourceManager.GetString("リブマーリ内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフラップシート() As String
            Get
                Return ResourceManager.GetString("リフラップシート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフラップ軟膏() As String
            Get
                Return ResourceManager.GetString("リフラップ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リプレガル点滴静注() As String
            Get
                Return ResourceManager.GetString("リプレガル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リフレックス() As String
            Get
                Return ResourceManager.GetString("リフレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リブロファズ配合皮下注() As String
            Get
                Return ResourceManager.GetString("リブロファズ配合皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リベルサス() As String
            Get
                Return ResourceManager.GetString("リベルサス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポアウト() As String
            Get
                Return ResourceManager.GetString("リポアウト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポオフ() As String
            Get
                Return ResourceManager.GetString("リポオフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボール() As String
            Get
                Return ResourceManager.GetString("リボール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポクリン() As String
            Get
                Return ResourceManager.GetString("リポクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポコバン() As String
            Get
                Return ResourceManager.GetString("リポコバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リポザート() As String
            Get
                Return ResourceManager.GetString("リポザート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property リボスチン点眼() As String
            Get
                Return ResourceManager.GetString("リボスチン点眼", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
