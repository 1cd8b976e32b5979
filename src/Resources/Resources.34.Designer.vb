Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property フェンフルラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("フェンフルラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フェンラーゼ配合カプセル() As String
            Get
                Return ResourceManager.GetString("フェンラーゼ配合カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フオイパン() As String
            Get
                Return ResourceManager.GetString("フオイパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォサマック() As String
            Get
                Return ResourceManager.GetString("フォサマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォシーガ() As String
            Get
                Return ResourceManager.GetString("フォシーガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォスブロック() As String
            Get
                Return ResourceManager.GetString("フォスブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォゼベル() As String
            Get
                Return ResourceManager.GetString("フォゼベル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリアミン() As String
            Get
                Return ResourceManager.GetString("フォリアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリアミン注() As String
            Get
                Return ResourceManager.GetString("フォリアミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリクロン() As String
            Get
                Return ResourceManager.GetString("フォリクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリスチム() As String
            Get
                Return ResourceManager.GetString("フォリスチム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリトロピンβ() As String
            Get
                Return ResourceManager.GetString("フォリトロピンβ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリトロピンベータ() As String
            Get
                Return ResourceManager.GetString("フォリトロピンベータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリメジン() As String
            Get
                Return ResourceManager.GetString("フォリメジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリロミン() As String
            Get
                Return ResourceManager.GetString("フォリロミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリロント() As String
            Get
                Return ResourceManager.GetString("フォリロント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォリンゼピン() As String
            Get
                Return ResourceManager.GetString("フォリンゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォルセニッド() As String
            Get
                Return ResourceManager.GetString("フォルセニッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォルテオ皮下注() As String
            Get
                Return ResourceManager.GetString("フォルテオ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォルテガード口腔用() As String
            Get
                Return ResourceManager.GetString("フォルテガード口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォロデシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("フォロデシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フォンダパリヌクスナトリウム() As String
            Get
                Return ResourceManager.GetString("フォンダパリヌクスナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブクラデシンナトリウム() As String
            Get
                Return ResourceManager.GetString("ブクラデシンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブクリョウインゴウハンゲコウボクトウ茯苓飲合半夏厚朴湯() As String
            Get
                Return ResourceManager.GetString("ブクリョウインゴウハンゲコウボクトウ茯苓飲合半夏厚朴湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブクリョウイン茯苓飲() As String
            Get
                Return ResourceManager.GetString("ブクリョウイン茯苓飲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブクリョウ茯苓() As String
            Get
                Return ResourceManager.GetString("ブクリョウ茯苓", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブコラム口腔用() As String
            Get
                Return ResourceManager.GetString("ブコラム口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブコローム() As String
            Get
                Return ResourceManager.GetString("ブコローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フサコール点眼() As String
            Get
                Return ResourceManager.GetString("フサコール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フサコール点鼻() As String
            Get
                Return ResourceManager.GetString("フサコール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フジケノン() As String
            Get
                Return ResourceManager.GetString("フジケノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フシジンレオ() As String
            Get
                Return ResourceManager.GetString("フシジンレオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フシジン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("フシジン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブシニンジントウ附子人参湯() As String
            Get
                Return ResourceManager.GetString("ブシニンジントウ附子人参湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブシラミン() As String
            Get
                Return ResourceManager.GetString("ブシラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブシラント() As String
            Get
                Return ResourceManager.GetString("ブシラント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブシリチュウトウ附子理中湯() As String
            Get
                Return ResourceManager.GetString("ブシリチュウトウ附子理中湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブシレート() As String
            Get
                Return ResourceManager.GetString("ブシレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブシ附子() As String
            Get
                Return ResourceManager.GetString("ブシ附子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フスコデ配合() As String
            Get
                Return ResourceManager.GetString("フスコデ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスコパン() As String
            Get
                Return ResourceManager.GetString("ブスコパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスコパン注() As String
            Get
                Return ResourceManager.GetString("ブスコパン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フスコブロン配合() As String
            Get
                Return ResourceManager.GetString("フスコブロン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスコム() As String
            Get
                Return ResourceManager.GetString("ブスコム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フスタコデイン() As String
            Get
                Return ResourceManager.GetString("フスタコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フスタゾール() As String
            Get
                Return ResourceManager.GetString("フスタゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フスチゲン() As String
            Get
                Return ResourceManager.GetString("フスチゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フステン配合() As String
            Get
                Return ResourceManager.GetString("フステン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フストジル() As String
            Get
                Return ResourceManager.GetString("フストジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フストジル注() As String
            Get
                Return ResourceManager.GetString("フストジル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フストレス() As String
            Get
                Return ResourceManager.GetString("フストレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスフォリロン() As String
            Get
                Return ResourceManager.GetString("ブスフォリロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスルファン三角() As String
            Get
                Return ResourceManager.GetString("ブスルファン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブスルフェクス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ブスルフェクス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フズレバン() As String
            Get
                Return ResourceManager.GetString("フズレバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フセット点鼻() As String
            Get
                Return ResourceManager.GetString("フセット点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブセレキュア点鼻() As String
            Get
                Return ResourceManager.GetString("ブセレキュア点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブセレリン点鼻() As String
            Get
                Return ResourceManager.GetString("ブセレリン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブセレリン酢酸塩() As String
            Get
                Return ResourceManager.GetString("ブセレリン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フソウラクトミン() As String
            Get
                Return ResourceManager.GetString("フソウラクトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プソフェキ配合() As String
            Get
                Return ResourceManager.GetString("プソフェキ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブタマイド() As String
            Get
                Return ResourceManager.GetString("ブタマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブチキノン() As String
            Get
                Return ResourceManager.GetString("ブチキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブチスコ() As String
            Get
                Return ResourceManager.GetString("ブチスコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プチトラーゼ() As String
            Get
                Return ResourceManager.GetString("プチトラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フチバチニブ三角() As String
            Get
                Return ResourceManager.GetString("フチバチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブチブロン() As String
            Get
                Return ResourceManager.GetString("ブチブロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブチルスコポラミン臭化物() As String
            Get
                Return ResourceManager.GetString("ブチルスコポラミン臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フッコラート() As String
            Get
                Return ResourceManager.GetString("フッコラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブデソニド() As String
            Get
                Return ResourceManager.GetString("ブデソニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブデソニドグリコピロニウム臭化物ホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ブデソニドグリコピロニウム臭化物ホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブデソニドフマル酸ホルモテロール() As String
            Get
                Return ResourceManager.GetString("ブデソニドフマル酸ホルモテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブデソニドホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ブデソニドホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブデソニド吸入() As String
            Get
                Return ResourceManager.GetString("ブデソニド吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブテナフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ブテナフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブテナフィン塩酸塩クリーム() As String
            Get
                Return ResourceManager.GetString("ブテナフィン塩酸塩クリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブテナフィン塩酸塩スプレー() As String
            Get
                Return ResourceManager.GetString("ブテナフィン塩酸塩スプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブテナフィン塩酸塩液() As String
            Get
                Return ResourceManager.GetString("ブテナフィン塩酸塩液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブデホル吸入() As String
            Get
                Return ResourceManager.GetString("ブデホル吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブテラジン() As String
            Get
                Return ResourceManager.GetString("ブテラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブドウ糖() As String
            Get
                Return ResourceManager.GetString("ブドウ糖", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブドウ糖注() As String
            Get
                Return ResourceManager.GetString("ブドウ糖注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブドウ糖液注() As String
            Get
                Return ResourceManager.GetString("ブドウ糖液注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フドステイン() As String
            Get
                Return ResourceManager.GetString("フドステイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フトラフール三角() As String
            Get
                Return ResourceManager.GetString("フトラフール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブドララジン() As String
            Get
                Return ResourceManager.GetString("ブドララジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブトリシランナトリウム() As String
            Get
                Return ResourceManager.GetString("ブトリシランナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブトロパン() As String
            Get
                Return ResourceManager.GetString("ブトロパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブトロピウム臭化物() As String
            Get
                Return ResourceManager.GetString("ブトロピウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブナゾシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ブナゾシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("ブピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブフェトロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ブフェトロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブフェニール() As String
            Get
                Return ResourceManager.GetString("ブフェニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブプレノルフィン() As String
            Get
                Return ResourceManager.GetString("ブプレノルフィン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブプレノルフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ブプレノルフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブプレノルフィン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ブプレノルフィン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブプレノルフィン注() As String
            Get
                Return ResourceManager.GetString("ブプレノルフィン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ブホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマルトン点眼() As String
            Get
                Return ResourceManager.GetString("フマルトン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマルトン点鼻() As String
            Get
                Return ResourceManager.GetString("フマルトン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマルフェン() As String
            Get
                Return ResourceManager.GetString("フマルフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマルフェン点眼() As String
            Get
                Return ResourceManager.GetString("フマルフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸アリスキレン() As String
            Get
                Return ResourceManager.GetString("フマル酸アリスキレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸エメダスチン() As String
            Get
                Return ResourceManager.GetString("フマル酸エメダスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸クエチアピン() As String
            Get
                Return ResourceManager.GetString("フマル酸クエチアピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸クレマスチン() As String
            Get
                Return ResourceManager.GetString("フマル酸クレマスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸ケトチフェン() As String
            Get
                Return ResourceManager.GetString("フマル酸ケトチフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸ジメチル() As String
            Get
                Return ResourceManager.GetString("フマル酸ジメチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸テノホビルジソプロキシル() As String
            Get
                Return ResourceManager.GetString("フマル酸テノホビルジソプロキシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸ビソプロロール() As String
            Get
                Return ResourceManager.GetString("フマル酸ビソプロロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸ホルモテロール() As String
            Get
                Return ResourceManager.GetString("フマル酸ホルモテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フマル酸第一鉄() As String
            Get
                Return ResourceManager.GetString("フマル酸第一鉄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブメタニド() As String
            Get
                Return ResourceManager.GetString("ブメタニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブラークハウス() As String
            Get
                Return ResourceManager.GetString("ブラークハウス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブライアン() As String
            Get
                Return ResourceManager.GetString("ブライアン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブライアン点滴静注() As String
            Get
                Return ResourceManager.GetString("ブライアン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラウノトール() As String
            Get
                Return ResourceManager.GetString("プラウノトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブラウリベラ() As String
            Get
                Return ResourceManager.GetString("ブラウリベラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラグミン静注() As String
            Get
                Return ResourceManager.GetString("フラグミン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラケニル() As String
            Get
                Return ResourceManager.GetString("プラケニル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラコデ配合() As String
            Get
                Return ResourceManager.GetString("プラコデ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラザキサ() As String
            Get
                Return ResourceManager.GetString("プラザキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラジール() As String
            Get
                Return ResourceManager.GetString("フラジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラジール膣錠() As String
            Get
                Return ResourceManager.GetString("フラジール膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("フラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラジオマイシン硫酸塩トリプシン() As String
            Get
                Return ResourceManager.GetString("フラジオマイシン硫酸塩トリプシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラジオマイシン硫酸塩プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("フラジオマイシン硫酸塩プレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラジオマイシン硫酸塩メチルプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("フラジオマイシン硫酸塩メチルプレドニゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラジカンテル() As String
            Get
                Return ResourceManager.GetString("プラジカンテル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラスアミノ輸液() As String
            Get
                Return ResourceManager.GetString("プラスアミノ輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラスグレル塩酸塩() As String
            Get
                Return ResourceManager.GetString("プラスグレル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラゾシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("プラゾシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブラダロン() As String
            Get
                Return ResourceManager.GetString("ブラダロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラチビット() As String
            Get
                Return ResourceManager.GetString("プラチビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラデスミン配合() As String
            Get
                Return ResourceManager.GetString("プラデスミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラテミール() As String
            Get
                Return ResourceManager.GetString("プラテミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブラトゲン() As String
            Get
                Return ResourceManager.GetString("ブラトゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブラニュート配合() As String
            Get
                Return ResourceManager.GetString("ブラニュート配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラノバール配合() As String
            Get
                Return ResourceManager.GetString("プラノバール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラノプロフェン() As String
            Get
                Return ResourceManager.GetString("プラノプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラノプロフェン点眼() As String
            Get
                Return ResourceManager.GetString("プラノプロフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラパスタ() As String
            Get
                Return ResourceManager.GetString("プラパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバスタチンＮａ() As String
            Get
                Return ResourceManager.GetString("プラバスタチンＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバスタチンＮａ塩() As String
            Get
                Return ResourceManager.GetString("プラバスタチンＮａ塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバスタチンナトリウム() As String
            Get
                Return ResourceManager.GetString("プラバスタチンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバスタチンナトリウム塩() As String
            Get
                Return ResourceManager.GetString("プラバスタチンナトリウム塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバスタン() As String
            Get
                Return ResourceManager.GetString("プラバスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバチン() As String
            Get
                Return ResourceManager.GetString("プラバチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバピーク() As String
            Get
                Return ResourceManager.GetString("プラバピーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバメイト() As String
            Get
                Return ResourceManager.GetString("プラバメイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラバロン() As String
            Get
                Return ResourceManager.GetString("プラバロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラビタン() As String
            Get
                Return ResourceManager.GetString("フラビタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラビタン注() As String
            Get
                Return ResourceManager.GetString("フラビタン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラビタン点眼() As String
            Get
                Return ResourceManager.GetString("フラビタン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラビタン眼軟膏() As String
            Get
                Return ResourceManager.GetString("フラビタン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラビックス() As String
            Get
                Return ResourceManager.GetString("プラビックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラビンアデニンジヌクレオチド() As String
            Get
                Return ResourceManager.GetString("フラビンアデニンジヌクレオチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラベリック() As String
            Get
                Return ResourceManager.GetString("フラベリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラボキサート塩酸塩() As String
            Get
                Return ResourceManager.GetString("フラボキサート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラボサート() As String
            Get
                Return ResourceManager.GetString("フラボサート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラボステン() As String
            Get
                Return ResourceManager.GetString("フラボステン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フラボネート() As String
            Get
                Return ResourceManager.GetString("フラボネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラミール() As String
            Get
                Return ResourceManager.GetString("プラミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラミペキソール塩酸塩() As String
            Get
                Return ResourceManager.GetString("プラミペキソール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラミペキソール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("プラミペキソール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラメバン() As String
            Get
                Return ResourceManager.GetString("プラメバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プララトレキサート三角() As String
            Get
                Return ResourceManager.GetString("プララトレキサート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラリア皮下注() As String
            Get
                Return ResourceManager.GetString("プラリア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラリドキシムヨウ化物() As String
            Get
                Return ResourceManager.GetString("プラリドキシムヨウ化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プラルモレリン() As String
            Get
                Return ResourceManager.GetString("プラルモレリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フランカルボン酸フルチカゾン() As String
            Get
                Return ResourceManager.GetString("フランカルボン酸フルチカゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フランカルボン酸モメタゾン() As String
            Get
                Return ResourceManager.GetString("フランカルボン酸モメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プランサス() As String
            Get
                Return ResourceManager.GetString("プランサス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フランセチンＴパウダー() As String
            Get
                Return ResourceManager.GetString("フランセチンＴパウダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プランドフェン() As String
            Get
                Return ResourceManager.GetString("プランドフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フランドル() As String
            Get
                Return ResourceManager.GetString("フランドル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プランルカスト() As String
            Get
                Return ResourceManager.GetString("プランルカスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プランルカスト水和物() As String
            Get
                Return ResourceManager.GetString("プランルカスト水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリージン() As String
            Get
                Return ResourceManager.GetString("ブリージン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリーバラセタム() As String
            Get
                Return ResourceManager.GetString("ブリーバラセタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリィビアクト() As String
            Get
                Return ResourceManager.GetString("ブリィビアクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリィビアクト静注() As String
            Get
                Return ResourceManager.GetString("ブリィビアクト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フリウェル配合() As String
            Get
                Return ResourceManager.GetString("フリウェル配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリカニール() As String
            Get
                Return ResourceManager.GetString("ブリカニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリカニール皮下注() As String
            Get
                Return ResourceManager.GetString("ブリカニール皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリキシフィリンエフェドリン塩酸塩フェノバルビタール() As String
            Get
                Return ResourceManager.GetString("プリキシフィリンエフェドリン塩酸塩フェノバルビタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリキシフィリン塩酸エフェドリンフェノバルビタール() As String
            Get
                Return ResourceManager.GetString("プリキシフィリン塩酸エフェドリンフェノバルビタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリグチニブ三角() As String
            Get
                Return ResourceManager.GetString("ブリグチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリジスタ() As String
            Get
                Return ResourceManager.GetString("プリジスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリジノールメシル酸塩注() As String
            Get
                Return ResourceManager.GetString("プリジノールメシル酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリズバインド静注() As String
            Get
                Return ResourceManager.GetString("プリズバインド静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリディオン静注() As String
            Get
                Return ResourceManager.GetString("ブリディオン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリナツモマブ三角() As String
            Get
                Return ResourceManager.GetString("ブリナツモマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリニューラ脳室内注() As String
            Get
                Return ResourceManager.GetString("ブリニューラ脳室内注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フリバス() As String
            Get
                Return ResourceManager.GetString("フリバス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリビーシー() As String
            Get
                Return ResourceManager.GetString("プリビーシー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリビナ() As String
            Get
                Return ResourceManager.GetString("プリビナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリビナ点眼() As String
            Get
                Return ResourceManager.GetString("プリビナ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリペリドール() As String
            Get
                Return ResourceManager.GetString("プリペリドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリマーニ() As String
            Get
                Return ResourceManager.GetString("ブリマーニ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリマキン() As String
            Get
                Return ResourceManager.GetString("プリマキン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリマキンリン酸塩() As String
            Get
                Return ResourceManager.GetString("プリマキンリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリミーフォート() As String
            Get
                Return ResourceManager.GetString("プリミーフォート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリミドン() As String
            Get
                Return ResourceManager.GetString("プリミドン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリモール() As String
            Get
                Return ResourceManager.GetString("プリモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリモジアンデポー筋注() As String
            Get
                Return ResourceManager.GetString("プリモジアンデポー筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリモニジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("ブリモニジン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリモニジン酒石酸塩点眼() As String
            Get
                Return ResourceManager.GetString("ブリモニジン酒石酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリモボラン() As String
            Get
                Return ResourceManager.GetString("プリモボラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリモルトＮ() As String
            Get
                Return ResourceManager.GetString("プリモルトＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フリュザクラ三角() As String
            Get
                Return ResourceManager.GetString("フリュザクラ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリリンタ() As String
            Get
                Return ResourceManager.GetString("ブリリンタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリンゾラミド() As String
            Get
                Return ResourceManager.GetString("ブリンゾラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリンゾラミドチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("ブリンゾラミドチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブリンゾラミド懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("ブリンゾラミド懸濁性点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property プリンタＢ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("プリンタＢ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property プリンドリル() As String
            Get
                Return ResourceManager.GetString("プリンドリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリンパール() As String
            Get
                Return ResourceManager.GetString("プリンパール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリンペラン() As String
            Get
                Return ResourceManager.GetString("プリンペラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリンペラン注() As String
            Get
                Return ResourceManager.GetString("プリンペラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プリンメート() As String
            Get
                Return ResourceManager.GetString("プリンメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フルイトラン() As String
            Get
                Return ResourceManager.GetString("フルイトラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property プルヴィクト静注三角() As String
            Get
                Return ResourceManager.GetString("プルヴィクト静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ブルーバシリン() As String
            Get
                Return ResourceManager.GetString("ブルーバシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property フループテープ() As String
            Get
                Return ResourceManager.GetString("フループテープ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
