Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property レバチオ() As String
            Get
                Return ResourceManager.GetString("レバチオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レバミピド() As String
            Get
                Return ResourceManager.GetString("レバミピド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レバミピド点眼() As String
            Get
                Return ResourceManager.GetString("レバミピド点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レバラミン腸溶() As String
            Get
                Return ResourceManager.GetString("レバラミン腸溶", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レバロルファン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("レバロルファン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レビトラ() As String
            Get
                Return ResourceManager.GetString("レビトラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レピリナスト() As String
            Get
                Return ResourceManager.GetString("レピリナスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レビンベース() As String
            Get
                Return ResourceManager.GetString("レビンベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レフィキシア静注() As String
            Get
                Return ResourceManager.GetString("レフィキシア静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レブコビ筋注() As String
            Get
                Return ResourceManager.GetString("レブコビ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レプター() As String
            Get
                Return ResourceManager.GetString("レプター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レプチラーゼ注() As String
            Get
                Return ResourceManager.GetString("レプチラーゼ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レフトーゼ() As String
            Get
                Return ResourceManager.GetString("レフトーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レブラミド三角() As String
            Get
                Return ResourceManager.GetString("レブラミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レブリキズマブ() As String
            Get
                Return ResourceManager.GetString("レブリキズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レプリントン配合() As String
            Get
                Return ResourceManager.GetString("レプリントン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レフルノミド() As String
            Get
                Return ResourceManager.GetString("レフルノミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レブロジル皮下注() As String
            Get
                Return ResourceManager.GetString("レブロジル皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベスティブ皮下注() As String
            Get
                Return ResourceManager.GetString("レベスティブ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レペタン坐剤() As String
            Get
                Return ResourceManager.GetString("レペタン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レペタン坐剤三角() As String
            Get
                Return ResourceManager.GetString("レペタン坐剤三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レペタン注() As String
            Get
                Return ResourceManager.GetString("レペタン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベチラセタム() As String
            Get
                Return ResourceManager.GetString("レベチラセタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベチラセタム点滴静注() As String
            Get
                Return ResourceManager.GetString("レベチラセタム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベトール() As String
            Get
                Return ResourceManager.GetString("レベトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベニン() As String
            Get
                Return ResourceManager.GetString("レベニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベニンＳ() As String
            Get
                Return ResourceManager.GetString("レベニンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベニンＳ配合() As String
            Get
                Return ResourceManager.GetString("レベニンＳ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベミル注() As String
            Get
                Return ResourceManager.GetString("レベミル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レベルボン() As String
            Get
                Return ResourceManager.GetString("レベルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボカバスチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("レボカバスチン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボカバスチン塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("レボカバスチン塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボカバスチン点眼() As String
            Get
                Return ResourceManager.GetString("レボカバスチン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボカルニチン() As String
            Get
                Return ResourceManager.GetString("レボカルニチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボカルニチンFF静注() As String
            Get
                Return ResourceManager.GetString("レボカルニチンFF静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボカルニチン塩化物() As String
            Get
                Return ResourceManager.GetString("レボカルニチン塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボセチリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("レボセチリジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボチロキシンＮａ() As String
            Get
                Return ResourceManager.GetString("レボチロキシンＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボチロキシンナトリウム() As String
            Get
                Return ResourceManager.GetString("レボチロキシンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボチロキシンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("レボチロキシンナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボドパ() As String
            Get
                Return ResourceManager.GetString("レボドパ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボドパカルビドパ水和物エンタカポン() As String
            Get
                Return ResourceManager.GetString("レボドパカルビドパ水和物エンタカポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボトミン() As String
            Get
                Return ResourceManager.GetString("レボトミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボトミン筋注() As String
            Get
                Return ResourceManager.GetString("レボトミン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レポトレクチニブ三角() As String
            Get
                Return ResourceManager.GetString("レポトレクチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボノルゲストレル() As String
            Get
                Return ResourceManager.GetString("レボノルゲストレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボブノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("レボブノロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボブノロール塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("レボブノロール塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボブピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("レボブピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボフロキサシン() As String
            Get
                Return ResourceManager.GetString("レボフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボフロキサシン点滴静注() As String
            Get
                Return ResourceManager.GetString("レボフロキサシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("レボフロキサシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボホリナート点滴静注三角() As String
            Get
                Return ResourceManager.GetString("レボホリナート点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボホルテ() As String
            Get
                Return ResourceManager.GetString("レボホルテ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボメプロマジン() As String
            Get
                Return ResourceManager.GetString("レボメプロマジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボメプロマジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("レボメプロマジンマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レボレード() As String
            Get
                Return ResourceManager.GetString("レボレード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レマルク() As String
            Get
                Return ResourceManager.GetString("レマルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミカット() As String
            Get
                Return ResourceManager.GetString("レミカット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミケード点滴静注() As String
            Get
                Return ResourceManager.GetString("レミケード点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミッチ() As String
            Get
                Return ResourceManager.GetString("レミッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミトロ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("レミトロ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミニール() As String
            Get
                Return ResourceManager.GetString("レミニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミフェンタニル静注用() As String
            Get
                Return ResourceManager.GetString("レミフェンタニル静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レミマゾラム静注用() As String
            Get
                Return ResourceManager.GetString("レミマゾラム静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レムデシビル() As String
            Get
                Return ResourceManager.GetString("レムデシビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レメロン() As String
            Get
                Return ResourceManager.GetString("レメロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レモナミン() As String
            Get
                Return ResourceManager.GetString("レモナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レラキシン注() As String
            Get
                Return ResourceManager.GetString("レラキシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レリート() As String
            Get
                Return ResourceManager.GetString("レリート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レリフェン() As String
            Get
                Return ResourceManager.GetString("レリフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レルゴリクス() As String
            Get
                Return ResourceManager.GetString("レルゴリクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レルパックス() As String
            Get
                Return ResourceManager.GetString("レルパックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レルベアエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("レルベアエリプタ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レルミナ() As String
            Get
                Return ResourceManager.GetString("レルミナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンギョウ連翹() As String
            Get
                Return ResourceManager.GetString("レンギョウ連翹", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンチェンス() As String
            Get
                Return ResourceManager.GetString("レンチェンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンチェンス外用() As String
            Get
                Return ResourceManager.GetString("レンチェンス外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンデム() As String
            Get
                Return ResourceManager.GetString("レンデム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンドルミン() As String
            Get
                Return ResourceManager.GetString("レンドルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンニク蓮肉() As String
            Get
                Return ResourceManager.GetString("レンニク蓮肉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンバチニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("レンバチニブメシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンビマ三角() As String
            Get
                Return ResourceManager.GetString("レンビマ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンブリス() As String
            Get
                Return ResourceManager.GetString("レンブリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property レンボレキサント() As String
            Get
                Return ResourceManager.GetString("レンボレキサント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイケリン三角() As String
            Get
                Return ResourceManager.GetString("ロイケリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイコボリン三角() As String
            Get
                Return ResourceManager.GetString("ロイコボリン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイコボリン注三角() As String
            Get
                Return ResourceManager.GetString("ロイコボリン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイコン() As String
            Get
                Return ResourceManager.GetString("ロイコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイコン注() As String
            Get
                Return ResourceManager.GetString("ロイコン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイスタチン注三角() As String
            Get
                Return ResourceManager.GetString("ロイスタチン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイセルチン() As String
            Get
                Return ResourceManager.GetString("ロイセルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロイナーゼ注三角() As String
            Get
                Return ResourceManager.GetString("ロイナーゼ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ローガン() As String
            Get
                Return ResourceManager.GetString("ローガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ローコール() As String
            Get
                Return ResourceManager.GetString("ローコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ローザグッド() As String
            Get
                Return ResourceManager.GetString("ローザグッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロートエキス() As String
            Get
                Return ResourceManager.GetString("ロートエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ローブレナ三角() As String
            Get
                Return ResourceManager.GetString("ローブレナ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ローヘパ透析用() As String
            Get
                Return ResourceManager.GetString("ローヘパ透析用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロカイン注() As String
            Get
                Return ResourceManager.GetString("ロカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロカメッツキット三角() As String
            Get
                Return ResourceManager.GetString("ロカメッツキット三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロカルシトール() As String
            Get
                Return ResourceManager.GetString("ロカルシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロカルトロール() As String
            Get
                Return ResourceManager.GetString("ロカルトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロカルトロール注() As String
            Get
                Return ResourceManager.GetString("ロカルトロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキサチ() As String
            Get
                Return ResourceManager.GetString("ロキサチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキサチジン酢酸エステル塩酸塩() As String
            Get
                Return ResourceManager.GetString("ロキサチジン酢酸エステル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキサデュスタット() As String
            Get
                Return ResourceManager.GetString("ロキサデュスタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキシーン注() As String
            Get
                Return ResourceManager.GetString("ロキシーン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキシスロマイシン() As String
            Get
                Return ResourceManager.GetString("ロキシスロマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキシマイン() As String
            Get
                Return ResourceManager.GetString("ロキシマイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキシメルク() As String
            Get
                Return ResourceManager.GetString("ロキシメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキスリッド() As String
            Get
                Return ResourceManager.GetString("ロキスリッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキセタート() As String
            Get
                Return ResourceManager.GetString("ロキセタート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソート() As String
            Get
                Return ResourceManager.GetString("ロキソート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソニン() As String
            Get
                Return ResourceManager.GetString("ロキソニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソニンゲル() As String
            Get
                Return ResourceManager.GetString("ロキソニンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソニンテープ() As String
            Get
                Return ResourceManager.GetString("ロキソニンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソニンパップ() As String
            Get
                Return ResourceManager.GetString("ロキソニンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェン() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンＮａ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンＮａゲル() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンＮａゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンＮａテープ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンＮａテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンＮａパップ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンＮａパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンＮａ外用ポンプスプレー() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンＮａ外用ポンプスプレー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンナトリウム() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンナトリウムテープ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンナトリウムテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソプロフェンナトリウムパップ() As String
            Get
                Return ResourceManager.GetString("ロキソプロフェンナトリウムパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキソマリン() As String
            Get
                Return ResourceManager.GetString("ロキソマリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキタット() As String
            Get
                Return ResourceManager.GetString("ロキタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキタマイシン() As String
            Get
                Return ResourceManager.GetString("ロキタマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキフェン() As String
            Get
                Return ResourceManager.GetString("ロキフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキプロナール() As String
            Get
                Return ResourceManager.GetString("ロキプロナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキペイン() As String
            Get
                Return ResourceManager.GetString("ロキペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロキライド() As String
            Get
                Return ResourceManager.GetString("ロキライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロクミガン六味丸() As String
            Get
                Return ResourceManager.GetString("ロクミガン六味丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロクミヂオウガン六味地黄丸() As String
            Get
                Return ResourceManager.GetString("ロクミヂオウガン六味地黄丸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロクロニウム臭化物静注() As String
            Get
                Return ResourceManager.GetString("ロクロニウム臭化物静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロケルマ懸濁用() As String
            Get
                Return ResourceManager.GetString("ロケルマ懸濁用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロコアテープ() As String
            Get
                Return ResourceManager.GetString("ロコアテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロコイドクリーム() As String
            Get
                Return ResourceManager.GetString("ロコイドクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロコイド軟膏() As String
            Get
                Return ResourceManager.GetString("ロコイド軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロコプール() As String
            Get
                Return ResourceManager.GetString("ロコプール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロコルナール() As String
            Get
                Return ResourceManager.GetString("ロコルナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロザノリキシズマブ() As String
            Get
                Return ResourceManager.GetString("ロザノリキシズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロザルタット() As String
            Get
                Return ResourceManager.GetString("ロザルタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロサルタンＫ() As String
            Get
                Return ResourceManager.GetString("ロサルタンＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロサルタンカリウム() As String
            Get
                Return ResourceManager.GetString("ロサルタンカリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロサルタンカリウムヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("ロサルタンカリウムヒドロクロロチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロサルヒド配合() As String
            Get
                Return ResourceManager.GetString("ロサルヒド配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロシゾピロン() As String
            Get
                Return ResourceManager.GetString("ロシゾピロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロシトール() As String
            Get
                Return ResourceManager.GetString("ロシトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロスーゼット配合() As String
            Get
                Return ResourceManager.GetString("ロスーゼット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロスバスタチン() As String
            Get
                Return ResourceManager.GetString("ロスバスタチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロスバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("ロスバスタチンカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロズプレン() As String
            Get
                Return ResourceManager.GetString("ロズプレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロスポリア() As String
            Get
                Return ResourceManager.GetString("ロスポリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロズリートレク三角() As String
            Get
                Return ResourceManager.GetString("ロズリートレク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロゼウス静注三角() As String
            Get
                Return ResourceManager.GetString("ロゼウス静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロゼオール() As String
            Get
                Return ResourceManager.GetString("ロゼオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロゼックスゲル() As String
            Get
                Return ResourceManager.GetString("ロゼックスゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロゼバラミン筋注() As String
            Get
                Return ResourceManager.GetString("ロゼバラミン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロセフィン静注() As String
            Get
                Return ResourceManager.GetString("ロセフィン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロゼレム() As String
            Get
                Return ResourceManager.GetString("ロゼレム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロタウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("ロタウイルスワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロタテック() As String
            Get
                Return ResourceManager.GetString("ロタテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロタリックス() As String
            Get
                Return ResourceManager.GetString("ロタリックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロチゴチン() As String
            Get
                Return ResourceManager.GetString("ロチゴチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロティファミン() As String
            Get
                Return ResourceManager.GetString("ロティファミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロドピン() As String
            Get
                Return ResourceManager.GetString("ロドピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロトリガ粒状() As String
            Get
                Return ResourceManager.GetString("ロトリガ粒状", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロナセン() As String
            Get
                Return ResourceManager.GetString("ロナセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロナファルニブ() As String
            Get
                Return ResourceManager.GetString("ロナファルニブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロナプリーブ注() As String
            Get
                Return ResourceManager.GetString("ロナプリーブ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロノクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("ロノクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロバキシン() As String
            Get
                Return ResourceManager.GetString("ロバキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロパフール() As String
            Get
                Return ResourceManager.GetString("ロパフール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロピオン静注() As String
            Get
                Return ResourceManager.GetString("ロピオン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロピナビルリトナビル() As String
            Get
                Return ResourceManager.GetString("ロピナビルリトナビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロピニロール() As String
            Get
                Return ResourceManager.GetString("ロピニロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロピニロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ロピニロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("ロピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロヒプノール() As String
            Get
                Return ResourceManager.GetString("ロヒプノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロブ() As String
            Get
                Return ResourceManager.GetString("ロブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロフェプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ロフェプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロフラゼプ酸エチル() As String
            Get
                Return ResourceManager.GetString("ロフラゼプ酸エチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロプレソール() As String
            Get
                Return ResourceManager.GetString("ロプレソール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロプレソールSR() As String
            Get
                Return ResourceManager.GetString("ロプレソールSR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペグインターフェロンアルファ2b三角() As String
            Get
                Return ResourceManager.GetString("ロペグインターフェロンアルファ2b三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペジャスト() As String
            Get
                Return ResourceManager.GetString("ロペジャスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペナ() As String
            Get
                Return ResourceManager.GetString("ロペナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペミック() As String
            Get
                Return ResourceManager.GetString("ロペミック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペミン() As String
            Get
                Return ResourceManager.GetString("ロペミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペラニール() As String
            Get
                Return ResourceManager.GetString("ロペラニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペラミド() As String
            Get
                Return ResourceManager.GetString("ロペラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペラミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("ロペラミド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロペラン() As String
            Get
                Return ResourceManager.GetString("ロペラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロベンザリットナトリウム() As String
            Get
                Return ResourceManager.GetString("ロベンザリットナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロマール() As String
            Get
                Return ResourceManager.GetString("ロマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロミタピドメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ロミタピドメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロミデプシン三角() As String
            Get
                Return ResourceManager.GetString("ロミデプシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロミプレート皮下注() As String
            Get
                Return ResourceManager.GetString("ロミプレート皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロミプロスチム() As String
            Get
                Return ResourceManager.GetString("ロミプロスチム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメット() As String
            Get
                Return ResourceManager.GetString("ロメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメバクト() As String
            Get
                Return ResourceManager.GetString("ロメバクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメフロキサシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ロメフロキサシン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメフロンミニムス眼科耳科用液() As String
            Get
                Return ResourceManager.GetString("ロメフロンミニムス眼科耳科用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメフロン点眼() As String
            Get
                Return ResourceManager.GetString("ロメフロン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメフロン耳科用液() As String
            Get
                Return ResourceManager.GetString("ロメフロン耳科用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロメリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ロメリジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロモソズマブ() As String
            Get
                Return ResourceManager.GetString("ロモソズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロラーム() As String
            Get
                Return ResourceManager.GetString("ロラーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロラゼパム() As String
            Get
                Return ResourceManager.GetString("ロラゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロラタジン() As String
            Get
                Return ResourceManager.GetString("ロラタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロラピタ静注() As String
            Get
                Return ResourceManager.GetString("ロラピタ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロラメット() As String
            Get
                Return ResourceManager.GetString("ロラメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロルカム() As String
            Get
                Return ResourceManager.GetString("ロルカム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロルノキシカム() As String
            Get
                Return ResourceManager.GetString("ロルノキシカム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロルファン注() As String
            Get
                Return ResourceManager.GetString("ロルファン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロルフェナミン() As String
            Get
                Return ResourceManager.GetString("ロルフェナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロルメタゼパム() As String
            Get
                Return ResourceManager.GetString("ロルメタゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロルラチニブ三角() As String
            Get
                Return ResourceManager.GetString("ロルラチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロレアス配合() As String
            Get
                Return ResourceManager.GetString("ロレアス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロレルコ() As String
            Get
                Return ResourceManager.GetString("ロレルコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンゲス() As String
            Get
                Return ResourceManager.GetString("ロンゲス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンゲリール() As String
            Get
                Return ResourceManager.GetString("ロンゲリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンサーフ配合三角() As String
            Get
                Return ResourceManager.GetString("ロンサーフ配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンステロン() As String
            Get
                Return ResourceManager.GetString("ロンステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンステロン三角() As String
            Get
                Return ResourceManager.GetString("ロンステロン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンバニン() As String
            Get
                Return ResourceManager.GetString("ロンバニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンフルマン() As String
            Get
                Return ResourceManager.GetString("ロンフルマン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンミール() As String
            Get
                Return ResourceManager.GetString("ロンミール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ロンラックス() As String
            Get
                Return ResourceManager.GetString("ロンラックス", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
