Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  検索された現地語に似た型などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  ビキサロマー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビキサロマー() As String
            Get
                Return ResourceManager.GetString("ビキサロマー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビキセオス配合静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビキセオス配合静注三角() As String
            Get
                Return ResourceManager.GetString("ビキセオス配合静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクシリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクシリン() As String
            Get
                Return ResourceManager.GetString("ビクシリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクシリンＳ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクシリンＳ配合() As String
            Get
                Return ResourceManager.GetString("ビクシリンＳ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクシリン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクシリン注() As String
            Get
                Return ResourceManager.GetString("ビクシリン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクタルビ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクタルビ配合() As String
            Get
                Return ResourceManager.GetString("ビクタルビ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクテグラビルナトリウムエムトリシタビンテノホビルアラフェナミドフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクテグラビルナトリウムエムトリシタビンテノホビルアラフェナミドフマル酸塩() As String
            Get
                Return ResourceManager.GetString("ビクテグラビルナトリウムエムトリシタビンテノホビルアラフェナミドフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクトーザ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクトーザ皮下注() As String
            Get
                Return ResourceManager.GetString("ビクトーザ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピクロジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピクロジン() As String
            Get
                Return ResourceManager.GetString("ピクロジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクロックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクロックス() As String
            Get
                Return ResourceManager.GetString("ビクロックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクロノールクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクロノールクリーム() As String
            Get
                Return ResourceManager.GetString("ビクロノールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビクロノール外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビクロノール外用液() As String
            Get
                Return ResourceManager.GetString("ビクロノール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコスルファートＮａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコスルファートＮａ() As String
            Get
                Return ResourceManager.GetString("ピコスルファートＮａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコスルファートナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコスルファートナトリウム() As String
            Get
                Return ResourceManager.GetString("ピコスルファートナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコスルファートナトリウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコスルファートナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ピコスルファートナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコスルファット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコスルファット() As String
            Get
                Return ResourceManager.GetString("ピコスルファット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコスロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコスロン() As String
            Get
                Return ResourceManager.GetString("ピコスロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコダルム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコダルム() As String
            Get
                Return ResourceManager.GetString("ピコダルム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコプレップ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコプレップ配合() As String
            Get
                Return ResourceManager.GetString("ピコプレップ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコベン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコベン() As String
            Get
                Return ResourceManager.GetString("ピコベン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピコルーラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピコルーラ() As String
            Get
                Return ResourceManager.GetString("ピコルーラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビサコジル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビサコジル() As String
            Get
                Return ResourceManager.GetString("ビサコジル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビザミル静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビザミル静注() As String
            Get
                Return ResourceManager.GetString("ビザミル静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビジクリア配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビジクリア配合() As String
            Get
                Return ResourceManager.GetString("ビジクリア配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピシバニール注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピシバニール注三角() As String
            Get
                Return ResourceManager.GetString("ピシバニール注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビシフロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビシフロール() As String
            Get
                Return ResourceManager.GetString("ビシフロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒシミドン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒシミドン() As String
            Get
                Return ResourceManager.GetString("ヒシミドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビジュアリン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビジュアリン点眼() As String
            Get
                Return ResourceManager.GetString("ビジュアリン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビジュアリン眼科耳鼻科用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビジュアリン眼科耳鼻科用() As String
            Get
                Return ResourceManager.GetString("ビジュアリン眼科耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒシレタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒシレタン() As String
            Get
                Return ResourceManager.GetString("ヒシレタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒシロミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒシロミン() As String
            Get
                Return ResourceManager.GetString("ヒシロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビジンプロ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビジンプロ三角() As String
            Get
                Return ResourceManager.GetString("ビジンプロ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスオ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスオ() As String
            Get
                Return ResourceManager.GetString("ビスオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスオクリームＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスオクリームＡ() As String
            Get
                Return ResourceManager.GetString("ビスオクリームＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスコザール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスコザール() As String
            Get
                Return ResourceManager.GetString("ビスコザール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスコポールクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスコポールクリーム() As String
            Get
                Return ResourceManager.GetString("ビスコポールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスコポール外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスコポール外用液() As String
            Get
                Return ResourceManager.GetString("ビスコポール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスコレット点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスコレット点眼() As String
            Get
                Return ResourceManager.GetString("ビスコレット点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスダームクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスダームクリーム() As String
            Get
                Return ResourceManager.GetString("ビスダームクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスダーム軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスダーム軟膏() As String
            Get
                Return ResourceManager.GetString("ビスダーム軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスタール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスタール() As String
            Get
                Return ResourceManager.GetString("ヒスタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスダイン静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスダイン静注() As String
            Get
                Return ResourceManager.GetString("ビスダイン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスタグロビン皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスタグロビン皮下注() As String
            Get
                Return ResourceManager.GetString("ヒスタグロビン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスタブロック配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスタブロック配合() As String
            Get
                Return ResourceManager.GetString("ヒスタブロック配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスタミン加人免疫グロブリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスタミン加人免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("ヒスタミン加人免疫グロブリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスタリジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスタリジン() As String
            Get
                Return ResourceManager.GetString("ヒスタリジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスチジン亜鉛水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスチジン亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("ヒスチジン亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスベンチアミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスベンチアミン() As String
            Get
                Return ResourceManager.GetString("ビスベンチアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒズボット軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒズボット軟膏() As String
            Get
                Return ResourceManager.GetString("ヒズボット軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスポラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスポラン() As String
            Get
                Return ResourceManager.GetString("ヒスポラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスミラー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスミラー() As String
            Get
                Return ResourceManager.GetString("ビスミラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビスラーゼ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビスラーゼ注() As String
            Get
                Return ResourceManager.GetString("ビスラーゼ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒズレンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒズレンＳ() As String
            Get
                Return ResourceManager.GetString("ヒズレンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスロン() As String
            Get
                Return ResourceManager.GetString("ヒスロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒスロンＨ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒスロンＨ三角() As String
            Get
                Return ResourceManager.GetString("ヒスロンＨ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビゾクロス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビゾクロス() As String
            Get
                Return ResourceManager.GetString("ビゾクロス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソテート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソテート() As String
            Get
                Return ResourceManager.GetString("ビソテート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソノテープ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソノテープ() As String
            Get
                Return ResourceManager.GetString("ビソノテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソプール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソプール() As String
            Get
                Return ResourceManager.GetString("ビソプール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソプロロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソプロロール() As String
            Get
                Return ResourceManager.GetString("ビソプロロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソプロロールフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソプロロールフマル酸塩() As String
            Get
                Return ResourceManager.GetString("ビソプロロールフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソポロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソポロン() As String
            Get
                Return ResourceManager.GetString("ビソポロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソルボン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソルボン() As String
            Get
                Return ResourceManager.GetString("ビソルボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビソルボン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビソルボン注() As String
            Get
                Return ResourceManager.GetString("ビソルボン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタC注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタC注() As String
            Get
                Return ResourceManager.GetString("ビタC注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビダーザ注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビダーザ注三角() As String
            Get
                Return ResourceManager.GetString("ビダーザ注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタコバール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタコバール点眼() As String
            Get
                Return ResourceManager.GetString("ビタコバール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタジェクト注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタジェクト注() As String
            Get
                Return ResourceManager.GetString("ビタジェクト注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタシミン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタシミン注() As String
            Get
                Return ResourceManager.GetString("ビタシミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタダン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタダン配合() As String
            Get
                Return ResourceManager.GetString("ビタダン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタノイリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタノイリン() As String
            Get
                Return ResourceManager.GetString("ビタノイリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピタバスタチンＣａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピタバスタチンＣａ() As String
            Get
                Return ResourceManager.GetString("ピタバスタチンＣａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピタバスタチンカルシウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピタバスタチンカルシウム() As String
            Get
                Return ResourceManager.GetString("ピタバスタチンカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピタバスタチンカルシウムエゼチミブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピタバスタチンカルシウムエゼチミブ() As String
            Get
                Return ResourceManager.GetString("ピタバスタチンカルシウムエゼチミブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタファントＦ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタファントＦ() As String
            Get
                Return ResourceManager.GetString("ビタファントＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタマル配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタマル配合() As String
            Get
                Return ResourceManager.GetString("ビタマル配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミロアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミロアルファ() As String
            Get
                Return ResourceManager.GetString("ビタミロアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンＡ() As String
            Get
                Return ResourceManager.GetString("ビタミンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンＢ１ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンＢ１() As String
            Get
                Return ResourceManager.GetString("ビタミンＢ１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンB1注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンB1注() As String
            Get
                Return ResourceManager.GetString("ビタミンB1注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンＢ６ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンＢ６() As String
            Get
                Return ResourceManager.GetString("ビタミンＢ６", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンＣ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンＣ() As String
            Get
                Return ResourceManager.GetString("ビタミンＣ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンC注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンC注() As String
            Get
                Return ResourceManager.GetString("ビタミンC注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンＥ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンＥ() As String
            Get
                Return ResourceManager.GetString("ビタミンＥ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタミンＫ１ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタミンＫ１() As String
            Get
                Return ResourceManager.GetString("ビタミンＫ１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタメジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタメジン() As String
            Get
                Return ResourceManager.GetString("ビタメジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタメジン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタメジン配合() As String
            Get
                Return ResourceManager.GetString("ビタメジン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビタメジン静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビタメジン静注() As String
            Get
                Return ResourceManager.GetString("ビタメジン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビダラビン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビダラビン() As String
            Get
                Return ResourceManager.GetString("ビダラビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビダラビン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビダラビン軟膏() As String
            Get
                Return ResourceManager.GetString("ビダラビン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒダントール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒダントール() As String
            Get
                Return ResourceManager.GetString("ヒダントール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒダントールD に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒダントールD() As String
            Get
                Return ResourceManager.GetString("ヒダントールD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒダントールE に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒダントールE() As String
            Get
                Return ResourceManager.GetString("ヒダントールE", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒダントールF に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒダントールF() As String
            Get
                Return ResourceManager.GetString("ヒダントールF", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒダントール配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒダントール配合() As String
            Get
                Return ResourceManager.GetString("ヒダントール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピチオロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピチオロール() As String
            Get
                Return ResourceManager.GetString("ピチオロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビットサン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビットサン() As String
            Get
                Return ResourceManager.GetString("ビットサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビデュリオン皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビデュリオン皮下注() As String
            Get
                Return ResourceManager.GetString("ビデュリオン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒデルギン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒデルギン() As String
            Get
                Return ResourceManager.GetString("ヒデルギン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒデルギン舌下 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒデルギン舌下() As String
            Get
                Return ResourceManager.GetString("ヒデルギン舌下", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒトCRH静注用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒトCRH静注用() As String
            Get
                Return ResourceManager.GetString("ヒトCRH静注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピドキサール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピドキサール() As String
            Get
                Return ResourceManager.GetString("ピドキサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピドキサール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピドキサール注() As String
            Get
                Return ResourceManager.GetString("ピドキサール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビドクレイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビドクレイン() As String
            Get
                Return ResourceManager.GetString("ビドクレイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピトス点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピトス点眼() As String
            Get
                Return ResourceManager.GetString("ピトス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドラ() As String
            Get
                Return ResourceManager.GetString("ヒドラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドララジン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドララジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドララジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビトラ軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビトラ軟膏() As String
            Get
                Return ResourceManager.GetString("ビトラ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピトレシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピトレシン注() As String
            Get
                Return ResourceManager.GetString("ピトレシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシカルバミド三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシカルバミド三角() As String
            Get
                Return ResourceManager.GetString("ヒドロキシカルバミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシクロロキン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシクロロキン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドロキシクロロキン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシジン() As String
            Get
                Return ResourceManager.GetString("ヒドロキシジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシジンパモ酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシジンパモ酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドロキシジンパモ酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシジン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドロキシジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシプロゲステロンカプロン酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシプロゲステロンカプロン酸エステル() As String
            Get
                Return ResourceManager.GetString("ヒドロキシプロゲステロンカプロン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキシプロゲステロンカプロン酸エステルエストラジオール安息香酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキシプロゲステロンカプロン酸エステルエストラジオール安息香酸エステル() As String
            Get
                Return ResourceManager.GetString("ヒドロキシプロゲステロンカプロン酸エステルエストラジオール安息香酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキソコバラミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキソコバラミン() As String
            Get
                Return ResourceManager.GetString("ヒドロキソコバラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロキソコバラミン酢酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロキソコバラミン酢酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドロキソコバラミン酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロクロロチアジド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("ヒドロクロロチアジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコデイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコデイン() As String
            Get
                Return ResourceManager.GetString("ヒドロコデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンクロタミトン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンクロタミトン() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンクロタミトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンコハク酸エステルNa注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンコハク酸エステルNa注() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンコハク酸エステルNa注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンコハク酸エステルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンフラジオマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンフラジオマイシン() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンフラジオマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンフラジオマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンリン酸エステルNa静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンリン酸エステルNa静注() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンリン酸エステルNa静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾンリン酸エステルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾン酢酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾン酢酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾン酢酸エステルヒノキチオール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾン酢酸エステルヒノキチオール() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾン酢酸エステルヒノキチオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾン酢酸エステルフラジオマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾン酢酸エステルフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾン酢酸エステルフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロコルチゾン酪酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロコルチゾン酪酸エステル() As String
            Get
                Return ResourceManager.GetString("ヒドロコルチゾン酪酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロタルサイト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロタルサイト() As String
            Get
                Return ResourceManager.GetString("ヒドロタルサイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒドロモルフォン塩酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒドロモルフォン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ヒドロモルフォン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒト下垂性性腺刺激ホルモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒト下垂性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("ヒト下垂性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒト絨毛性性腺刺激ホルモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒト絨毛性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("ヒト絨毛性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒト血液凝固第XIII因子フィブリノゲン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒト血液凝固第XIII因子フィブリノゲン() As String
            Get
                Return ResourceManager.GetString("ヒト血液凝固第XIII因子フィブリノゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピナジオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピナジオン() As String
            Get
                Return ResourceManager.GetString("ピナジオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピナトス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピナトス() As String
            Get
                Return ResourceManager.GetString("ピナトス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピナフィット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピナフィット() As String
            Get
                Return ResourceManager.GetString("ピナフィット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピナロック配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピナロック配合() As String
            Get
                Return ResourceManager.GetString("ピナロック配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビニメチニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビニメチニブ三角() As String
            Get
                Return ResourceManager.GetString("ビニメチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピネロロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピネロロ() As String
            Get
                Return ResourceManager.GetString("ピネロロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビノグラック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビノグラック() As String
            Get
                Return ResourceManager.GetString("ビノグラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒノポロン口腔用軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒノポロン口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("ヒノポロン口腔用軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピノルビン注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピノルビン注三角() As String
            Get
                Return ResourceManager.GetString("ピノルビン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビノレルビン酒石酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビノレルビン酒石酸塩三角() As String
            Get
                Return ResourceManager.GetString("ビノレルビン酒石酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピバル酸フルメタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピバル酸フルメタゾン() As String
            Get
                Return ResourceManager.GetString("ピバル酸フルメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピバレフリン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピバレフリン点眼() As String
            Get
                Return ResourceManager.GetString("ピバレフリン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビバンセ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビバンセ() As String
            Get
                Return ResourceManager.GetString("ビバンセ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピパンペロン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピパンペロン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピパンペロン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビビアント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビビアント() As String
            Get
                Return ResourceManager.GetString("ビビアント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビビットエース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビビットエース() As String
            Get
                Return ResourceManager.GetString("ビビットエース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフィスゲン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフィスゲン() As String
            Get
                Return ResourceManager.GetString("ビフィスゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフィズス菌 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフィズス菌() As String
            Get
                Return ResourceManager.GetString("ビフィズス菌", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフィダー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフィダー() As String
            Get
                Return ResourceManager.GetString("ビフィダー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフェルチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフェルチン() As String
            Get
                Return ResourceManager.GetString("ビフェルチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピフェルトロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピフェルトロ() As String
            Get
                Return ResourceManager.GetString("ピフェルトロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフォノールクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフォノールクリーム() As String
            Get
                Return ResourceManager.GetString("ビフォノールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフォノール外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフォノール外用液() As String
            Get
                Return ResourceManager.GetString("ビフォノール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフォルベリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフォルベリン() As String
            Get
                Return ResourceManager.GetString("ビフォルベリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒフデュラ配合皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒフデュラ配合皮下注() As String
            Get
                Return ResourceManager.GetString("ヒフデュラ配合皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフボン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフボン() As String
            Get
                Return ResourceManager.GetString("ビフボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピブメシリナム塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピブメシリナム塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピブメシリナム塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒフメタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒフメタ() As String
            Get
                Return ResourceManager.GetString("ヒフメタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビブラマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビブラマイシン() As String
            Get
                Return ResourceManager.GetString("ビブラマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフラミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフラミン() As String
            Get
                Return ResourceManager.GetString("ビフラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビプリブ点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビプリブ点滴静注() As String
            Get
                Return ResourceManager.GetString("ビプリブ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビブレッソ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビブレッソ() As String
            Get
                Return ResourceManager.GetString("ビブレッソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビフロキシン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビフロキシン配合() As String
            Get
                Return ResourceManager.GetString("ビフロキシン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビベグロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビベグロン() As String
            Get
                Return ResourceManager.GetString("ビベグロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビベスピエアロスフィア吸入 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビベスピエアロスフィア吸入() As String
            Get
                Return ResourceManager.GetString("ビベスピエアロスフィア吸入", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペタナート塩酸塩アカメガシワエキス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペタナート塩酸塩アカメガシワエキス() As String
            Get
                Return ResourceManager.GetString("ピペタナート塩酸塩アカメガシワエキス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペタネン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペタネン() As String
            Get
                Return ResourceManager.GetString("ピペタネン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペミド酸 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペミド酸() As String
            Get
                Return ResourceManager.GetString("ピペミド酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペミド酸水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペミド酸水和物() As String
            Get
                Return ResourceManager.GetString("ピペミド酸水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペラシリンNa注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペラシリンNa注() As String
            Get
                Return ResourceManager.GetString("ピペラシリンNa注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペラシリンナトリウム注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペラシリンナトリウム注() As String
            Get
                Return ResourceManager.GetString("ピペラシリンナトリウム注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペラシリンナトリウム点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペラシリンナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("ピペラシリンナトリウム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペラシリン水和物タゾバクタム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペラシリン水和物タゾバクタム() As String
            Get
                Return ResourceManager.GetString("ピペラシリン水和物タゾバクタム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペラマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペラマイシン() As String
            Get
                Return ResourceManager.GetString("ピペラマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペリジノアセチルアミノ安息香酸エチル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペリジノアセチルアミノ安息香酸エチル() As String
            Get
                Return ResourceManager.GetString("ピペリジノアセチルアミノ安息香酸エチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビペリデン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビペリデン() As String
            Get
                Return ResourceManager.GetString("ビペリデン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビペリデン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビペリデン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ビペリデン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピペリドレート塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピペリドレート塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピペリドレート塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビヘルス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビヘルス() As String
            Get
                Return ResourceManager.GetString("ビヘルス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒベルナ散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒベルナ散() As String
            Get
                Return ResourceManager.GetString("ヒベルナ散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒベルナ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒベルナ注() As String
            Get
                Return ResourceManager.GetString("ヒベルナ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒベルナ糖衣 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒベルナ糖衣() As String
            Get
                Return ResourceManager.GetString("ヒベルナ糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒベンズ酸チペピジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒベンズ酸チペピジン() As String
            Get
                Return ResourceManager.GetString("ヒベンズ酸チペピジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒベンズ酸プロメタジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒベンズ酸プロメタジン() As String
            Get
                Return ResourceManager.GetString("ヒベンズ酸プロメタジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビホープＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビホープＡ() As String
            Get
                Return ResourceManager.GetString("ビホープＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒポカ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒポカ() As String
            Get
                Return ResourceManager.GetString("ヒポカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒポクライン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒポクライン注() As String
            Get
                Return ResourceManager.GetString("ヒポクライン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒポテリオール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒポテリオール() As String
            Get
                Return ResourceManager.GetString("ヒポテリオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビホナゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビホナゾール() As String
            Get
                Return ResourceManager.GetString("ビホナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビホナゾールクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビホナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("ビホナゾールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビホナゾール外用液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビホナゾール外用液() As String
            Get
                Return ResourceManager.GetString("ビホナゾール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒポラール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒポラール() As String
            Get
                Return ResourceManager.GetString("ヒポラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒマシ油 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒマシ油() As String
            Get
                Return ResourceManager.GetString("ヒマシ油", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビマトプロスト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビマトプロスト() As String
            Get
                Return ResourceManager.GetString("ビマトプロスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビマトプロスト点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビマトプロスト点眼() As String
            Get
                Return ResourceManager.GetString("ビマトプロスト点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピマリシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピマリシン() As String
            Get
                Return ResourceManager.GetString("ピマリシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピマリシン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピマリシン点眼() As String
            Get
                Return ResourceManager.GetString("ピマリシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピマリシン眼軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピマリシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("ピマリシン眼軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビミジム点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビミジム点滴静注() As String
            Get
                Return ResourceManager.GetString("ビミジム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピミテスピブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピミテスピブ三角() As String
            Get
                Return ResourceManager.GetString("ピミテスピブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビムパット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビムパット() As String
            Get
                Return ResourceManager.GetString("ビムパット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビムパット点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビムパット点滴静注() As String
            Get
                Return ResourceManager.GetString("ビムパット点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒムペブジ皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒムペブジ皮下注() As String
            Get
                Return ResourceManager.GetString("ヒムペブジ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピムロ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピムロ() As String
            Get
                Return ResourceManager.GetString("ピムロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビメキズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビメキズマブ() As String
            Get
                Return ResourceManager.GetString("ビメキズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピメノール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピメノール() As String
            Get
                Return ResourceManager.GetString("ピメノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピモジド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピモジド() As String
            Get
                Return ResourceManager.GetString("ピモジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピモベンダン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピモベンダン() As String
            Get
                Return ResourceManager.GetString("ピモベンダン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビャクゴウ百合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビャクゴウ百合() As String
            Get
                Return ResourceManager.GetString("ビャクゴウ百合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビャクジュツ白朮 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビャクジュツ白朮() As String
            Get
                Return ResourceManager.GetString("ビャクジュツ白朮", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビャクシ白芷 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビャクシ白芷() As String
            Get
                Return ResourceManager.GetString("ビャクシ白芷", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
