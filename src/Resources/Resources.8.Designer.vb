Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        
        '''<summary>
        '''  OTC新ルルＡ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新ルルＡ錠() As String
            Get
                Return ResourceManager.GetString("OTC新ルルＡ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新ルルＡ錠Ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新ルルＡ錠Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC新ルルＡ錠Ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新ルルエーストローチ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新ルルエーストローチ() As String
            Get
                Return ResourceManager.GetString("OTC新ルルエーストローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新レシカルボン坐剤Ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新レシカルボン坐剤Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC新レシカルボン坐剤Ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新ローヤルゼロントＢ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新ローヤルゼロントＢ() As String
            Get
                Return ResourceManager.GetString("OTC新ローヤルゼロントＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新ワカ末プラスＡ錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新ワカ末プラスＡ錠() As String
            Get
                Return ResourceManager.GetString("OTC新ワカ末プラスＡ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新ワンツー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新ワンツー() As String
            Get
                Return ResourceManager.GetString("OTC新ワンツー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新大宝心 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新大宝心() As String
            Get
                Return ResourceManager.GetString("OTC新大宝心", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新宇津こども下痢止め に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新宇津こども下痢止め() As String
            Get
                Return ResourceManager.GetString("OTC新宇津こども下痢止め", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新正効散Ａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新正効散Ａ() As String
            Get
                Return ResourceManager.GetString("OTC新正効散Ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新総合感冒薬クニヒロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新総合感冒薬クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTC新総合感冒薬クニヒロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC新黒丸ａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC新黒丸ａ() As String
            Get
                Return ResourceManager.GetString("OTC新黒丸ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC明治Ｇトローチ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC明治Ｇトローチ() As String
            Get
                Return ResourceManager.GetString("OTC明治Ｇトローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC明治うがい薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC明治うがい薬() As String
            Get
                Return ResourceManager.GetString("OTC明治うがい薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC明治うがい薬Ｃ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC明治うがい薬Ｃ() As String
            Get
                Return ResourceManager.GetString("OTC明治うがい薬Ｃ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC明治うがい薬Ｐ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC明治うがい薬Ｐ() As String
            Get
                Return ResourceManager.GetString("OTC明治うがい薬Ｐ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC明治のどフレッシュ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC明治のどフレッシュ() As String
            Get
                Return ResourceManager.GetString("OTC明治のどフレッシュ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC本草センナ末 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC本草センナ末() As String
            Get
                Return ResourceManager.GetString("OTC本草センナ末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC本草センナ顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC本草センナ顆粒() As String
            Get
                Return ResourceManager.GetString("OTC本草センナ顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC本草センブリ分包０５ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC本草センブリ分包０５() As String
            Get
                Return ResourceManager.GetString("OTC本草センブリ分包０５", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC桃色くすり に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC桃色くすり() As String
            Get
                Return ResourceManager.GetString("OTC桃色くすり", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC樋屋六神丸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC樋屋六神丸() As String
            Get
                Return ResourceManager.GetString("OTC樋屋六神丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC正官庄高麗帝王液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC正官庄高麗帝王液() As String
            Get
                Return ResourceManager.GetString("OTC正官庄高麗帝王液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC正官庄高麗紅參錠ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC正官庄高麗紅參錠ｓ() As String
            Get
                Return ResourceManager.GetString("OTC正官庄高麗紅參錠ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC正露丸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC正露丸() As String
            Get
                Return ResourceManager.GetString("OTC正露丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛リングル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛リングル() As String
            Get
                Return ResourceManager.GetString("OTC歯痛リングル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛剤新今治水 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛剤新今治水() As String
            Get
                Return ResourceManager.GetString("OTC歯痛剤新今治水", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛頓用リスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛頓用リスト() As String
            Get
                Return ResourceManager.GetString("OTC歯痛頓用リスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛頭痛スッキリ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛頭痛スッキリ() As String
            Get
                Return ResourceManager.GetString("OTC歯痛頭痛スッキリ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛頭痛トンプク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛頭痛トンプク() As String
            Get
                Return ResourceManager.GetString("OTC歯痛頭痛トンプク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛頭痛ノシチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛頭痛ノシチン() As String
            Get
                Return ResourceManager.GetString("OTC歯痛頭痛ノシチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛頭痛ピタールＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛頭痛ピタールＡ() As String
            Get
                Return ResourceManager.GetString("OTC歯痛頭痛ピタールＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC歯痛頭痛ヒロリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC歯痛頭痛ヒロリン() As String
            Get
                Return ResourceManager.GetString("OTC歯痛頭痛ヒロリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC活命参 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC活命参() As String
            Get
                Return ResourceManager.GetString("OTC活命参", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC活龍紅内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC活龍紅内服液() As String
            Get
                Return ResourceManager.GetString("OTC活龍紅内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC浅田飴 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC浅田飴() As String
            Get
                Return ResourceManager.GetString("OTC浅田飴", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC浅田飴ＡＺのどスプレーＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC浅田飴ＡＺのどスプレーＳ() As String
            Get
                Return ResourceManager.GetString("OTC浅田飴ＡＺのどスプレーＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC浅田飴せきどめ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC浅田飴せきどめ() As String
            Get
                Return ResourceManager.GetString("OTC浅田飴せきどめ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC浅田飴子供せきどめドロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC浅田飴子供せきどめドロップ() As String
            Get
                Return ResourceManager.GetString("OTC浅田飴子供せきどめドロップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC液キャベコーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC液キャベコーワ() As String
            Get
                Return ResourceManager.GetString("OTC液キャベコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC液キャベコーワＧ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC液キャベコーワＧ() As String
            Get
                Return ResourceManager.GetString("OTC液キャベコーワＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC液キャベコーワＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC液キャベコーワＬ() As String
            Get
                Return ResourceManager.GetString("OTC液キャベコーワＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC液キャベコーワＶ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC液キャベコーワＶ() As String
            Get
                Return ResourceManager.GetString("OTC液キャベコーワＶ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC清痛錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC清痛錠() As String
            Get
                Return ResourceManager.GetString("OTC清痛錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC清痛顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC清痛顆粒() As String
            Get
                Return ResourceManager.GetString("OTC清痛顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC済婦Ｃ内服液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC済婦Ｃ内服液() As String
            Get
                Return ResourceManager.GetString("OTC済婦Ｃ内服液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC漢方ナイイトミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC漢方ナイイトミン() As String
            Get
                Return ResourceManager.GetString("OTC漢方ナイイトミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC熊膽圓Ｓゆうたんえん に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC熊膽圓Ｓゆうたんえん() As String
            Get
                Return ResourceManager.GetString("OTC熊膽圓Ｓゆうたんえん", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC生葉口内塗薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC生葉口内塗薬() As String
            Get
                Return ResourceManager.GetString("OTC生葉口内塗薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC生葉液薬 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC生葉液薬() As String
            Get
                Return ResourceManager.GetString("OTC生葉液薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC痛散湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC痛散湯() As String
            Get
                Return ResourceManager.GetString("OTC痛散湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC百毒下し に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC百毒下し() As String
            Get
                Return ResourceManager.GetString("OTC百毒下し", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC百草丸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC百草丸() As String
            Get
                Return ResourceManager.GetString("OTC百草丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC竜胆瀉肝湯エキス錠クラシエ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC竜胆瀉肝湯エキス錠クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC竜胆瀉肝湯エキス錠クラシエ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸液クール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸液クール() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸液クール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬グリーン微粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬グリーン微粒() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬グリーン微粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬グリーン錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬グリーン錠() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬グリーン錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬コアブロック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬コアブロック() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬コアブロック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬プラス細粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬プラス細粒() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬プラス細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬プラス錠剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬プラス錠剤() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬プラス錠剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬細粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬細粒() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬細粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬細粒ａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬細粒ａ() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬細粒ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC第一三共胃腸薬錠剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC第一三共胃腸薬錠剤() As String
            Get
                Return ResourceManager.GetString("OTC第一三共胃腸薬錠剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC総合かぜ薬Ａクニヒロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC総合かぜ薬Ａクニヒロ() As String
            Get
                Return ResourceManager.GetString("OTC総合かぜ薬Ａクニヒロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC総合かぜ薬クニヒロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC総合かぜ薬クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTC総合かぜ薬クニヒロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC総合感冒薬シオノギＨｉ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC総合感冒薬シオノギＨｉ() As String
            Get
                Return ResourceManager.GetString("OTC総合感冒薬シオノギＨｉ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC脳スッキリ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC脳スッキリ() As String
            Get
                Return ResourceManager.GetString("OTC脳スッキリ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC若甦内服液Ｇ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC若甦内服液Ｇ() As String
            Get
                Return ResourceManager.GetString("OTC若甦内服液Ｇ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC若甦温生姜 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC若甦温生姜() As String
            Get
                Return ResourceManager.GetString("OTC若甦温生姜", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC葛根湯エキス細粒分包コタロー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC葛根湯エキス細粒分包コタロー() As String
            Get
                Return ResourceManager.GetString("OTC葛根湯エキス細粒分包コタロー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC薬用改源のど飴 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC薬用改源のど飴() As String
            Get
                Return ResourceManager.GetString("OTC薬用改源のど飴", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC薬用養命酒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC薬用養命酒() As String
            Get
                Return ResourceManager.GetString("OTC薬用養命酒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC藿香正気散エキス細粒３８ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC藿香正気散エキス細粒３８() As String
            Get
                Return ResourceManager.GetString("OTC藿香正気散エキス細粒３８", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC虔脩本方六神丸Ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC虔脩本方六神丸Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC虔脩本方六神丸Ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC虔脩活龍仙 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC虔脩活龍仙() As String
            Get
                Return ResourceManager.GetString("OTC虔脩活龍仙", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC複方ヨードグリセリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC複方ヨードグリセリン() As String
            Get
                Return ResourceManager.GetString("OTC複方ヨードグリセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC複方霊黄参丸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC複方霊黄参丸() As String
            Get
                Return ResourceManager.GetString("OTC複方霊黄参丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC西海華朗利 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC西海華朗利() As String
            Get
                Return ResourceManager.GetString("OTC西海華朗利", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC解熱赤ぐす里 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC解熱赤ぐす里() As String
            Get
                Return ResourceManager.GetString("OTC解熱赤ぐす里", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC解熱鎮痛アスナオール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC解熱鎮痛アスナオール() As String
            Get
                Return ResourceManager.GetString("OTC解熱鎮痛アスナオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC解熱鎮痛薬クニヒロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC解熱鎮痛薬クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTC解熱鎮痛薬クニヒロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC解熱鎮痛錠ＩＰ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC解熱鎮痛錠ＩＰ() As String
            Get
                Return ResourceManager.GetString("OTC解熱鎮痛錠ＩＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC速治散ゴールド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC速治散ゴールド() As String
            Get
                Return ResourceManager.GetString("OTC速治散ゴールド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC金粒六神丸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC金粒六神丸() As String
            Get
                Return ResourceManager.GetString("OTC金粒六神丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC金蛇精カプセル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC金蛇精カプセル() As String
            Get
                Return ResourceManager.GetString("OTC金蛇精カプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC銀翹散エキス顆粒Ａクラシエ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC銀翹散エキス顆粒Ａクラシエ() As String
            Get
                Return ResourceManager.GetString("OTC銀翹散エキス顆粒Ａクラシエ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC防己黄耆湯エキス錠Ｆクラシエ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC防己黄耆湯エキス錠Ｆクラシエ() As String
            Get
                Return ResourceManager.GetString("OTC防己黄耆湯エキス錠Ｆクラシエ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC防己黄耆湯エキス顆粒クラシエ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC防己黄耆湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC防己黄耆湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC防風通聖散料エキスクラシエ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC防風通聖散料エキスクラシエ() As String
            Get
                Return ResourceManager.GetString("OTC防風通聖散料エキスクラシエ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC霊鹿参 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC霊鹿参() As String
            Get
                Return ResourceManager.GetString("OTC霊鹿参", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC頭痛ノーコーサンＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC頭痛ノーコーサンＡ() As String
            Get
                Return ResourceManager.GetString("OTC頭痛ノーコーサンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC頭痛専門薬快 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC頭痛専門薬快() As String
            Get
                Return ResourceManager.GetString("OTC頭痛専門薬快", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC頭痛歯痛ケロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC頭痛歯痛ケロン() As String
            Get
                Return ResourceManager.GetString("OTC頭痛歯痛ケロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC頭痛歯痛トンプク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC頭痛歯痛トンプク() As String
            Get
                Return ResourceManager.GetString("OTC頭痛歯痛トンプク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC顆粒わかもと に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC顆粒わかもと() As String
            Get
                Return ResourceManager.GetString("OTC顆粒わかもと", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC養陰清肺シロップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC養陰清肺シロップ() As String
            Get
                Return ResourceManager.GetString("OTC養陰清肺シロップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC駆熱散Ｓ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC駆熱散Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC駆熱散Ｓ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC高級ファイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC高級ファイン() As String
            Get
                Return ResourceManager.GetString("OTC高級ファイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC鼻炎薬Ａクニヒロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC鼻炎薬Ａクニヒロ() As String
            Get
                Return ResourceManager.GetString("OTC鼻炎薬Ａクニヒロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC龍角散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC龍角散() As String
            Get
                Return ResourceManager.GetString("OTC龍角散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC龍角散せき止め錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC龍角散せき止め錠() As String
            Get
                Return ResourceManager.GetString("OTC龍角散せき止め錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC龍角散ダイレクトスティック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC龍角散ダイレクトスティック() As String
            Get
                Return ResourceManager.GetString("OTC龍角散ダイレクトスティック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  OTC龍風散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property OTC龍風散() As String
            Get
                Return ResourceManager.GetString("OTC龍風散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＰＡヨード点眼洗眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＰＡヨード点眼洗眼() As String
            Get
                Return ResourceManager.GetString("ＰＡヨード点眼洗眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＰＬ配合顆粒 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＰＬ配合顆粒() As String
            Get
                Return ResourceManager.GetString("ＰＬ配合顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  PPSBHT静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property PPSBHT静注() As String
            Get
                Return ResourceManager.GetString("PPSBHT静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＰＳゾロン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＰＳゾロン点眼() As String
            Get
                Return ResourceManager.GetString("ＰＳゾロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  RSV融合前タンパク質 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property RSV融合前タンパク質() As String
            Get
                Return ResourceManager.GetString("RSV融合前タンパク質", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  RSウイルスRNAワクチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property RSウイルスRNAワクチン() As String
            Get
                Return ResourceManager.GetString("RSウイルスRNAワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  RSウイルスワクチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property RSウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("RSウイルスワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＳＧ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＳＧ配合() As String
            Get
                Return ResourceManager.GetString("ＳＧ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property SmallButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmallButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  ＳＭ配合散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＳＭ配合散() As String
            Get
                Return ResourceManager.GetString("ＳＭ配合散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＳＰトローチ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＳＰトローチ() As String
            Get
                Return ResourceManager.GetString("ＳＰトローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ｓアドカル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property Ｓアドカル() As String
            Get
                Return ResourceManager.GetString("Ｓアドカル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ｓアドクノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property Ｓアドクノン() As String
            Get
                Return ResourceManager.GetString("Ｓアドクノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Ｓカルジー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property Ｓカルジー() As String
            Get
                Return ResourceManager.GetString("Ｓカルジー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＴＭ配合散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＴＭ配合散() As String
            Get
                Return ResourceManager.GetString("ＴＭ配合散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  TRH注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property TRH注() As String
            Get
                Return ResourceManager.GetString("TRH注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  uFSH注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property uFSH注() As String
            Get
                Return ResourceManager.GetString("uFSH注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＶＥニコチネート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＶＥニコチネート() As String
            Get
                Return ResourceManager.GetString("ＶＥニコチネート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＹＤ胃散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＹＤ胃散() As String
            Get
                Return ResourceManager.GetString("ＹＤ胃散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ＹＭ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ＹＭ() As String
            Get
                Return ResourceManager.GetString("ＹＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property zoomButton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zoomButton", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  βガラクトシダーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property βガラクトシダーゼ() As String
            Get
                Return ResourceManager.GetString("βガラクトシダーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  γパルトックスン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property γパルトックスン() As String
            Get
                Return ResourceManager.GetString("γパルトックスン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーウィナーゼ筋注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーウィナーゼ筋注三角() As String
            Get
                Return ResourceManager.GetString("アーウィナーゼ筋注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーガメイト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーガメイト() As String
            Get
                Return ResourceManager.GetString("アーガメイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アースレナン坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アースレナン坐剤() As String
            Get
                Return ResourceManager.GetString("アースレナン坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーチスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーチスト() As String
            Get
                Return ResourceManager.GetString("アーチスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーチメント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーチメント() As String
            Get
                Return ResourceManager.GetString("アーチメント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーチワン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーチワン() As String
            Get
                Return ResourceManager.GetString("アーチワン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーツェー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーツェー() As String
            Get
                Return ResourceManager.GetString("アーツェー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーデフィリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーデフィリン() As String
            Get
                Return ResourceManager.GetString("アーデフィリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーテン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーテン() As String
            Get
                Return ResourceManager.GetString("アーテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アービタックス注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アービタックス注三角() As String
            Get
                Return ResourceManager.GetString("アービタックス注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アーリーダ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アーリーダ三角() As String
            Get
                Return ResourceManager.GetString("アーリーダ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイオピジンUD点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイオピジンUD点眼() As String
            Get
                Return ResourceManager.GetString("アイオピジンUD点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイクルシグ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイクルシグ三角() As String
            Get
                Return ResourceManager.GetString("アイクルシグ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイケア点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイケア点眼() As String
            Get
                Return ResourceManager.GetString("アイケア点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイコザール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイコザール() As String
            Get
                Return ResourceManager.GetString("アイコザール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイザベイ硝子体内注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイザベイ硝子体内注() As String
            Get
                Return ResourceManager.GetString("アイザベイ硝子体内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイスフラット懸濁用配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイスフラット懸濁用配合() As String
            Get
                Return ResourceManager.GetString("アイスフラット懸濁用配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイセントレス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイセントレス() As String
            Get
                Return ResourceManager.GetString("アイセントレス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイソボリン点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイソボリン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("アイソボリン点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイタント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイタント() As String
            Get
                Return ResourceManager.GetString("アイタント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイデイト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイデイト() As String
            Get
                Return ResourceManager.GetString("アイデイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイデイトロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイデイトロール() As String
            Get
                Return ResourceManager.GetString("アイデイトロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイドロイチン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイドロイチン点眼() As String
            Get
                Return ResourceManager.GetString("アイドロイチン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイトロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイトロール() As String
            Get
                Return ResourceManager.GetString("アイトロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイノフロー吸入用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイノフロー吸入用() As String
            Get
                Return ResourceManager.GetString("アイノフロー吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイピーディ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイピーディ() As String
            Get
                Return ResourceManager.GetString("アイピーディ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイビナール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイビナール点眼() As String
            Get
                Return ResourceManager.GetString("アイビナール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイファガン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイファガン点眼() As String
            Get
                Return ResourceManager.GetString("アイファガン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイベータ配合点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイベータ配合点眼() As String
            Get
                Return ResourceManager.GetString("アイベータ配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイマービー点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイマービー点滴静注() As String
            Get
                Return ResourceManager.GetString("アイマービー点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイミクス配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイミクス配合() As String
            Get
                Return ResourceManager.GetString("アイミクス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイモビーグ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイモビーグ皮下注() As String
            Get
                Return ResourceManager.GetString("アイモビーグ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイラックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイラックス() As String
            Get
                Return ResourceManager.GetString("アイラックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイラミド配合懸濁性点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイラミド配合懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("アイラミド配合懸濁性点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイリーア硝子体内注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイリーア硝子体内注() As String
            Get
                Return ResourceManager.GetString("アイリーア硝子体内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイロクール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイロクール() As String
            Get
                Return ResourceManager.GetString("アイロクール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイロミール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイロミール() As String
            Get
                Return ResourceManager.GetString("アイロミール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アイロメート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アイロメート() As String
            Get
                Return ResourceManager.GetString("アイロメート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アインテール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アインテール() As String
            Get
                Return ResourceManager.GetString("アインテール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アウィクリ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アウィクリ注() As String
            Get
                Return ResourceManager.GetString("アウィクリ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アウドラザイム点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アウドラザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("アウドラザイム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アエレックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アエレックス() As String
            Get
                Return ResourceManager.GetString("アエレックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アエントリペンタート静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アエントリペンタート静注() As String
            Get
                Return ResourceManager.GetString("アエントリペンタート静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アカメガシワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アカメガシワ() As String
            Get
                Return ResourceManager.GetString("アカメガシワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アカメガシワエキス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アカメガシワエキス() As String
            Get
                Return ResourceManager.GetString("アカメガシワエキス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アカラブルチニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アカラブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("アカラブルチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アガルシダーゼアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アガルシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("アガルシダーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アガルシダーゼベータBS点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アガルシダーゼベータBS点滴静注() As String
            Get
                Return ResourceManager.GetString("アガルシダーゼベータBS点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アカルディ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アカルディ() As String
            Get
                Return ResourceManager.GetString("アカルディ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アカルボース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アカルボース() As String
            Get
                Return ResourceManager.GetString("アカルボース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アカンプロサートカルシウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アカンプロサートカルシウム() As String
            Get
                Return ResourceManager.GetString("アカンプロサートカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキシチニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキシチニブ三角() As String
            Get
                Return ResourceManager.GetString("アキシチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキトナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキトナール() As String
            Get
                Return ResourceManager.GetString("アキトナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキネトン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキネトン() As String
            Get
                Return ResourceManager.GetString("アキネトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキネトン注射液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキネトン注射液() As String
            Get
                Return ResourceManager.GetString("アキネトン注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキャルックス点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキャルックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("アキャルックス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキュミン静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキュミン静注() As String
            Get
                Return ResourceManager.GetString("アキュミン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキョウ阿膠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキョウ阿膠() As String
            Get
                Return ResourceManager.GetString("アキョウ阿膠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アキリデン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アキリデン() As String
            Get
                Return ResourceManager.GetString("アキリデン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクアスチン配合内用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクアスチン配合内用() As String
            Get
                Return ResourceManager.GetString("アクアスチン配合内用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクアチムクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクアチムクリーム() As String
            Get
                Return ResourceManager.GetString("アクアチムクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクアチムローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクアチムローション() As String
            Get
                Return ResourceManager.GetString("アクアチムローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクアチム軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクアチム軟膏() As String
            Get
                Return ResourceManager.GetString("アクアチム軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクイプタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクイプタ() As String
            Get
                Return ResourceManager.GetString("アクイプタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクセノン末 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクセノン末() As String
            Get
                Return ResourceManager.GetString("アクセノン末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクタミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクタミン() As String
            Get
                Return ResourceManager.GetString("アクタミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクタリット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクタリット() As String
            Get
                Return ResourceManager.GetString("アクタリット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクチオス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクチオス() As String
            Get
                Return ResourceManager.GetString("アクチオス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクチノマイシンD三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクチノマイシンD三角() As String
            Get
                Return ResourceManager.GetString("アクチノマイシンD三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクチバシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクチバシン注() As String
            Get
                Return ResourceManager.GetString("アクチバシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクディーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクディーム() As String
            Get
                Return ResourceManager.GetString("アクディーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクテムラ点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクテムラ点滴静注() As String
            Get
                Return ResourceManager.GetString("アクテムラ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクテムラ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクテムラ皮下注() As String
            Get
                Return ResourceManager.GetString("アクテムラ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクテムラ皮下注オートインジェクター に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクテムラ皮下注オートインジェクター() As String
            Get
                Return ResourceManager.GetString("アクテムラ皮下注オートインジェクター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクトシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクトシン注() As String
            Get
                Return ResourceManager.GetString("アクトシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクトシン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクトシン軟膏() As String
            Get
                Return ResourceManager.GetString("アクトシン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクトス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクトス() As String
            Get
                Return ResourceManager.GetString("アクトス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクトネル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクトネル() As String
            Get
                Return ResourceManager.GetString("アクトネル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクトヒブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクトヒブ() As String
            Get
                Return ResourceManager.GetString("アクトヒブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクプラ静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクプラ静注三角() As String
            Get
                Return ResourceManager.GetString("アクプラ静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクラシノン注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクラシノン注三角() As String
            Get
                Return ResourceManager.GetString("アクラシノン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクラトニウムナパジシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクラトニウムナパジシル酸塩() As String
            Get
                Return ResourceManager.GetString("アクラトニウムナパジシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクラルビシン塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクラルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("アクラルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アクリジニウム臭化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アクリジニウム臭化物() As String
            Get
                Return ResourceManager.GetString("アクリジニウム臭化物", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
