Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property アドパン三角() As String
            Get
                Return ResourceManager.GetString("アドパン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドビオール() As String
            Get
                Return ResourceManager.GetString("アドビオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトピクト() As String
            Get
                Return ResourceManager.GetString("アトピクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドフィードパップ() As String
            Get
                Return ResourceManager.GetString("アドフィードパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドベイト静注() As String
            Get
                Return ResourceManager.GetString("アドベイト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトミフェン() As String
            Get
                Return ResourceManager.GetString("アトミフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトミラート() As String
            Get
                Return ResourceManager.GetString("アトミラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトミンＳ() As String
            Get
                Return ResourceManager.GetString("アトミンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドメッセン() As String
            Get
                Return ResourceManager.GetString("アドメッセン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトモキセチン() As String
            Get
                Return ResourceManager.GetString("アトモキセチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトモキセチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アトモキセチン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトラントクリーム() As String
            Get
                Return ResourceManager.GetString("アトラントクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトラント外用液() As String
            Get
                Return ResourceManager.GetString("アトラント外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトラント軟膏() As String
            Get
                Return ResourceManager.GetString("アトラント軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドリアシン注三角() As String
            Get
                Return ResourceManager.GetString("アドリアシン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトルバスタチン() As String
            Get
                Return ResourceManager.GetString("アトルバスタチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトルバスタチンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("アトルバスタチンカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドレナリン注() As String
            Get
                Return ResourceManager.GetString("アドレナリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アドレノクロムモノアミノグアニジンメシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("アドレノクロムモノアミノグアニジンメシル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトロピン注() As String
            Get
                Return ResourceManager.GetString("アトロピン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトロピン硫酸塩() As String
            Get
                Return ResourceManager.GetString("アトロピン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトロピン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("アトロピン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトロベントエロゾル() As String
            Get
                Return ResourceManager.GetString("アトロベントエロゾル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アトワゴリバース静注() As String
            Get
                Return ResourceManager.GetString("アトワゴリバース静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナエブリ皮下注() As String
            Get
                Return ResourceManager.GetString("アナエブリ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナクトC() As String
            Get
                Return ResourceManager.GetString("アナクトC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナグリプチン() As String
            Get
                Return ResourceManager.GetString("アナグリプチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナグリプチンメトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アナグリプチンメトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナグレリド塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("アナグレリド塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナシロール() As String
            Get
                Return ResourceManager.GetString("アナシロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナストロゾール三角() As String
            Get
                Return ResourceManager.GetString("アナストロゾール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナチフェン() As String
            Get
                Return ResourceManager.GetString("アナチフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナバン() As String
            Get
                Return ResourceManager.GetString("アナバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナフラニール() As String
            Get
                Return ResourceManager.GetString("アナフラニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナフラニール点滴静注() As String
            Get
                Return ResourceManager.GetString("アナフラニール点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナペイン注() As String
            Get
                Return ResourceManager.GetString("アナペイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナポレット() As String
            Get
                Return ResourceManager.GetString("アナポレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナミドール() As String
            Get
                Return ResourceManager.GetString("アナミドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナモレリン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("アナモレリン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アナロック() As String
            Get
                Return ResourceManager.GetString("アナロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニスーマ坐剤() As String
            Get
                Return ResourceManager.GetString("アニスーマ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニスタジン() As String
            Get
                Return ResourceManager.GetString("アニスタジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニスト() As String
            Get
                Return ResourceManager.GetString("アニスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニトラール() As String
            Get
                Return ResourceManager.GetString("アニトラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニフロルマブ() As String
            Get
                Return ResourceManager.GetString("アニフロルマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニベソールＳＲ() As String
            Get
                Return ResourceManager.GetString("アニベソールＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニミング() As String
            Get
                Return ResourceManager.GetString("アニミング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニュイティエリプタ() As String
            Get
                Return ResourceManager.GetString("アニュイティエリプタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アニルーメ() As String
            Get
                Return ResourceManager.GetString("アニルーメ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネオール() As String
            Get
                Return ResourceManager.GetString("アネオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネキセート注() As String
            Get
                Return ResourceManager.GetString("アネキセート注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネスタ() As String
            Get
                Return ResourceManager.GetString("アネスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネステジン() As String
            Get
                Return ResourceManager.GetString("アネステジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネトールトリチオン() As String
            Get
                Return ResourceManager.GetString("アネトールトリチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネメトロ点滴静注() As String
            Get
                Return ResourceManager.GetString("アネメトロ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アネレム静注用() As String
            Get
                Return ResourceManager.GetString("アネレム静注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アノーロエリプタ吸入用() As String
            Get
                Return ResourceManager.GetString("アノーロエリプタ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アノプロリン() As String
            Get
                Return ResourceManager.GetString("アノプロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アノレキシノン() As String
            Get
                Return ResourceManager.GetString("アノレキシノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバカビル硫酸塩() As String
            Get
                Return ResourceManager.GetString("アバカビル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバコパン() As String
            Get
                Return ResourceManager.GetString("アバコパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバシンカプタドペゴルナトリウム() As String
            Get
                Return ResourceManager.GetString("アバシンカプタドペゴルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバスチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("アバスチン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバタセプト注() As String
            Get
                Return ResourceManager.GetString("アバタセプト注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アパダムターゼアルファシナキサダムターゼアルファ() As String
            Get
                Return ResourceManager.GetString("アパダムターゼアルファシナキサダムターゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アパティア() As String
            Get
                Return ResourceManager.GetString("アパティア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバトロンボパグマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("アバトロンボパグマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバプロ() As String
            Get
                Return ResourceManager.GetString("アバプロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバルグルコシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("アバルグルコシダーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アパルタミド三角() As String
            Get
                Return ResourceManager.GetString("アパルタミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバルナート() As String
            Get
                Return ResourceManager.GetString("アバルナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバレプト懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("アバレプト懸濁性点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アバロパラチド酢酸塩() As String
            Get
                Return ResourceManager.GetString("アバロパラチド酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アビガン() As String
            Get
                Return ResourceManager.GetString("アビガン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アピキサバン() As String
            Get
                Return ResourceManager.GetString("アピキサバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アビショット() As String
            Get
                Return ResourceManager.GetString("アビショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アピドラ注() As String
            Get
                Return ResourceManager.GetString("アピドラ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アビバクタムナトリウムセフタジジム水和物() As String
            Get
                Return ResourceManager.GetString("アビバクタムナトリウムセフタジジム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アビラテロン酢酸エステル三角() As String
            Get
                Return ResourceManager.GetString("アビラテロン酢酸エステル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アビリット() As String
            Get
                Return ResourceManager.GetString("アビリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アファチニブマレイン酸塩三角() As String
            Get
                Return ResourceManager.GetString("アファチニブマレイン酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフィニトール() As String
            Get
                Return ResourceManager.GetString("アフィニトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフィニトール三角() As String
            Get
                Return ResourceManager.GetString("アフィニトール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフィニトール分散() As String
            Get
                Return ResourceManager.GetString("アフィニトール分散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプシード() As String
            Get
                Return ResourceManager.GetString("アプシード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アブストラル舌下三角() As String
            Get
                Return ResourceManager.GetString("アブストラル舌下三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフゾナ軟膏() As String
            Get
                Return ResourceManager.GetString("アフゾナ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプタコール() As String
            Get
                Return ResourceManager.GetString("アプタコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフタシール() As String
            Get
                Return ResourceManager.GetString("アフタシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフタゾロン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("アフタゾロン口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフタッチ() As String
            Get
                Return ResourceManager.GetString("アフタッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフタッチ口腔用() As String
            Get
                Return ResourceManager.GetString("アフタッチ口腔用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプテシン() As String
            Get
                Return ResourceManager.GetString("アプテシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプニション静注() As String
            Get
                Return ResourceManager.GetString("アプニション静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプネカット() As String
            Get
                Return ResourceManager.GetString("アプネカット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アブラキサン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("アブラキサン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプラクロニジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アプラクロニジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプラチン() As String
            Get
                Return ResourceManager.GetString("アプラチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アブリスボ筋注() As String
            Get
                Return ResourceManager.GetString("アブリスボ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプリトーン() As String
            Get
                Return ResourceManager.GetString("アプリトーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフリベルセプト() As String
            Get
                Return ResourceManager.GetString("アフリベルセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフリベルセプトBS() As String
            Get
                Return ResourceManager.GetString("アフリベルセプトBS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフリベルセプトベータ三角() As String
            Get
                Return ResourceManager.GetString("アフリベルセプトベータ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプリンジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アプリンジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプルウェイ() As String
            Get
                Return ResourceManager.GetString("アプルウェイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプレース() As String
            Get
                Return ResourceManager.GetString("アプレース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプレゾリン() As String
            Get
                Return ResourceManager.GetString("アプレゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプレゾリン注射用() As String
            Get
                Return ResourceManager.GetString("アプレゾリン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプレピタント三角() As String
            Get
                Return ResourceManager.GetString("アプレピタント三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アプレミラスト() As String
            Get
                Return ResourceManager.GetString("アプレミラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフロギス() As String
            Get
                Return ResourceManager.GetString("アフロギス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフロクアロン() As String
            Get
                Return ResourceManager.GetString("アフロクアロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アブロシチニブ() As String
            Get
                Return ResourceManager.GetString("アブロシチニブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アフロゾン() As String
            Get
                Return ResourceManager.GetString("アフロゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アベマイド() As String
            Get
                Return ResourceManager.GetString("アベマイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アベマシクリブ三角() As String
            Get
                Return ResourceManager.GetString("アベマシクリブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アペリール() As String
            Get
                Return ResourceManager.GetString("アペリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アベルマブ三角() As String
            Get
                Return ResourceManager.GetString("アベルマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アベロックス() As String
            Get
                Return ResourceManager.GetString("アベロックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アヘン() As String
            Get
                Return ResourceManager.GetString("アヘン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アヘンチンキ() As String
            Get
                Return ResourceManager.GetString("アヘンチンキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポカイン皮下注() As String
            Get
                Return ResourceManager.GetString("アポカイン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アボコート軟膏() As String
            Get
                Return ResourceManager.GetString("アボコート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポジピン() As String
            Get
                Return ResourceManager.GetString("アポジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アボダース() As String
            Get
                Return ResourceManager.GetString("アボダース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アボダースうがい() As String
            Get
                Return ResourceManager.GetString("アボダースうがい", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アボネックス筋注() As String
            Get
                Return ResourceManager.GetString("アボネックス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポノール() As String
            Get
                Return ResourceManager.GetString("アポノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポハイドローション() As String
            Get
                Return ResourceManager.GetString("アポハイドローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アボビス() As String
            Get
                Return ResourceManager.GetString("アボビス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポプリール() As String
            Get
                Return ResourceManager.GetString("アポプリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポプロン() As String
            Get
                Return ResourceManager.GetString("アポプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポモルヒネ塩酸塩皮下注() As String
            Get
                Return ResourceManager.GetString("アポモルヒネ塩酸塩皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポラキート() As String
            Get
                Return ResourceManager.GetString("アポラキート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アポラスノン() As String
            Get
                Return ResourceManager.GetString("アポラスノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アボルブ() As String
            Get
                Return ResourceManager.GetString("アボルブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アマージ() As String
            Get
                Return ResourceManager.GetString("アマージ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アマゾロン() As String
            Get
                Return ResourceManager.GetString("アマゾロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アマドラ() As String
            Get
                Return ResourceManager.GetString("アマドラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アマリール() As String
            Get
                Return ResourceManager.GetString("アマリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アマルエット配合() As String
            Get
                Return ResourceManager.GetString("アマルエット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アマンタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アマンタジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミヴィッド静注() As String
            Get
                Return ResourceManager.GetString("アミヴィッド静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミオダロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アミオダロン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミオダロン塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("アミオダロン塩酸塩静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミカシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("アミカシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミカシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("アミカシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミサリン() As String
            Get
                Return ResourceManager.GetString("アミサリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミサリン注() As String
            Get
                Return ResourceManager.GetString("アミサリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミゼットB輸液() As String
            Get
                Return ResourceManager.GetString("アミゼットB輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミティーザ() As String
            Get
                Return ResourceManager.GetString("アミティーザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミトリプチリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アミトリプチリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミニック輸液() As String
            Get
                Return ResourceManager.GetString("アミニック輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノバクト配合() As String
            Get
                Return ResourceManager.GetString("アミノバクト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノフィリン() As String
            Get
                Return ResourceManager.GetString("アミノフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノフィリン注() As String
            Get
                Return ResourceManager.GetString("アミノフィリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノマイラン配合() As String
            Get
                Return ResourceManager.GetString("アミノマイラン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノメルク() As String
            Get
                Return ResourceManager.GetString("アミノメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノレバンＥＮ配合() As String
            Get
                Return ResourceManager.GetString("アミノレバンＥＮ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノレバン点滴静注() As String
            Get
                Return ResourceManager.GetString("アミノレバン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノレブリン酸塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("アミノレブリン酸塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノ安息香酸エチル() As String
            Get
                Return ResourceManager.GetString("アミノ安息香酸エチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミノ安息香酸エチル軟膏() As String
            Get
                Return ResourceManager.GetString("アミノ安息香酸エチル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミパレン輸液() As String
            Get
                Return ResourceManager.GetString("アミパレン輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミバンタマブボルヒアルロニダーゼアルファ三角() As String
            Get
                Return ResourceManager.GetString("アミバンタマブボルヒアルロニダーゼアルファ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミバンタマブ三角() As String
            Get
                Return ResourceManager.GetString("アミバンタマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミファンプリジンリン酸塩() As String
            Get
                Return ResourceManager.GetString("アミファンプリジンリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミプリン() As String
            Get
                Return ResourceManager.GetString("アミプリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アミユー配合() As String
            Get
                Return ResourceManager.GetString("アミユー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムヴトラ皮下注() As String
            Get
                Return ResourceManager.GetString("アムヴトラ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムシノニド() As String
            Get
                Return ResourceManager.GetString("アムシノニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムネゾン() As String
            Get
                Return ResourceManager.GetString("アムネゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムノレイク三角() As String
            Get
                Return ResourceManager.GetString("アムノレイク三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムバロ配合() As String
            Get
                Return ResourceManager.GetString("アムバロ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムビゾーム点滴静注() As String
            Get
                Return ResourceManager.GetString("アムビゾーム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムベルビスト静注() As String
            Get
                Return ResourceManager.GetString("アムベルビスト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムホテリシンＢ() As String
            Get
                Return ResourceManager.GetString("アムホテリシンＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムリードクリーム() As String
            Get
                Return ResourceManager.GetString("アムリードクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("アムルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムロジピン() As String
            Get
                Return ResourceManager.GetString("アムロジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("アムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムロジピンベシル酸塩アトルバスタチンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("アムロジピンベシル酸塩アトルバスタチンカルシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムロジピンベシル酸塩カンデサルタンシレキセチル() As String
            Get
                Return ResourceManager.GetString("アムロジピンベシル酸塩カンデサルタンシレキセチル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アムロジン() As String
            Get
                Return ResourceManager.GetString("アムロジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメジール() As String
            Get
                Return ResourceManager.GetString("アメジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメジニウムメチル硫酸塩() As String
            Get
                Return ResourceManager.GetString("アメジニウムメチル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメジニン() As String
            Get
                Return ResourceManager.GetString("アメジニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメナメビル() As String
            Get
                Return ResourceManager.GetString("アメナメビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメナリーフ() As String
            Get
                Return ResourceManager.GetString("アメナリーフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメパロモ() As String
            Get
                Return ResourceManager.GetString("アメパロモ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アメルＳ() As String
            Get
                Return ResourceManager.GetString("アメルＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキサピン() As String
            Get
                Return ResourceManager.GetString("アモキサピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキサン() As String
            Get
                Return ResourceManager.GetString("アモキサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリン() As String
            Get
                Return ResourceManager.GetString("アモキシシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリンクラリスロマイシンラベプラゾール() As String
            Get
                Return ResourceManager.GetString("アモキシシリンクラリスロマイシンラベプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリンクラリスロマイシンランソプラゾール() As String
            Get
                Return ResourceManager.GetString("アモキシシリンクラリスロマイシンランソプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリンボノプラザンフマル酸塩メトロニダゾール() As String
            Get
                Return ResourceManager.GetString("アモキシシリンボノプラザンフマル酸塩メトロニダゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリンメトロニダゾールラベプラゾール() As String
            Get
                Return ResourceManager.GetString("アモキシシリンメトロニダゾールラベプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリンメトロニダゾールランソプラゾール() As String
            Get
                Return ResourceManager.GetString("アモキシシリンメトロニダゾールランソプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリン水和物クラブラン酸カリウム() As String
            Get
                Return ResourceManager.GetString("アモキシシリン水和物クラブラン酸カリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモキシシリン水和物クラリスロマイシンボノプラザンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("アモキシシリン水和物クラリスロマイシンボノプラザンフマル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモスラロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("アモスラロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモセパシン() As String
            Get
                Return ResourceManager.GetString("アモセパシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモバルビタール() As String
            Get
                Return ResourceManager.GetString("アモバルビタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモバン() As String
            Get
                Return ResourceManager.GetString("アモバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモバンテス() As String
            Get
                Return ResourceManager.GetString("アモバンテス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモペニキシン() As String
            Get
                Return ResourceManager.GetString("アモペニキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモリン() As String
            Get
                Return ResourceManager.GetString("アモリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アモロルフィン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アモロルフィン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラーゼ() As String
            Get
                Return ResourceManager.GetString("アラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラエビン() As String
            Get
                Return ResourceManager.GetString("アラエビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラグリオ三角() As String
            Get
                Return ResourceManager.GetString("アラグリオ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラジオフ点眼() As String
            Get
                Return ResourceManager.GetString("アラジオフ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラセナＡクリーム() As String
            Get
                Return ResourceManager.GetString("アラセナＡクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラセナA点滴静注() As String
            Get
                Return ResourceManager.GetString("アラセナA点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラセナＡ軟膏() As String
            Get
                Return ResourceManager.GetString("アラセナＡ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラセプリル() As String
            Get
                Return ResourceManager.GetString("アラセプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラセプル() As String
            Get
                Return ResourceManager.GetString("アラセプル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラニジピン() As String
            Get
                Return ResourceManager.GetString("アラニジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラノンジー静注三角() As String
            Get
                Return ResourceManager.GetString("アラノンジー静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラバ() As String
            Get
                Return ResourceManager.GetString("アラバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラベル三角() As String
            Get
                Return ResourceManager.GetString("アラベル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アラミスト点鼻噴霧用() As String
            Get
                Return ResourceManager.GetString("アラミスト点鼻噴霧用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アランタ() As String
            Get
                Return ResourceManager.GetString("アランタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アランダール() As String
            Get
                Return ResourceManager.GetString("アランダール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリアロンＦ() As String
            Get
                Return ResourceManager.GetString("アリアロンＦ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリーゼＮ() As String
            Get
                Return ResourceManager.GetString("アリーゼＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property アリーゼＳ配合() As String
            Get
                Return ResourceManager.GetString("アリーゼＳ配合", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
