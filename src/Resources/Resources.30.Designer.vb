Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、強く型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        
        '''<summary>
        '''  ノイチーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイチーム() As String
            Get
                Return ResourceManager.GetString("ノイチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイトロジン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイトロジン注() As String
            Get
                Return ResourceManager.GetString("ノイトロジン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイビタ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイビタ() As String
            Get
                Return ResourceManager.GetString("ノイビタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイファン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイファン() As String
            Get
                Return ResourceManager.GetString("ノイファン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイボルミチン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイボルミチン点眼() As String
            Get
                Return ResourceManager.GetString("ノイボルミチン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイメチコール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイメチコール() As String
            Get
                Return ResourceManager.GetString("ノイメチコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイリトール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイリトール() As String
            Get
                Return ResourceManager.GetString("ノイリトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイリラーク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイリラーク() As String
            Get
                Return ResourceManager.GetString("ノイリラーク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイロトロピン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイロトロピン() As String
            Get
                Return ResourceManager.GetString("ノイロトロピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイロトロピン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイロトロピン注() As String
            Get
                Return ResourceManager.GetString("ノイロトロピン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノイロビタン配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノイロビタン配合() As String
            Get
                Return ResourceManager.GetString("ノイロビタン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノウリアスト に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノウリアスト() As String
            Get
                Return ResourceManager.GetString("ノウリアスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーゼア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノーゼア() As String
            Get
                Return ResourceManager.GetString("ノーゼア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノードマントローチ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノードマントローチ() As String
            Get
                Return ResourceManager.GetString("ノードマントローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノービア に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノービア() As String
            Get
                Return ResourceManager.GetString("ノービア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーベルバール静注用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノーベルバール静注用() As String
            Get
                Return ResourceManager.GetString("ノーベルバール静注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーマルン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノーマルン() As String
            Get
                Return ResourceManager.GetString("ノーマルン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーモサング点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノーモサング点滴静注() As String
            Get
                Return ResourceManager.GetString("ノーモサング点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノーラガード に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノーラガード() As String
            Get
                Return ResourceManager.GetString("ノーラガード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノキサシン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノキサシン点眼() As String
            Get
                Return ResourceManager.GetString("ノキサシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノギテカン塩酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノギテカン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ノギテカン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノギロン軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノギロン軟膏() As String
            Get
                Return ResourceManager.GetString("ノギロン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノクサフィル() As String
            Get
                Return ResourceManager.GetString("ノクサフィル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノクサフィル三角() As String
            Get
                Return ResourceManager.GetString("ノクサフィル三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノクサフィル点滴静注() As String
            Get
                Return ResourceManager.GetString("ノクサフィル点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクサフィル点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノクサフィル点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ノクサフィル点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノクスタール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノクスタール() As String
            Get
                Return ResourceManager.GetString("ノクスタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノスカピン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノスカピン() As String
            Get
                Return ResourceManager.GetString("ノスカピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノスラン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノスラン点眼() As String
            Get
                Return ResourceManager.GetString("ノスラン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノスラン点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノスラン点鼻() As String
            Get
                Return ResourceManager.GetString("ノスラン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノズレン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノズレン() As String
            Get
                Return ResourceManager.GetString("ノズレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノックビン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノックビン() As String
            Get
                Return ResourceManager.GetString("ノックビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノトラー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノトラー() As String
            Get
                Return ResourceManager.GetString("ノトラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノナコグアルファ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノナコグアルファ() As String
            Get
                Return ResourceManager.GetString("ノナコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバクトM静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノバクトM静注() As String
            Get
                Return ResourceManager.GetString("ノバクトM静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバスタンHI注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノバスタンHI注() As String
            Get
                Return ResourceManager.GetString("ノバスタンHI注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノバミン() As String
            Get
                Return ResourceManager.GetString("ノバミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバミン筋注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノバミン筋注() As String
            Get
                Return ResourceManager.GetString("ノバミン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノバントロン注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノバントロン注三角() As String
            Get
                Return ResourceManager.GetString("ノバントロン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノピコール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノピコール() As String
            Get
                Return ResourceManager.GetString("ノピコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフキサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノフキサン() As String
            Get
                Return ResourceManager.GetString("ノフキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノブフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノブフェン() As String
            Get
                Return ResourceManager.GetString("ノブフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフロキサン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノフロキサン() As String
            Get
                Return ResourceManager.GetString("ノフロキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフロキサン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノフロキサン点眼() As String
            Get
                Return ResourceManager.GetString("ノフロキサン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノフロ点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノフロ点眼() As String
            Get
                Return ResourceManager.GetString("ノフロ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノベルジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノベルジン() As String
            Get
                Return ResourceManager.GetString("ノベルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボエイト静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノボエイト静注() As String
            Get
                Return ResourceManager.GetString("ノボエイト静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボサーティーン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノボサーティーン静注() As String
            Get
                Return ResourceManager.GetString("ノボサーティーン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボセブンHI静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノボセブンHI静注() As String
            Get
                Return ResourceManager.GetString("ノボセブンHI静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボラピッド注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノボラピッド注() As String
            Get
                Return ResourceManager.GetString("ノボラピッド注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノボリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノボリン() As String
            Get
                Return ResourceManager.GetString("ノボリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノリトレン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノリトレン() As String
            Get
                Return ResourceManager.GetString("ノリトレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノリニールＴ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノリニールＴ() As String
            Get
                Return ResourceManager.GetString("ノリニールＴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルアドレナリン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルアドレナリン注() As String
            Get
                Return ResourceManager.GetString("ノルアドレナリン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルエチステロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルエチステロン() As String
            Get
                Return ResourceManager.GetString("ノルエチステロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルエチステロンメストラノール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルエチステロンメストラノール() As String
            Get
                Return ResourceManager.GetString("ノルエチステロンメストラノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルキシフェン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルキシフェン三角() As String
            Get
                Return ResourceManager.GetString("ノルキシフェン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルコットクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルコットクリーム() As String
            Get
                Return ResourceManager.GetString("ノルコットクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルスパンテープ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルスパンテープ() As String
            Get
                Return ResourceManager.GetString("ノルスパンテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルディトロピン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルディトロピン注() As String
            Get
                Return ResourceManager.GetString("ノルディトロピン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルトリプチリン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルトリプチリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ノルトリプチリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルバスク に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルバスク() As String
            Get
                Return ResourceManager.GetString("ノルバスク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルバデックス三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルバデックス三角() As String
            Get
                Return ResourceManager.GetString("ノルバデックス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルフロキサシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルフロキサシン() As String
            Get
                Return ResourceManager.GetString("ノルフロキサシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルフロキサシン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("ノルフロキサシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルペース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルペース() As String
            Get
                Return ResourceManager.GetString("ノルペース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルモナール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルモナール() As String
            Get
                Return ResourceManager.GetString("ノルモナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノルレボ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノルレボ() As String
            Get
                Return ResourceManager.GetString("ノルレボ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノンソル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノンソル() As String
            Get
                Return ResourceManager.GetString("ノンソル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノンタス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノンタス() As String
            Get
                Return ResourceManager.GetString("ノンタス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ノンネルブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ノンネルブ() As String
            Get
                Return ResourceManager.GetString("ノンネルブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーキストン配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーキストン配合() As String
            Get
                Return ResourceManager.GetString("パーキストン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーキネス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーキネス() As String
            Get
                Return ResourceManager.GetString("パーキネス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーキン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーキン() As String
            Get
                Return ResourceManager.GetString("パーキン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーサビブ静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーサビブ静注() As String
            Get
                Return ResourceManager.GetString("パーサビブ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パージェタ点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パージェタ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("パージェタ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーセプチン注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハーセプチン注三角() As String
            Get
                Return ResourceManager.GetString("ハーセプチン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーセリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーセリン() As String
            Get
                Return ResourceManager.GetString("パーセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーネシップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハーネシップ() As String
            Get
                Return ResourceManager.GetString("ハーネシップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーフジゴキシンＫＹ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハーフジゴキシンＫＹ() As String
            Get
                Return ResourceManager.GetString("ハーフジゴキシンＫＹ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーボニー配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハーボニー配合() As String
            Get
                Return ResourceManager.GetString("ハーボニー配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハーユロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハーユロン() As String
            Get
                Return ResourceManager.GetString("ハーユロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パールキット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パールキット() As String
            Get
                Return ResourceManager.GetString("パールキット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーロデル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーロデル() As String
            Get
                Return ResourceManager.GetString("パーロデル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パーロミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パーロミン() As String
            Get
                Return ResourceManager.GetString("パーロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイアグラ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイアグラ() As String
            Get
                Return ResourceManager.GetString("バイアグラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイアスピリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイアスピリン() As String
            Get
                Return ResourceManager.GetString("バイアスピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイアミン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイアミン() As String
            Get
                Return ResourceManager.GetString("ハイアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイアラージン外用液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイアラージン外用液() As String
            Get
                Return ResourceManager.GetString("ハイアラージン外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイアラージン軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイアラージン軟膏() As String
            Get
                Return ResourceManager.GetString("ハイアラージン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイイータン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイイータン三角() As String
            Get
                Return ResourceManager.GetString("ハイイータン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイエッタ皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイエッタ皮下注() As String
            Get
                Return ResourceManager.GetString("バイエッタ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイオゲン静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイオゲン静注() As String
            Get
                Return ResourceManager.GetString("バイオゲン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイカムチン注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイカムチン注三角() As String
            Get
                Return ResourceManager.GetString("ハイカムチン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイカリック輸液 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイカリック輸液() As String
            Get
                Return ResourceManager.GetString("ハイカリック輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイカロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイカロン() As String
            Get
                Return ResourceManager.GetString("バイカロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイキュービア皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイキュービア皮下注() As String
            Get
                Return ResourceManager.GetString("ハイキュービア皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイクロット配合静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイクロット配合静注() As String
            Get
                Return ResourceManager.GetString("バイクロット配合静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイコバール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイコバール() As String
            Get
                Return ResourceManager.GetString("ハイコバール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイシー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイシー() As String
            Get
                Return ResourceManager.GetString("ハイシー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイシジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイシジン() As String
            Get
                Return ResourceManager.GetString("ハイシジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイシップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイシップ() As String
            Get
                Return ResourceManager.GetString("ハイシップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイシリンＧ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイシリンＧ() As String
            Get
                Return ResourceManager.GetString("バイシリンＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイセチンＰ軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイセチンＰ軟膏() As String
            Get
                Return ResourceManager.GetString("ハイセチンＰ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイセチン膣錠 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイセチン膣錠() As String
            Get
                Return ResourceManager.GetString("ハイセチン膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイゼット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイゼット() As String
            Get
                Return ResourceManager.GetString("ハイゼット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイセレニン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイセレニン() As String
            Get
                Return ResourceManager.GetString("ハイセレニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイゼントラ皮下注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイゼントラ皮下注() As String
            Get
                Return ResourceManager.GetString("ハイゼントラ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイダキシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイダキシン() As String
            Get
                Return ResourceManager.GetString("バイダキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイチオール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイチオール() As String
            Get
                Return ResourceManager.GetString("ハイチオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイツエキシン三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイツエキシン三角() As String
            Get
                Return ResourceManager.GetString("ハイツエキシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイデシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイデシン() As String
            Get
                Return ResourceManager.GetString("ハイデシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイデルマートクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイデルマートクリーム() As String
            Get
                Return ResourceManager.GetString("ハイデルマートクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイトコバミンＭ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイトコバミンＭ() As String
            Get
                Return ResourceManager.GetString("ハイトコバミンＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイトラシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイトラシン() As String
            Get
                Return ResourceManager.GetString("ハイトラシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイドレア三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイドレア三角() As String
            Get
                Return ResourceManager.GetString("ハイドレア三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイナス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイナス() As String
            Get
                Return ResourceManager.GetString("バイナス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パイナップル茎搾汁精製物 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パイナップル茎搾汁精製物() As String
            Get
                Return ResourceManager.GetString("パイナップル茎搾汁精製物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイニュース に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイニュース() As String
            Get
                Return ResourceManager.GetString("ハイニュース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイニロード に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイニロード() As String
            Get
                Return ResourceManager.GetString("バイニロード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイノウサンキュウトウ排膿散及湯 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイノウサンキュウトウ排膿散及湯() As String
            Get
                Return ResourceManager.GetString("ハイノウサンキュウトウ排膿散及湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイパジールコーワ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイパジールコーワ() As String
            Get
                Return ResourceManager.GetString("ハイパジールコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイパジールコーワ点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイパジールコーワ点眼() As String
            Get
                Return ResourceManager.GetString("ハイパジールコーワ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイフィル透析剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイフィル透析剤() As String
            Get
                Return ResourceManager.GetString("バイフィル透析剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイフスタン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイフスタン() As String
            Get
                Return ResourceManager.GetString("ハイフスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイフル配合顆粒 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイフル配合顆粒() As String
            Get
                Return ResourceManager.GetString("ハイフル配合顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイプレアミン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイプレアミン注() As String
            Get
                Return ResourceManager.GetString("ハイプレアミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パイペラック に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パイペラック() As String
            Get
                Return ResourceManager.GetString("パイペラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイペン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイペン() As String
            Get
                Return ResourceManager.GetString("ハイペン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイポピロン外用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイポピロン外用() As String
            Get
                Return ResourceManager.GetString("ハイポピロン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイボン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイボン() As String
            Get
                Return ResourceManager.GetString("ハイボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイミカード に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイミカード() As String
            Get
                Return ResourceManager.GetString("バイミカード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイミジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイミジン() As String
            Get
                Return ResourceManager.GetString("ハイミジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイモ貝母 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイモ貝母() As String
            Get
                Return ResourceManager.GetString("バイモ貝母", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイヤスタ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイヤスタ三角() As String
            Get
                Return ResourceManager.GetString("ハイヤスタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイラップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイラップ() As String
            Get
                Return ResourceManager.GetString("バイラップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイラブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイラブ() As String
            Get
                Return ResourceManager.GetString("バイラブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハイリース懸濁内服用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハイリース懸濁内服用() As String
            Get
                Return ResourceManager.GetString("ハイリース懸濁内服用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バイロテンシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バイロテンシン() As String
            Get
                Return ResourceManager.GetString("バイロテンシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バウロ含嗽用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バウロ含嗽用() As String
            Get
                Return ResourceManager.GetString("バウロ含嗽用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パオスクレー内痔核内注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パオスクレー内痔核内注() As String
            Get
                Return ResourceManager.GetString("パオスクレー内痔核内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハオプラ点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハオプラ点眼() As String
            Get
                Return ResourceManager.GetString("ハオプラ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バカンピシリン塩酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バカンピシリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("バカンピシリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パキシル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パキシル() As String
            Get
                Return ResourceManager.GetString("パキシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バキソ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バキソ() As String
            Get
                Return ResourceManager.GetString("バキソ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パキソナール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パキソナール() As String
            Get
                Return ResourceManager.GetString("パキソナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バキソ坐剤 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バキソ坐剤() As String
            Get
                Return ResourceManager.GetString("バキソ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バキソ軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バキソ軟膏() As String
            Get
                Return ResourceManager.GetString("バキソ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パキロビッド に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パキロビッド() As String
            Get
                Return ResourceManager.GetString("パキロビッド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクガ麦芽 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクガ麦芽() As String
            Get
                Return ResourceManager.GetString("バクガ麦芽", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクシダール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクシダール() As String
            Get
                Return ResourceManager.GetString("バクシダール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクシダール点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクシダール点眼() As String
            Get
                Return ResourceManager.GetString("バクシダール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクスミー点鼻 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクスミー点鼻() As String
            Get
                Return ResourceManager.GetString("バクスミー点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハクセリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハクセリン() As String
            Get
                Return ResourceManager.GetString("ハクセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクタ配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクタ配合() As String
            Get
                Return ResourceManager.GetString("バクタ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクトラミン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクトラミン注() As String
            Get
                Return ResourceManager.GetString("バクトラミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクトラミン配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクトラミン配合() As String
            Get
                Return ResourceManager.GetString("バクトラミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクトロバン鼻腔用軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクトロバン鼻腔用軟膏() As String
            Get
                Return ResourceManager.GetString("バクトロバン鼻腔用軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクニュバンス水性懸濁注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクニュバンス水性懸濁注() As String
            Get
                Return ResourceManager.GetString("バクニュバンス水性懸濁注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクファミル点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクファミル点眼() As String
            Get
                Return ResourceManager.GetString("バクファミル点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクフォーゼ静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクフォーゼ静注() As String
            Get
                Return ResourceManager.GetString("バクフォーゼ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクモンドウトウ麦門冬湯 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクモンドウトウ麦門冬湯() As String
            Get
                Return ResourceManager.GetString("バクモンドウトウ麦門冬湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクモンドウ麦門冬 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクモンドウ麦門冬() As String
            Get
                Return ResourceManager.GetString("バクモンドウ麦門冬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パクリタキセル注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パクリタキセル注三角() As String
            Get
                Return ResourceManager.GetString("パクリタキセル注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バクロフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バクロフェン() As String
            Get
                Return ResourceManager.GetString("バクロフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハケロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハケロン() As String
            Get
                Return ResourceManager.GetString("ハケロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パシーフ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パシーフ三角() As String
            Get
                Return ResourceManager.GetString("パシーフ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バシトラシンフラジオマイシン硫酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バシトラシンフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("バシトラシンフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バシトラシン硫酸フラジオマイシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バシトラシン硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("バシトラシン硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バシリキシマブ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バシリキシマブ() As String
            Get
                Return ResourceManager.GetString("バシリキシマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パシル点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パシル点滴静注() As String
            Get
                Return ResourceManager.GetString("パシル点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パシレオチドパモ酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パシレオチドパモ酸塩() As String
            Get
                Return ResourceManager.GetString("パシレオチドパモ酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスクロジル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バスクロジル() As String
            Get
                Return ResourceManager.GetString("バスクロジル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パズクロス点滴静注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パズクロス点滴静注() As String
            Get
                Return ResourceManager.GetString("パズクロス点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスターゼＳＡ配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パスターゼＳＡ配合() As String
            Get
                Return ResourceManager.GetString("パスターゼＳＡ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスタレルＦ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バスタレルＦ() As String
            Get
                Return ResourceManager.GetString("バスタレルＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロンクリーム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パスタロンクリーム() As String
            Get
                Return ResourceManager.GetString("パスタロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロンソフト軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パスタロンソフト軟膏() As String
            Get
                Return ResourceManager.GetString("パスタロンソフト軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロンローション に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パスタロンローション() As String
            Get
                Return ResourceManager.GetString("パスタロンローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パスタロン軟膏 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パスタロン軟膏() As String
            Get
                Return ResourceManager.GetString("パスタロン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスティーン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バスティーン() As String
            Get
                Return ResourceManager.GetString("バスティーン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パステルハップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パステルハップ() As String
            Get
                Return ResourceManager.GetString("パステルハップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パステル温感 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パステル温感() As String
            Get
                Return ResourceManager.GetString("パステル温感", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バスドリンＦ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バスドリンＦ() As String
            Get
                Return ResourceManager.GetString("バスドリンＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パズフロキサシンメシル酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パズフロキサシンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("パズフロキサシンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハスレン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハスレン() As String
            Get
                Return ResourceManager.GetString("ハスレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パゼアジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パゼアジン() As String
            Get
                Return ResourceManager.GetString("パゼアジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バゼドキシフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バゼドキシフェン() As String
            Get
                Return ResourceManager.GetString("バゼドキシフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バゼドキシフェン酢酸塩 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バゼドキシフェン酢酸塩() As String
            Get
                Return ResourceManager.GetString("バゼドキシフェン酢酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パセトシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パセトシン() As String
            Get
                Return ResourceManager.GetString("パセトシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソゴリンＳ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バソゴリンＳ() As String
            Get
                Return ResourceManager.GetString("バソゴリンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パゾパニブ塩酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パゾパニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("パゾパニブ塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソプレシン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バソプレシン() As String
            Get
                Return ResourceManager.GetString("バソプレシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソメット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バソメット() As String
            Get
                Return ResourceManager.GetString("バソメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソラックス に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バソラックス() As String
            Get
                Return ResourceManager.GetString("バソラックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バソレーターテープ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バソレーターテープ() As String
            Get
                Return ResourceManager.GetString("バソレーターテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バダデュスタット に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バダデュスタット() As String
            Get
                Return ResourceManager.GetString("バダデュスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハタナジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハタナジン() As String
            Get
                Return ResourceManager.GetString("ハタナジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パタノール点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パタノール点眼() As String
            Get
                Return ResourceManager.GetString("パタノール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バチール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バチール() As String
            Get
                Return ResourceManager.GetString("バチール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パチシランナトリウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パチシランナトリウム() As String
            Get
                Return ResourceManager.GetString("パチシランナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハチミジオウガン八味地黄丸 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハチミジオウガン八味地黄丸() As String
            Get
                Return ResourceManager.GetString("ハチミジオウガン八味地黄丸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パチュナ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パチュナ() As String
            Get
                Return ResourceManager.GetString("パチュナ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パチロマーソルビテクスカルシウム に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パチロマーソルビテクスカルシウム() As String
            Get
                Return ResourceManager.GetString("パチロマーソルビテクスカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハッカ薄荷 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハッカ薄荷() As String
            Get
                Return ResourceManager.GetString("ハッカ薄荷", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バッサミン配合 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バッサミン配合() As String
            Get
                Return ResourceManager.GetString("バッサミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バッサミン配合Ａ８１ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バッサミン配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("バッサミン配合Ａ８１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハップスターＩＤ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハップスターＩＤ() As String
            Get
                Return ResourceManager.GetString("ハップスターＩＤ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バップフォー に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バップフォー() As String
            Get
                Return ResourceManager.GetString("バップフォー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バップベリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バップベリン() As String
            Get
                Return ResourceManager.GetString("バップベリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パッペンＫパップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パッペンＫパップ() As String
            Get
                Return ResourceManager.GetString("パッペンＫパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パテルテープ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パテルテープ() As String
            Get
                Return ResourceManager.GetString("パテルテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パトコン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パトコン() As String
            Get
                Return ResourceManager.GetString("パトコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パドセブ点滴静注三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パドセブ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("パドセブ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハドドリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハドドリン() As String
            Get
                Return ResourceManager.GetString("ハドドリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パドパリン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パドパリン() As String
            Get
                Return ResourceManager.GetString("パドパリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パドラセン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パドラセン() As String
            Get
                Return ResourceManager.GetString("パドラセン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バトラフェン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バトラフェン() As String
            Get
                Return ResourceManager.GetString("バトラフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バトラフェン外用 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バトラフェン外用() As String
            Get
                Return ResourceManager.GetString("バトラフェン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バトロキソビン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バトロキソビン() As String
            Get
                Return ResourceManager.GetString("バトロキソビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バナール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バナール() As String
            Get
                Return ResourceManager.GetString("バナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バナールＮ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バナールＮ() As String
            Get
                Return ResourceManager.GetString("バナールＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バナセファン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バナセファン() As String
            Get
                Return ResourceManager.GetString("バナセファン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パナピジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パナピジン() As String
            Get
                Return ResourceManager.GetString("パナピジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バナリントップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バナリントップ() As String
            Get
                Return ResourceManager.GetString("バナリントップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パナルジン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パナルジン() As String
            Get
                Return ResourceManager.GetString("パナルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バナン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バナン() As String
            Get
                Return ResourceManager.GetString("バナン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パニツムマブ三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パニツムマブ三角() As String
            Get
                Return ResourceManager.GetString("パニツムマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バニプレビル に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バニプレビル() As String
            Get
                Return ResourceManager.GetString("バニプレビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バニヘップ に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バニヘップ() As String
            Get
                Return ResourceManager.GetString("バニヘップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パニペネムベタミプロン に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パニペネムベタミプロン() As String
            Get
                Return ResourceManager.GetString("パニペネムベタミプロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パニマイシン注 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パニマイシン注() As String
            Get
                Return ResourceManager.GetString("パニマイシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パニマイシン点眼 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パニマイシン点眼() As String
            Get
                Return ResourceManager.GetString("パニマイシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パノビノスタット乳酸塩三角 に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パノビノスタット乳酸塩三角() As String
            Get
                Return ResourceManager.GetString("パノビノスタット乳酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パパコール に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パパコール() As String
            Get
                Return ResourceManager.GetString("パパコール", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
