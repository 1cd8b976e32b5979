Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property ウイキョウ茴香() As String
            Get
                Return ResourceManager.GetString("ウイキョウ茴香", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴィキラックス配合() As String
            Get
                Return ResourceManager.GetString("ヴィキラックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウィットコップ懸濁用配合() As String
            Get
                Return ResourceManager.GetString("ウィットコップ懸濁用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウィフガート点滴静注() As String
            Get
                Return ResourceManager.GetString("ウィフガート点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウインクルＮ() As String
            Get
                Return ResourceManager.GetString("ウインクルＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウインタミン() As String
            Get
                Return ResourceManager.GetString("ウインタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウイントマイロン() As String
            Get
                Return ResourceManager.GetString("ウイントマイロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウイントリン() As String
            Get
                Return ResourceManager.GetString("ウイントリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウェールナラ配合() As String
            Get
                Return ResourceManager.GetString("ウェールナラ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウエッシュクリーン() As String
            Get
                Return ResourceManager.GetString("ウエッシュクリーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウェリレグ三角() As String
            Get
                Return ResourceManager.GetString("ウェリレグ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウエルパス手指消毒() As String
            Get
                Return ResourceManager.GetString("ウエルパス手指消毒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウェルビー() As String
            Get
                Return ResourceManager.GetString("ウェルビー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴェロニカ() As String
            Get
                Return ResourceManager.GetString("ヴェロニカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴェロニカ三角() As String
            Get
                Return ResourceManager.GetString("ヴェロニカ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴォトリエント三角() As String
            Get
                Return ResourceManager.GetString("ヴォトリエント三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴォリブリス() As String
            Get
                Return ResourceManager.GetString("ヴォリブリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウガコール() As String
            Get
                Return ResourceManager.GetString("ウガコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウゴービ皮下注() As String
            Get
                Return ResourceManager.GetString("ウゴービ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウステキヌマブ皮下注() As String
            Get
                Return ResourceManager.GetString("ウステキヌマブ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウタゲン配合() As String
            Get
                Return ResourceManager.GetString("ウタゲン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウテメック() As String
            Get
                Return ResourceManager.GetString("ウテメック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウテメナール() As String
            Get
                Return ResourceManager.GetString("ウテメナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウテメリン() As String
            Get
                Return ResourceManager.GetString("ウテメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウテメリン注() As String
            Get
                Return ResourceManager.GetString("ウテメリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウテロン() As String
            Get
                Return ResourceManager.GetString("ウテロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウトロゲスタン膣用() As String
            Get
                Return ResourceManager.GetString("ウトロゲスタン膣用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウナスチン() As String
            Get
                Return ResourceManager.GetString("ウナスチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウナセラ() As String
            Get
                Return ResourceManager.GetString("ウナセラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウナセルス() As String
            Get
                Return ResourceManager.GetString("ウナセルス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウノルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ウノルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウパシカルセトナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ウパシカルセトナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウパシタ静注() As String
            Get
                Return ResourceManager.GetString("ウパシタ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウパダシチニブ水和物() As String
            Get
                Return ResourceManager.GetString("ウパダシチニブ水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウビロン() As String
            Get
                Return ResourceManager.GetString("ウビロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウフェナマート() As String
            Get
                Return ResourceManager.GetString("ウフェナマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウブテック() As String
            Get
                Return ResourceManager.GetString("ウブテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウプトラビ() As String
            Get
                Return ResourceManager.GetString("ウプトラビ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウブレチド() As String
            Get
                Return ResourceManager.GetString("ウブレチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウブレチド点眼() As String
            Get
                Return ResourceManager.GetString("ウブレチド点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウベニメクス三角() As String
            Get
                Return ResourceManager.GetString("ウベニメクス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウメクリジニウム臭化物() As String
            Get
                Return ResourceManager.GetString("ウメクリジニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩() As String
            Get
                Return ResourceManager.GetString("ウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウラジロガシエキス() As String
            Get
                Return ResourceManager.GetString("ウラジロガシエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウラピジル() As String
            Get
                Return ResourceManager.GetString("ウラピジル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウラリット配合() As String
            Get
                Return ResourceManager.GetString("ウラリット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリアデック() As String
            Get
                Return ResourceManager.GetString("ウリアデック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリキュア() As String
            Get
                Return ResourceManager.GetString("ウリキュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリトス() As String
            Get
                Return ResourceManager.GetString("ウリトス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリナスタチン() As String
            Get
                Return ResourceManager.GetString("ウリナスタチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリプロス() As String
            Get
                Return ResourceManager.GetString("ウリプロス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリモックスクリーム() As String
            Get
                Return ResourceManager.GetString("ウリモックスクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリモックス軟膏() As String
            Get
                Return ResourceManager.GetString("ウリモックス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウリンメット配合() As String
            Get
                Return ResourceManager.GetString("ウリンメット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルグート() As String
            Get
                Return ResourceManager.GetString("ウルグート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルクゾール配合() As String
            Get
                Return ResourceManager.GetString("ウルクゾール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルゲント() As String
            Get
                Return ResourceManager.GetString("ウルゲント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルサミック() As String
            Get
                Return ResourceManager.GetString("ウルサミック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルソ() As String
            Get
                Return ResourceManager.GetString("ウルソ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルソデオキシコール酸() As String
            Get
                Return ResourceManager.GetString("ウルソデオキシコール酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルソトラン() As String
            Get
                Return ResourceManager.GetString("ウルソトラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルソニン() As String
            Get
                Return ResourceManager.GetString("ウルソニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルティブロ吸入用() As String
            Get
                Return ResourceManager.GetString("ウルティブロ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルデストン() As String
            Get
                Return ResourceManager.GetString("ウルデストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルデナシン() As String
            Get
                Return ResourceManager.GetString("ウルデナシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウルペティック() As String
            Get
                Return ResourceManager.GetString("ウルペティック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウレア() As String
            Get
                Return ResourceManager.GetString("ウレア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウレパールクリーム() As String
            Get
                Return ResourceManager.GetString("ウレパールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウレパールローション() As String
            Get
                Return ResourceManager.GetString("ウレパールローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロアシス配合() As String
            Get
                Return ResourceManager.GetString("ウロアシス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロカルン() As String
            Get
                Return ResourceManager.GetString("ウロカルン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロキナーゼ() As String
            Get
                Return ResourceManager.GetString("ウロキナーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロステート() As String
            Get
                Return ResourceManager.GetString("ウロステート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロスロール() As String
            Get
                Return ResourceManager.GetString("ウロスロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロナーゼ注() As String
            Get
                Return ResourceManager.GetString("ウロナーゼ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロナベリン() As String
            Get
                Return ResourceManager.GetString("ウロナベリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロミテキサン注() As String
            Get
                Return ResourceManager.GetString("ウロミテキサン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウロリープ() As String
            Get
                Return ResourceManager.GetString("ウロリープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウンケイトウ温経湯() As String
            Get
                Return ResourceManager.GetString("ウンケイトウ温経湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ウンセイイン温清飲() As String
            Get
                Return ResourceManager.GetString("ウンセイイン温清飲", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エアーサロンパス() As String
            Get
                Return ResourceManager.GetString("エアーサロンパス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エアーナース() As String
            Get
                Return ResourceManager.GetString("エアーナース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エアウィン皮下() As String
            Get
                Return ResourceManager.GetString("エアウィン皮下", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エアゾリンＤ１() As String
            Get
                Return ResourceManager.GetString("エアゾリンＤ１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エアリート() As String
            Get
                Return ResourceManager.GetString("エアリート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エイゾプト懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("エイゾプト懸濁性点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エイフスチラ静注() As String
            Get
                Return ResourceManager.GetString("エイフスチラ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エイベリス点眼() As String
            Get
                Return ResourceManager.GetString("エイベリス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エイムゲン() As String
            Get
                Return ResourceManager.GetString("エイムゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エヴキーザ点滴静注() As String
            Get
                Return ResourceManager.GetString("エヴキーザ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エーシーコール() As String
            Get
                Return ResourceManager.GetString("エーシーコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エースコール() As String
            Get
                Return ResourceManager.GetString("エースコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エースミン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("エースミン口腔用軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エカード配合() As String
            Get
                Return ResourceManager.GetString("エカード配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エカテリシン() As String
            Get
                Return ResourceManager.GetString("エカテリシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エカベトＮａ() As String
            Get
                Return ResourceManager.GetString("エカベトＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エカベトナトリウム() As String
            Get
                Return ResourceManager.GetString("エカベトナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エキザルベ() As String
            Get
                Return ResourceManager.GetString("エキザルベ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エキシデンサー皮下注() As String
            Get
                Return ResourceManager.GetString("エキシデンサー皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エキセナチド() As String
            Get
                Return ResourceManager.GetString("エキセナチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エキセメスタン三角() As String
            Get
                Return ResourceManager.GetString("エキセメスタン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクア() As String
            Get
                Return ResourceManager.GetString("エクア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エグアレンナトリウム() As String
            Get
                Return ResourceManager.GetString("エグアレンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクザール注三角() As String
            Get
                Return ResourceManager.GetString("エクザール注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクサシン注() As String
            Get
                Return ResourceManager.GetString("エクサシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクジェイド() As String
            Get
                Return ResourceManager.GetString("エクジェイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクストラニール腹膜透析液() As String
            Get
                Return ResourceManager.GetString("エクストラニール腹膜透析液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクスメート() As String
            Get
                Return ResourceManager.GetString("エクスメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクセグラン() As String
            Get
                Return ResourceManager.GetString("エクセグラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクセミド() As String
            Get
                Return ResourceManager.GetString("エクセミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクセラーゼ配合() As String
            Get
                Return ResourceManager.GetString("エクセラーゼ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクセルダームクリーム() As String
            Get
                Return ResourceManager.GetString("エクセルダームクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクセルダーム外用液() As String
            Get
                Return ResourceManager.GetString("エクセルダーム外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクテリー錠() As String
            Get
                Return ResourceManager.GetString("エクテリー錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクバール() As String
            Get
                Return ResourceManager.GetString("エクバール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクフィナ() As String
            Get
                Return ResourceManager.GetString("エクフィナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクメット配合() As String
            Get
                Return ResourceManager.GetString("エクメット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクラークリーム() As String
            Get
                Return ResourceManager.GetString("エクラークリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクラープラスター() As String
            Get
                Return ResourceManager.GetString("エクラープラスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクラーローション() As String
            Get
                Return ResourceManager.GetString("エクラーローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクラー軟膏() As String
            Get
                Return ResourceManager.GetString("エクラー軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクリズマブ() As String
            Get
                Return ResourceManager.GetString("エクリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクリラジェヌエア() As String
            Get
                Return ResourceManager.GetString("エクリラジェヌエア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エクロックゲル() As String
            Get
                Return ResourceManager.GetString("エクロックゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("エコナゾール硝酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エコラン() As String
            Get
                Return ResourceManager.GetString("エコラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エコリシン点眼() As String
            Get
                Return ResourceManager.GetString("エコリシン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エコリシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("エコリシン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エサキセレノン() As String
            Get
                Return ResourceManager.GetString("エサキセレノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エザルミア三角() As String
            Get
                Return ResourceManager.GetString("エザルミア三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エサンブトール() As String
            Get
                Return ResourceManager.GetString("エサンブトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エジェンヌ() As String
            Get
                Return ResourceManager.GetString("エジェンヌ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エジャイモ点滴静注() As String
            Get
                Return ResourceManager.GetString("エジャイモ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エジュラント() As String
            Get
                Return ResourceManager.GetString("エジュラント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスエーワン配合三角() As String
            Get
                Return ResourceManager.GetString("エスエーワン配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスカゾール() As String
            Get
                Return ResourceManager.GetString("エスカゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスカトニール筋注() As String
            Get
                Return ResourceManager.GetString("エスカトニール筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスカロン() As String
            Get
                Return ResourceManager.GetString("エスカロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスクレ坐剤() As String
            Get
                Return ResourceManager.GetString("エスクレ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスシタロプラム() As String
            Get
                Return ResourceManager.GetString("エスシタロプラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスシタロプラムシュウ酸塩() As String
            Get
                Return ResourceManager.GetString("エスシタロプラムシュウ酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスゾピクロン() As String
            Get
                Return ResourceManager.GetString("エスゾピクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスタゾラム() As String
            Get
                Return ResourceManager.GetString("エスタゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エステトロール水和物ドロスピレノン() As String
            Get
                Return ResourceManager.GetString("エステトロール水和物ドロスピレノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスデラート() As String
            Get
                Return ResourceManager.GetString("エスデラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エステリノール() As String
            Get
                Return ResourceManager.GetString("エステリノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エステルチン() As String
            Get
                Return ResourceManager.GetString("エステルチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラーナテープ() As String
            Get
                Return ResourceManager.GetString("エストラーナテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラサイト三角() As String
            Get
                Return ResourceManager.GetString("エストラサイト三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラジオール() As String
            Get
                Return ResourceManager.GetString("エストラジオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラジオールレボノルゲストレル() As String
            Get
                Return ResourceManager.GetString("エストラジオールレボノルゲストレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラジオール吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("エストラジオール吉草酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラジオール酢酸ノルエチステロン() As String
            Get
                Return ResourceManager.GetString("エストラジオール酢酸ノルエチステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラムスチンリン酸エステルナトリウム三角() As String
            Get
                Return ResourceManager.GetString("エストラムスチンリン酸エステルナトリウム三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストラムスチンリン酸エステルナトリウム水和物三角() As String
            Get
                Return ResourceManager.GetString("エストラムスチンリン酸エステルナトリウム水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストリール() As String
            Get
                Return ResourceManager.GetString("エストリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストリール膣錠() As String
            Get
                Return ResourceManager.GetString("エストリール膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストリオール() As String
            Get
                Return ResourceManager.GetString("エストリオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エストリオール膣錠() As String
            Get
                Return ResourceManager.GetString("エストリオール膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスパレキサン() As String
            Get
                Return ResourceManager.GetString("エスパレキサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスフルルビプロフェン() As String
            Get
                Return ResourceManager.GetString("エスフルルビプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスペタット点鼻() As String
            Get
                Return ResourceManager.GetString("エスペタット点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスペラン() As String
            Get
                Return ResourceManager.GetString("エスペラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスベリベン() As String
            Get
                Return ResourceManager.GetString("エスベリベン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスポー注() As String
            Get
                Return ResourceManager.GetString("エスポー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスメラルダ() As String
            Get
                Return ResourceManager.GetString("エスメラルダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスモロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("エスモロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスラックス静注() As String
            Get
                Return ResourceManager.GetString("エスラックス静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスワンエヌピー配合三角() As String
            Get
                Return ResourceManager.GetString("エスワンエヌピー配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスワンケーケー配合三角() As String
            Get
                Return ResourceManager.GetString("エスワンケーケー配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスワンタイホウ配合三角() As String
            Get
                Return ResourceManager.GetString("エスワンタイホウ配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エスワンメイジ配合三角() As String
            Get
                Return ResourceManager.GetString("エスワンメイジ配合三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エゼアト配合() As String
            Get
                Return ResourceManager.GetString("エゼアト配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エゼチミブ() As String
            Get
                Return ResourceManager.GetString("エゼチミブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エゼチミブアトルバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("エゼチミブアトルバスタチンカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エゼチミブロスバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("エゼチミブロスバスタチンカルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エセブロン() As String
            Get
                Return ResourceManager.GetString("エセブロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エソメプラゾール() As String
            Get
                Return ResourceManager.GetString("エソメプラゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エソメプラゾールマグネシウム水和物() As String
            Get
                Return ResourceManager.GetString("エソメプラゾールマグネシウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エタクレート() As String
            Get
                Return ResourceManager.GetString("エタクレート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エタネルセプトBS皮下注() As String
            Get
                Return ResourceManager.GetString("エタネルセプトBS皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エダラボン() As String
            Get
                Return ResourceManager.GetString("エダラボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エダラボン点滴静注() As String
            Get
                Return ResourceManager.GetString("エダラボン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エタンブトール塩酸塩() As String
            Get
                Return ResourceManager.GetString("エタンブトール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチオナミド() As String
            Get
                Return ResourceManager.GetString("エチオナミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチカーム() As String
            Get
                Return ResourceManager.GetString("エチカーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチセダン() As String
            Get
                Return ResourceManager.GetString("エチセダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチゾラム() As String
            Get
                Return ResourceManager.GetString("エチゾラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチゾラン() As String
            Get
                Return ResourceManager.GetString("エチゾラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチドロン酸二ナトリウム() As String
            Get
                Return ResourceManager.GetString("エチドロン酸二ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチニルエストラジオールデソゲストレル() As String
            Get
                Return ResourceManager.GetString("エチニルエストラジオールデソゲストレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチニルエストラジオールドロスピレノン() As String
            Get
                Return ResourceManager.GetString("エチニルエストラジオールドロスピレノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチニルエストラジオールノルエチステロン() As String
            Get
                Return ResourceManager.GetString("エチニルエストラジオールノルエチステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチニルエストラジオールノルゲストレル() As String
            Get
                Return ResourceManager.GetString("エチニルエストラジオールノルゲストレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチニルエストラジオールレボノルゲストレル() As String
            Get
                Return ResourceManager.GetString("エチニルエストラジオールレボノルゲストレル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチニルエストラジオール三角() As String
            Get
                Return ResourceManager.GetString("エチニルエストラジオール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチルコハク酸エリスロマイシン() As String
            Get
                Return ResourceManager.GetString("エチルコハク酸エリスロマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチルモルヒネ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("エチルモルヒネ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エチレフリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("エチレフリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エックスフォージ配合() As String
            Get
                Return ResourceManager.GetString("エックスフォージ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エッピカジュツトウ越婢加朮湯() As String
            Get
                Return ResourceManager.GetString("エッピカジュツトウ越婢加朮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エディロール() As String
            Get
                Return ResourceManager.GetString("エディロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エデト酸カルシウムナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("エデト酸カルシウムナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エテルカルセチド塩酸塩() As String
            Get
                Return ResourceManager.GetString("エテルカルセチド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エテンザミド() As String
            Get
                Return ResourceManager.GetString("エテンザミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エドキサバントシル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("エドキサバントシル酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトキシスクレロール注() As String
            Get
                Return ResourceManager.GetString("エトキシスクレロール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトスクシミド() As String
            Get
                Return ResourceManager.GetString("エトスクシミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトトイン() As String
            Get
                Return ResourceManager.GetString("エトトイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトドラク() As String
            Get
                Return ResourceManager.GetString("エトドラク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトナーゼ() As String
            Get
                Return ResourceManager.GetString("エトナーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトポシド三角() As String
            Get
                Return ResourceManager.GetString("エトポシド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトポシド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("エトポシド点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトラシモド() As String
            Get
                Return ResourceManager.GetString("エトラシモド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトラビリン() As String
            Get
                Return ResourceManager.GetString("エトラビリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エドルミズ三角() As String
            Get
                Return ResourceManager.GetString("エドルミズ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エトレチナート() As String
            Get
                Return ResourceManager.GetString("エトレチナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エドロホニウム塩化物() As String
            Get
                Return ResourceManager.GetString("エドロホニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナジア吸入用() As String
            Get
                Return ResourceManager.GetString("エナジア吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナラート() As String
            Get
                Return ResourceManager.GetString("エナラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナラプリル() As String
            Get
                Return ResourceManager.GetString("エナラプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナラプリルマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("エナラプリルマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナラメルク() As String
            Get
                Return ResourceManager.GetString("エナラメルク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナリン() As String
            Get
                Return ResourceManager.GetString("エナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナルモン() As String
            Get
                Return ResourceManager.GetString("エナルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナルモンデポー筋注() As String
            Get
                Return ResourceManager.GetString("エナルモンデポー筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナルモン三角() As String
            Get
                Return ResourceManager.GetString("エナルモン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナロイ() As String
            Get
                Return ResourceManager.GetString("エナロイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property エナロデュスタット() As String
            Get
                Return ResourceManager.GetString("エナロデュスタット", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
