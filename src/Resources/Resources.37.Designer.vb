Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property ベナゼップ() As String
            Get
                Return ResourceManager.GetString("ベナゼップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナゼプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベナゼプリル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナパスタ軟膏() As String
            Get
                Return ResourceManager.GetString("ベナパスタ軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナピー() As String
            Get
                Return ResourceManager.GetString("ベナピー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナリール() As String
            Get
                Return ResourceManager.GetString("ベナリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナンザール() As String
            Get
                Return ResourceManager.GetString("ベナンザール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナンザ点眼() As String
            Get
                Return ResourceManager.GetString("ベナンザ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナンジール() As String
            Get
                Return ResourceManager.GetString("ベナンジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベナンバックス注() As String
            Get
                Return ResourceManager.GetString("ベナンバックス注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベニジピン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペニシラミン() As String
            Get
                Return ResourceManager.GetString("ペニシラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベニトーワ() As String
            Get
                Return ResourceManager.GetString("ベニトーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペニフォー() As String
            Get
                Return ResourceManager.GetString("ペニフォー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネキサート塩酸塩ベータデクス() As String
            Get
                Return ResourceManager.GetString("ベネキサート塩酸塩ベータデクス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネクレクスタ三角() As String
            Get
                Return ResourceManager.GetString("ベネクレクスタ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネシッド() As String
            Get
                Return ResourceManager.GetString("ベネシッド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネット() As String
            Get
                Return ResourceManager.GetString("ベネット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネトクラクス三角() As String
            Get
                Return ResourceManager.GetString("ベネトクラクス三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネトリン() As String
            Get
                Return ResourceManager.GetString("ベネトリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネフィクス静注() As String
            Get
                Return ResourceManager.GetString("ベネフィクス静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベネン() As String
            Get
                Return ResourceManager.GetString("ベネン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベノキシール点眼() As String
            Get
                Return ResourceManager.GetString("ベノキシール点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベノジール() As String
            Get
                Return ResourceManager.GetString("ベノジール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパアクト配合() As String
            Get
                Return ResourceManager.GetString("ヘパアクト配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベハイド() As String
            Get
                Return ResourceManager.GetString("ベハイド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベハイドＲＡ配合() As String
            Get
                Return ResourceManager.GetString("ベハイドＲＡ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベバシズマブBS点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ベバシズマブBS点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパダーム() As String
            Get
                Return ResourceManager.GetString("ヘパダーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパフィルド透析用() As String
            Get
                Return ResourceManager.GetString("ヘパフィルド透析用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパフラッシュ() As String
            Get
                Return ResourceManager.GetString("ヘパフラッシュ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリンCａ注() As String
            Get
                Return ResourceManager.GetString("ヘパリンCａ注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリンNaロック() As String
            Get
                Return ResourceManager.GetString("ヘパリンNaロック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリンNa注() As String
            Get
                Return ResourceManager.GetString("ヘパリンNa注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリンＺ() As String
            Get
                Return ResourceManager.GetString("ヘパリンＺ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリンカルシウム注() As String
            Get
                Return ResourceManager.GetString("ヘパリンカルシウム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリンナトリウム注() As String
            Get
                Return ResourceManager.GetString("ヘパリンナトリウム注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパリン類似物質() As String
            Get
                Return ResourceManager.GetString("ヘパリン類似物質", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘパンＥＤ配合内用剤() As String
            Get
                Return ResourceManager.GetString("ヘパンＥＤ配合内用剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベバントロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベバントロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベピオゲル() As String
            Get
                Return ResourceManager.GetString("ベピオゲル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペピミドール() As String
            Get
                Return ResourceManager.GetString("ペピミドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペフィシチニブ臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("ペフィシチニブ臭化水素酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベプシド三角() As String
            Get
                Return ResourceManager.GetString("ベプシド三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベプシド注三角() As String
            Get
                Return ResourceManager.GetString("ベプシド注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘブスブリンIH静注() As String
            Get
                Return ResourceManager.GetString("ヘブスブリンIH静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘブスブリン筋注() As String
            Get
                Return ResourceManager.GetString("ヘブスブリン筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘプセラ() As String
            Get
                Return ResourceManager.GetString("ヘプセラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘプタバックスII水性懸濁注() As String
            Get
                Return ResourceManager.GetString("ヘプタバックスII水性懸濁注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベプラリード() As String
            Get
                Return ResourceManager.GetString("ベプラリード", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベプリコール() As String
            Get
                Return ResourceManager.GetString("ベプリコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベプリジル塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベプリジル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベプリジル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ベプリジル塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペプレオ注三角() As String
            Get
                Return ResourceManager.GetString("ペプレオ注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘプロニカート() As String
            Get
                Return ResourceManager.GetString("ヘプロニカート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペプロマイシン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("ペプロマイシン硫酸塩三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘブン() As String
            Get
                Return ResourceManager.GetString("ヘブン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペペシン() As String
            Get
                Return ResourceManager.GetString("ペペシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベベロン() As String
            Get
                Return ResourceManager.GetString("ベベロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベポタスチンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("ベポタスチンベシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペマジール三角() As String
            Get
                Return ResourceManager.GetString("ペマジール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペマフィブラート() As String
            Get
                Return ResourceManager.GetString("ペマフィブラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘマレキート() As String
            Get
                Return ResourceManager.GetString("ヘマレキート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘマンジオル() As String
            Get
                Return ResourceManager.GetString("ヘマンジオル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミガチニブ三角() As String
            Get
                Return ResourceManager.GetString("ペミガチニブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミストメルク() As String
            Get
                Return ResourceManager.GetString("ペミストメルク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミラストン() As String
            Get
                Return ResourceManager.GetString("ペミラストン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミラストン点眼() As String
            Get
                Return ResourceManager.GetString("ペミラストン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミリドン点眼() As String
            Get
                Return ResourceManager.GetString("ペミリドン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミロラストＫ() As String
            Get
                Return ResourceManager.GetString("ペミロラストＫ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミロラストＫ点眼() As String
            Get
                Return ResourceManager.GetString("ペミロラストＫ点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペミロラストカリウム() As String
            Get
                Return ResourceManager.GetString("ペミロラストカリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘミン() As String
            Get
                Return ResourceManager.GetString("ヘミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘムアグルチニン() As String
            Get
                Return ResourceManager.GetString("ヘムアグルチニン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペムブロリズマブ三角() As String
            Get
                Return ResourceManager.GetString("ペムブロリズマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベムペド酸() As String
            Get
                Return ResourceManager.GetString("ベムペド酸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘムライブラ皮下注() As String
            Get
                Return ResourceManager.GetString("ヘムライブラ皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベムラフェニブ三角() As String
            Get
                Return ResourceManager.GetString("ベムラフェニブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベムリディ() As String
            Get
                Return ResourceManager.GetString("ベムリディ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペメトレキセドナトリウム水和物三角() As String
            Get
                Return ResourceManager.GetString("ペメトレキセドナトリウム水和物三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペメトレキセド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ペメトレキセド点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモクロン() As String
            Get
                Return ResourceManager.GetString("ヘモクロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property へモコアグラーゼ() As String
            Get
                Return ResourceManager.GetString("へモコアグラーゼ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモザ() As String
            Get
                Return ResourceManager.GetString("ヘモザ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモジャスト() As String
            Get
                Return ResourceManager.GetString("ヘモジャスト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモタイト() As String
            Get
                Return ResourceManager.GetString("ヘモタイト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモナーゼ配合() As String
            Get
                Return ResourceManager.GetString("ヘモナーゼ配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモポリゾン軟膏() As String
            Get
                Return ResourceManager.GetString("ヘモポリゾン軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモリール() As String
            Get
                Return ResourceManager.GetString("ヘモリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモリサット() As String
            Get
                Return ResourceManager.GetString("ヘモリサット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペモリン() As String
            Get
                Return ResourceManager.GetString("ペモリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモリンガル舌下() As String
            Get
                Return ResourceManager.GetString("ヘモリンガル舌下", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘモレックス軟膏() As String
            Get
                Return ResourceManager.GetString("ヘモレックス軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラグルセラーゼアルファ() As String
            Get
                Return ResourceManager.GetString("ベラグルセラーゼアルファ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラサスＬＡ() As String
            Get
                Return ResourceManager.GetString("ベラサスＬＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラストリン() As String
            Get
                Return ResourceManager.GetString("ベラストリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペラゾリン三角() As String
            Get
                Return ResourceManager.GetString("ペラゾリン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラチン() As String
            Get
                Return ResourceManager.GetString("ベラチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラドルリン() As String
            Get
                Return ResourceManager.GetString("ベラドルリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペラニンデポー筋注() As String
            Get
                Return ResourceManager.GetString("ペラニンデポー筋注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラパミル塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベラパミル塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラパミル塩酸塩静注() As String
            Get
                Return ResourceManager.GetString("ベラパミル塩酸塩静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペラプリン() As String
            Get
                Return ResourceManager.GetString("ペラプリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラプロストＮａ() As String
            Get
                Return ResourceManager.GetString("ベラプロストＮａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラプロストナトリウム() As String
            Get
                Return ResourceManager.GetString("ベラプロストナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベラホルテン() As String
            Get
                Return ResourceManager.GetString("ベラホルテン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペラミビル水和物() As String
            Get
                Return ResourceManager.GetString("ペラミビル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベランタマブマホドチン三角() As String
            Get
                Return ResourceManager.GetString("ベランタマブマホドチン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペランパネル水和物() As String
            Get
                Return ResourceManager.GetString("ペランパネル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリアクチン() As String
            Get
                Return ResourceManager.GetString("ペリアクチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリアス() As String
            Get
                Return ResourceManager.GetString("ペリアス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリアトールＳＲ() As String
            Get
                Return ResourceManager.GetString("ベリアトールＳＲ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリーズ() As String
            Get
                Return ResourceManager.GetString("ベリーズ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリオクリン歯科用軟膏() As String
            Get
                Return ResourceManager.GetString("ペリオクリン歯科用軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリキューボ() As String
            Get
                Return ResourceManager.GetString("ベリキューボ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリシット() As String
            Get
                Return ResourceManager.GetString("ペリシット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリセート腹膜透析液() As String
            Get
                Return ResourceManager.GetString("ペリセート腹膜透析液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリゼリン() As String
            Get
                Return ResourceManager.GetString("ペリゼリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリチーム配合顆粒() As String
            Get
                Return ResourceManager.GetString("ベリチーム配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリナートP静注() As String
            Get
                Return ResourceManager.GetString("ベリナートP静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリナート皮下注() As String
            Get
                Return ResourceManager.GetString("ベリナート皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリフィール歯科用軟膏() As String
            Get
                Return ResourceManager.GetString("ペリフィール歯科用軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリプラストPコンビセット() As String
            Get
                Return ResourceManager.GetString("ベリプラストPコンビセット", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベリムマブ() As String
            Get
                Return ResourceManager.GetString("ベリムマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリンシール() As String
            Get
                Return ResourceManager.GetString("ペリンシール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリンドプリル() As String
            Get
                Return ResourceManager.GetString("ペリンドプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペリンドプリルエルブミン() As String
            Get
                Return ResourceManager.GetString("ペリンドプリルエルブミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルイシグアト() As String
            Get
                Return ResourceManager.GetString("ベルイシグアト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルカラート() As String
            Get
                Return ResourceManager.GetString("ペルカラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルキシール() As String
            Get
                Return ResourceManager.GetString("ペルキシール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルクスロン() As String
            Get
                Return ResourceManager.GetString("ベルクスロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルグフォルム() As String
            Get
                Return ResourceManager.GetString("ベルグフォルム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルケイド注三角() As String
            Get
                Return ResourceManager.GetString("ベルケイド注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルゴリド() As String
            Get
                Return ResourceManager.GetString("ペルゴリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルゴリドメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ペルゴリドメシル酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルゴリン() As String
            Get
                Return ResourceManager.GetString("ペルゴリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルサール() As String
            Get
                Return ResourceManager.GetString("ペルサール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルサン() As String
            Get
                Return ResourceManager.GetString("ベルサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルサンチン() As String
            Get
                Return ResourceManager.GetString("ペルサンチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルジピン() As String
            Get
                Return ResourceManager.GetString("ペルジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルジピン注射液() As String
            Get
                Return ResourceManager.GetString("ペルジピン注射液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルスサイド() As String
            Get
                Return ResourceManager.GetString("ヘルスサイド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルズチファン三角() As String
            Get
                Return ResourceManager.GetString("ベルズチファン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルスピティ() As String
            Get
                Return ResourceManager.GetString("ベルスピティ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルソムラ() As String
            Get
                Return ResourceManager.GetString("ベルソムラ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルタゾン三角() As String
            Get
                Return ResourceManager.GetString("ペルタゾン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルチスタン() As String
            Get
                Return ResourceManager.GetString("ペルチスタン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルツズマブトラスツズマブボルヒアルロニダーゼアルファ三角() As String
            Get
                Return ResourceManager.GetString("ペルツズマブトラスツズマブボルヒアルロニダーゼアルファ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルツズマブ三角() As String
            Get
                Return ResourceManager.GetString("ペルツズマブ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルツベース() As String
            Get
                Return ResourceManager.GetString("ヘルツベース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルテッサ() As String
            Get
                Return ResourceManager.GetString("ベルテッサ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルテポルフィン() As String
            Get
                Return ResourceManager.GetString("ベルテポルフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルデリール() As String
            Get
                Return ResourceManager.GetString("ベルデリール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルトリド() As String
            Get
                Return ResourceManager.GetString("ベルトリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルナール() As String
            Get
                Return ResourceManager.GetString("ベルナール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルニコア椎間板注() As String
            Get
                Return ResourceManager.GetString("ヘルニコア椎間板注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルネクシオス三角() As String
            Get
                Return ResourceManager.GetString("ヘルネクシオス三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルパミン() As String
            Get
                Return ResourceManager.GetString("ヘルパミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルフェナジン() As String
            Get
                Return ResourceManager.GetString("ペルフェナジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルベゾロンＦ点眼点鼻() As String
            Get
                Return ResourceManager.GetString("ベルベゾロンＦ点眼点鼻", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルベゾロン眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("ベルベゾロン眼耳鼻科用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルベッサー() As String
            Get
                Return ResourceManager.GetString("ヘルベッサー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルベッサー注射用() As String
            Get
                Return ResourceManager.GetString("ヘルベッサー注射用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルベリン塩化物水和物() As String
            Get
                Return ResourceManager.GetString("ベルベリン塩化物水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルベリン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("ベルベリン硫酸塩注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルベロン内用() As String
            Get
                Return ResourceManager.GetString("ベルベロン内用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルボッツ() As String
            Get
                Return ResourceManager.GetString("ヘルボッツ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルマックス() As String
            Get
                Return ResourceManager.GetString("ペルマックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルミチンＳ坐剤() As String
            Get
                Return ResourceManager.GetString("ヘルミチンＳ坐剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペルミルチン() As String
            Get
                Return ResourceManager.GetString("ペルミルチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルモスジルメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("ベルモスジルメシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベルラー() As String
            Get
                Return ResourceManager.GetString("ベルラー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘルラート() As String
            Get
                Return ResourceManager.GetString("ヘルラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベレキシブル三角() As String
            Get
                Return ResourceManager.GetString("ベレキシブル三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペレックス１６() As String
            Get
                Return ResourceManager.GetString("ペレックス１６", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペレックス配合顆粒() As String
            Get
                Return ResourceManager.GetString("ペレックス配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペレトン() As String
            Get
                Return ResourceManager.GetString("ペレトン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ヘレニエン() As String
            Get
                Return ResourceManager.GetString("ヘレニエン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペロスピロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ペロスピロン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペロスピロン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ペロスピロン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベロテック() As String
            Get
                Return ResourceManager.GetString("ベロテック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベロトラルスタット塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベロトラルスタット塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベロム() As String
            Get
                Return ResourceManager.GetString("ベロム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペロリック() As String
            Get
                Return ResourceManager.GetString("ペロリック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペングッド() As String
            Get
                Return ResourceManager.GetString("ペングッド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンクラート() As String
            Get
                Return ResourceManager.GetString("ベンクラート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンクルシン() As String
            Get
                Return ResourceManager.GetString("ペンクルシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンコール配合() As String
            Get
                Return ResourceManager.GetString("ベンコール配合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンザリン() As String
            Get
                Return ResourceManager.GetString("ベンザリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンザル５０() As String
            Get
                Return ResourceManager.GetString("ベンザル５０", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンザルコニウム塩化物() As String
            Get
                Return ResourceManager.GetString("ベンザルコニウム塩化物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンジックス() As String
            Get
                Return ResourceManager.GetString("ベンジックス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンジルペニシリンカリウム() As String
            Get
                Return ResourceManager.GetString("ベンジルペニシリンカリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンジルペニシリンベンザチン() As String
            Get
                Return ResourceManager.GetString("ベンジルペニシリンベンザチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンジルペニシリンベンザチン水和物() As String
            Get
                Return ResourceManager.GetString("ベンジルペニシリンベンザチン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンジング() As String
            Get
                Return ResourceManager.GetString("ベンジング", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンズフォー() As String
            Get
                Return ResourceManager.GetString("ベンズフォー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンズブロマロン() As String
            Get
                Return ResourceManager.GetString("ベンズブロマロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンズマロン() As String
            Get
                Return ResourceManager.GetString("ベンズマロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンゼトニウム塩化物() As String
            Get
                Return ResourceManager.GetString("ベンゼトニウム塩化物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンセリン() As String
            Get
                Return ResourceManager.GetString("ペンセリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンタサ() As String
            Get
                Return ResourceManager.GetString("ペンタサ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンダザック() As String
            Get
                Return ResourceManager.GetString("ベンダザック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンタジン三角() As String
            Get
                Return ResourceManager.GetString("ペンタジン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンタミジンイセチオン酸塩() As String
            Get
                Return ResourceManager.GetString("ペンタミジンイセチオン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンダムスチン塩酸塩点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ベンダムスチン塩酸塩点滴静注三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンチルヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("ベンチルヒドロクロロチアジド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンチルヒドロクロロチアジドレセルピンカルバゾクロム() As String
            Get
                Return ResourceManager.GetString("ベンチルヒドロクロロチアジドレセルピンカルバゾクロム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンテイビス吸入() As String
            Get
                Return ResourceManager.GetString("ベンテイビス吸入", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンテト酸カルシウム三ナトリウム() As String
            Get
                Return ResourceManager.GetString("ペンテト酸カルシウム三ナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンテト酸亜鉛三ナトリウム() As String
            Get
                Return ResourceManager.GetString("ペンテト酸亜鉛三ナトリウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペントイル() As String
            Get
                Return ResourceManager.GetString("ペントイル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペントキシベリンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("ペントキシベリンクエン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペントシリン注射用() As String
            Get
                Return ResourceManager.GetString("ペントシリン注射用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペントナ() As String
            Get
                Return ResourceManager.GetString("ペントナ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペントバルビタールカルシウム() As String
            Get
                Return ResourceManager.GetString("ペントバルビタールカルシウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンフィル() As String
            Get
                Return ResourceManager.GetString("ペンフィル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンフォチアミン() As String
            Get
                Return ResourceManager.GetString("ベンフォチアミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンブリンＡＱネーザル() As String
            Get
                Return ResourceManager.GetString("ペンブリンＡＱネーザル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンプロペリンリン酸塩() As String
            Get
                Return ResourceManager.GetString("ベンプロペリンリン酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンラファキシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベンラファキシン塩酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンラリズマブ() As String
            Get
                Return ResourceManager.GetString("ベンラリズマブ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンリスタ点滴静注() As String
            Get
                Return ResourceManager.GetString("ベンリスタ点滴静注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ベンリスタ皮下注() As String
            Get
                Return ResourceManager.GetString("ベンリスタ皮下注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ペンレス() As String
            Get
                Return ResourceManager.GetString("ペンレス", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
