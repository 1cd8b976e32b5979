Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  、 リソース検索などを行う、厳密に型指定されたリソース クラスです。
    '''</summary>
    Friend Partial Module Resources
        
        '''<summary>
        '''  パパベリアン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パパベリアン() As String
            Get
                Return ResourceManager.GetString("パパベリアン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パパベリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パパベリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("パパベリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パパベリン塩酸塩注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パパベリン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("パパベリン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バビースモ硝子体内注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バビースモ硝子体内注() As String
            Get
                Return ResourceManager.GetString("バビースモ硝子体内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハピスオル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハピスオル() As String
            Get
                Return ResourceManager.GetString("ハピスオル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パビナフスプアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パビナフスプアルファ() As String
            Get
                Return ResourceManager.GetString("パビナフスプアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パピルジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パピルジン() As String
            Get
                Return ResourceManager.GetString("パピルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パピローマウイルスワクチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パピローマウイルスワクチン() As String
            Get
                Return ResourceManager.GetString("パピローマウイルスワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パピロックミニ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パピロックミニ点眼() As String
            Get
                Return ResourceManager.GetString("パピロックミニ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バファメリチンＭ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バファメリチンＭ() As String
            Get
                Return ResourceManager.GetString("バファメリチンＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バファリン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バファリン配合() As String
            Get
                Return ResourceManager.GetString("バファリン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バファリン配合Ａ３３０ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バファリン配合Ａ３３０() As String
            Get
                Return ResourceManager.GetString("バファリン配合Ａ３３０", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バファリン配合Ａ８１ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バファリン配合Ａ８１() As String
            Get
                Return ResourceManager.GetString("バファリン配合Ａ８１", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バフセオ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バフセオ() As String
            Get
                Return ResourceManager.GetString("バフセオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハプトグロビン静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハプトグロビン静注() As String
            Get
                Return ResourceManager.GetString("ハプトグロビン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バフロキサール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バフロキサール() As String
            Get
                Return ResourceManager.GetString("バフロキサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  はぶ抗毒素 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property はぶ抗毒素() As String
            Get
                Return ResourceManager.GetString("はぶ抗毒素", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハベカシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハベカシン注() As String
            Get
                Return ResourceManager.GetString("ハベカシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バベンチオ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バベンチオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("バベンチオ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハマボウフウ浜防風 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハマボウフウ浜防風() As String
            Get
                Return ResourceManager.GetString("ハマボウフウ浜防風", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パミドロン酸二Ｎａ点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パミドロン酸二Ｎａ点滴静注() As String
            Get
                Return ResourceManager.GetString("パミドロン酸二Ｎａ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パミドロン酸二ナトリウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パミドロン酸二ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("パミドロン酸二ナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パミルコン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パミルコン() As String
            Get
                Return ResourceManager.GetString("パミルコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パム静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パム静注() As String
            Get
                Return ResourceManager.GetString("パム静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パモ酸ヒドロキシジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パモ酸ヒドロキシジン() As String
            Get
                Return ResourceManager.GetString("パモ酸ヒドロキシジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パモ酸ピランテル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パモ酸ピランテル() As String
            Get
                Return ResourceManager.GetString("パモ酸ピランテル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラアミノサリチル酸カルシウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラアミノサリチル酸カルシウム() As String
            Get
                Return ResourceManager.GetString("パラアミノサリチル酸カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラアミノサリチル酸カルシウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラアミノサリチル酸カルシウム水和物() As String
            Get
                Return ResourceManager.GetString("パラアミノサリチル酸カルシウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラアミノ馬尿酸ソーダ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラアミノ馬尿酸ソーダ注() As String
            Get
                Return ResourceManager.GetString("パラアミノ馬尿酸ソーダ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハラヴェン静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハラヴェン静注三角() As String
            Get
                Return ResourceManager.GetString("ハラヴェン静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バラクルード に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バラクルード() As String
            Get
                Return ResourceManager.GetString("バラクルード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラクロジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラクロジン() As String
            Get
                Return ResourceManager.GetString("パラクロジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バラシクロビル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バラシクロビル() As String
            Get
                Return ResourceManager.GetString("バラシクロビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バラシクロビル塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バラシクロビル塩酸塩() As String
            Get
                Return ResourceManager.GetString("バラシクロビル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラステロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラステロール() As String
            Get
                Return ResourceManager.GetString("パラステロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラセタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラセタ() As String
            Get
                Return ResourceManager.GetString("パラセタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラナイン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラナイン軟膏() As String
            Get
                Return ResourceManager.GetString("パラナイン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハラナシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハラナシン() As String
            Get
                Return ResourceManager.GetString("ハラナシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラプラチン注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラプラチン注三角() As String
            Get
                Return ResourceManager.GetString("パラプラチン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラプロスト配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラプロスト配合() As String
            Get
                Return ResourceManager.GetString("パラプロスト配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラベール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラベール() As String
            Get
                Return ResourceManager.GetString("パラベール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バラマイシン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バラマイシン軟膏() As String
            Get
                Return ResourceManager.GetString("バラマイシン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パラミヂン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パラミヂン() As String
            Get
                Return ResourceManager.GetString("パラミヂン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パランコン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パランコン() As String
            Get
                Return ResourceManager.GetString("パランコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バランス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バランス() As String
            Get
                Return ResourceManager.GetString("バランス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バリアック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バリアック() As String
            Get
                Return ResourceManager.GetString("バリアック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パリエット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パリエット() As String
            Get
                Return ResourceManager.GetString("パリエット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バリキサ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バリキサ() As String
            Get
                Return ResourceManager.GetString("バリキサ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バリシチニブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バリシチニブ() As String
            Get
                Return ResourceManager.GetString("バリシチニブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハリゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハリゾン() As String
            Get
                Return ResourceManager.GetString("ハリゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バリトゲン消泡 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バリトゲン消泡() As String
            Get
                Return ResourceManager.GetString("バリトゲン消泡", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バリナスチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バリナスチン() As String
            Get
                Return ResourceManager.GetString("バリナスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パリビズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パリビズマブ() As String
            Get
                Return ResourceManager.GetString("パリビズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パリペリドン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パリペリドン() As String
            Get
                Return ResourceManager.GetString("パリペリドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パリペリドンパルミチン酸エステル筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パリペリドンパルミチン酸エステル筋注() As String
            Get
                Return ResourceManager.GetString("パリペリドンパルミチン酸エステル筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パリンジック皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パリンジック皮下注() As String
            Get
                Return ResourceManager.GetString("パリンジック皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルーリン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルーリン配合() As String
            Get
                Return ResourceManager.GetString("ハルーリン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルガンシクロビル塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルガンシクロビル塩酸塩() As String
            Get
                Return ResourceManager.GetString("バルガンシクロビル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルキゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルキゾン() As String
            Get
                Return ResourceManager.GetString("パルキゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルギン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルギン() As String
            Get
                Return ResourceManager.GetString("パルギン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルギン発泡 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルギン発泡() As String
            Get
                Return ResourceManager.GetString("バルギン発泡", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルクス注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルクス注() As String
            Get
                Return ResourceManager.GetString("パルクス注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルコーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルコーゼ() As String
            Get
                Return ResourceManager.GetString("バルコーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルサミジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルサミジン() As String
            Get
                Return ResourceManager.GetString("バルサミジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルサルタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルサルタン() As String
            Get
                Return ResourceManager.GetString("バルサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルサルタンアムロジピンベシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("バルサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルサルタンシルニジピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルサルタンシルニジピン() As String
            Get
                Return ResourceManager.GetString("バルサルタンシルニジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルサルタンヒドロクロロチアジド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルサルタンヒドロクロロチアジド() As String
            Get
                Return ResourceManager.GetString("バルサルタンヒドロクロロチアジド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルシオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルシオン() As String
            Get
                Return ResourceManager.GetString("ハルシオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルスロー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルスロー() As String
            Get
                Return ResourceManager.GetString("ハルスロー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルセキオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルセキオン() As String
            Get
                Return ResourceManager.GetString("パルセキオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルタム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルタム() As String
            Get
                Return ResourceManager.GetString("ハルタム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルタンＭ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルタンＭ() As String
            Get
                Return ResourceManager.GetString("パルタンＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルタンＭ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルタンＭ注() As String
            Get
                Return ResourceManager.GetString("パルタンＭ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルデゲンＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルデゲンＲ() As String
            Get
                Return ResourceManager.GetString("バルデゲンＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルデスクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルデスクリーム() As String
            Get
                Return ResourceManager.GetString("パルデスクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルデスローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルデスローション() As String
            Get
                Return ResourceManager.GetString("パルデスローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルデス軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルデス軟膏() As String
            Get
                Return ResourceManager.GetString("パルデス軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルデナフィル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルデナフィル() As String
            Get
                Return ResourceManager.GetString("バルデナフィル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルデナフィル塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルデナフィル塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("バルデナフィル塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルトックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルトックス() As String
            Get
                Return ResourceManager.GetString("パルトックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルドマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルドマイシン() As String
            Get
                Return ResourceManager.GetString("パルドマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルトレックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルトレックス() As String
            Get
                Return ResourceManager.GetString("バルトレックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルナールＤ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルナールＤ() As String
            Get
                Return ResourceManager.GetString("ハルナールＤ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルナキソール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルナキソール() As String
            Get
                Return ResourceManager.GetString("パルナキソール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルナック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルナック() As String
            Get
                Return ResourceManager.GetString("パルナック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルナパリンNa透析用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルナパリンNa透析用() As String
            Get
                Return ResourceManager.GetString("パルナパリンNa透析用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルナパリンナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルナパリンナトリウム() As String
            Get
                Return ResourceManager.GetString("パルナパリンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルニジピン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("バルニジピン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルニンコーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルニンコーワ() As String
            Get
                Return ResourceManager.GetString("ハルニンコーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルネチール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルネチール() As String
            Get
                Return ResourceManager.GetString("バルネチール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルバーサ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルバーサ三角() As String
            Get
                Return ResourceManager.GetString("バルバーサ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルパシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルパシン() As String
            Get
                Return ResourceManager.GetString("パルパシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルヒディオ配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルヒディオ配合() As String
            Get
                Return ResourceManager.GetString("バルヒディオ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルファード に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルファード() As String
            Get
                Return ResourceManager.GetString("パルファード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルファジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルファジン() As String
            Get
                Return ResourceManager.GetString("パルファジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルプラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルプラム() As String
            Get
                Return ResourceManager.GetString("バルプラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルプロ酸Ｎａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルプロ酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("バルプロ酸Ｎａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルプロ酸ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルプロ酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("バルプロ酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルベナジントシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルベナジントシル酸塩() As String
            Get
                Return ResourceManager.GetString("バルベナジントシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルボシクリブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルボシクリブ三角() As String
            Get
                Return ResourceManager.GetString("パルボシクリブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルミコート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルミコート() As String
            Get
                Return ResourceManager.GetString("パルミコート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルミコートタービュヘイラー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルミコートタービュヘイラー() As String
            Get
                Return ResourceManager.GetString("パルミコートタービュヘイラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルミコート吸入 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルミコート吸入() As String
            Get
                Return ResourceManager.GetString("パルミコート吸入", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルモディア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルモディア() As String
            Get
                Return ResourceManager.GetString("パルモディア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルライザー点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルライザー点眼() As String
            Get
                Return ResourceManager.GetString("バルライザー点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルラック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルラック() As String
            Get
                Return ResourceManager.GetString("ハルラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルリーブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルリーブ() As String
            Get
                Return ResourceManager.GetString("ハルリーブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バルレール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バルレール() As String
            Get
                Return ResourceManager.GetString("バルレール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パルレオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パルレオン() As String
            Get
                Return ResourceManager.GetString("パルレオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハルロピ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハルロピ() As String
            Get
                Return ResourceManager.GetString("ハルロピ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バル筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バル筋注() As String
            Get
                Return ResourceManager.GetString("バル筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バレオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バレオン() As String
            Get
                Return ResourceManager.GetString("バレオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パレセーフ輸液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パレセーフ輸液() As String
            Get
                Return ResourceManager.GetString("パレセーフ輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バレニクリン酒石酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バレニクリン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("バレニクリン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パレプラス輸液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パレプラス輸液() As String
            Get
                Return ResourceManager.GetString("パレプラス輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハレムニン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハレムニン() As String
            Get
                Return ResourceManager.GetString("ハレムニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バレメトスタットトシル酸塩三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バレメトスタットトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("バレメトスタットトシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バレリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バレリン() As String
            Get
                Return ResourceManager.GetString("バレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロキサゾラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロキサゾラム() As String
            Get
                Return ResourceManager.GetString("ハロキサゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バロキサビルマルボキシル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バロキサビルマルボキシル() As String
            Get
                Return ResourceManager.GetString("バロキサビルマルボキシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロキセチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロキセチン() As String
            Get
                Return ResourceManager.GetString("パロキセチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロキセチン塩酸塩水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロキセチン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("パロキセチン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バロジピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バロジピン() As String
            Get
                Return ResourceManager.GetString("バロジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロステン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロステン() As String
            Get
                Return ResourceManager.GetString("ハロステン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロスミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロスミン() As String
            Get
                Return ResourceManager.GetString("ハロスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バロス消泡 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バロス消泡() As String
            Get
                Return ResourceManager.GetString("バロス消泡", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロチン() As String
            Get
                Return ResourceManager.GetString("パロチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バロテイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バロテイン() As String
            Get
                Return ResourceManager.GetString("バロテイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロネロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロネロール() As String
            Get
                Return ResourceManager.GetString("ハロネロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロノセトロン静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロノセトロン静注三角() As String
            Get
                Return ResourceManager.GetString("パロノセトロン静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロバロテン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロバロテン() As String
            Get
                Return ResourceManager.GetString("パロバロテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロペグテリパラチド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロペグテリパラチド() As String
            Get
                Return ResourceManager.GetString("パロペグテリパラチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロペリドール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロペリドール() As String
            Get
                Return ResourceManager.GetString("ハロペリドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロペリドールデカン酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロペリドールデカン酸エステル() As String
            Get
                Return ResourceManager.GetString("ハロペリドールデカン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロペリドール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロペリドール注() As String
            Get
                Return ResourceManager.GetString("ハロペリドール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハロマンス注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハロマンス注() As String
            Get
                Return ResourceManager.GetString("ハロマンス注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロモマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロモマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("パロモマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パロラクチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パロラクチン() As String
            Get
                Return ResourceManager.GetString("パロラクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンエルゴット に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンエルゴット() As String
            Get
                Return ResourceManager.GetString("パンエルゴット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンオピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンオピン() As String
            Get
                Return ResourceManager.GetString("パンオピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンオピン皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンオピン皮下注() As String
            Get
                Return ResourceManager.GetString("パンオピン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンカル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンカル() As String
            Get
                Return ResourceManager.GetString("パンカル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パングリーンＰ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パングリーンＰ() As String
            Get
                Return ResourceManager.GetString("パングリーンＰ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンクレアチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンクレアチン() As String
            Get
                Return ResourceManager.GetString("パンクレアチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンクレール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンクレール() As String
            Get
                Return ResourceManager.GetString("パンクレール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンクレリパーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンクレリパーゼ() As String
            Get
                Return ResourceManager.GetString("パンクレリパーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハンゲコウボクトウ半夏厚朴湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハンゲコウボクトウ半夏厚朴湯() As String
            Get
                Return ResourceManager.GetString("ハンゲコウボクトウ半夏厚朴湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハンゲシャシントウ半夏瀉心湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハンゲシャシントウ半夏瀉心湯() As String
            Get
                Return ResourceManager.GetString("ハンゲシャシントウ半夏瀉心湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハンゲハクジュツテンマトウ半夏白朮天麻湯 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハンゲハクジュツテンマトウ半夏白朮天麻湯() As String
            Get
                Return ResourceManager.GetString("ハンゲハクジュツテンマトウ半夏白朮天麻湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハンゲ半夏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハンゲ半夏() As String
            Get
                Return ResourceManager.GetString("ハンゲ半夏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンコマイシン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンコマイシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("バンコマイシン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンコマイシン塩酸塩点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンコマイシン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("バンコマイシン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンコマイシン眼軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンコマイシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("バンコマイシン眼軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンコミック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンコミック() As String
            Get
                Return ResourceManager.GetString("バンコミック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンコミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンコミン() As String
            Get
                Return ResourceManager.GetString("バンコミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンスポリンＴ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンスポリンＴ() As String
            Get
                Return ResourceManager.GetString("パンスポリンＴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンスポリン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンスポリン注() As String
            Get
                Return ResourceManager.GetString("パンスポリン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンデタニブ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンデタニブ三角() As String
            Get
                Return ResourceManager.GetString("バンデタニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンテチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンテチン() As String
            Get
                Return ResourceManager.GetString("パンテチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンテチン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンテチン注() As String
            Get
                Return ResourceManager.GetString("パンテチン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンテノール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンテノール注() As String
            Get
                Return ResourceManager.GetString("パンテノール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンテモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンテモン() As String
            Get
                Return ResourceManager.GetString("パンテモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンデル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンデル() As String
            Get
                Return ResourceManager.GetString("パンデル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パントール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パントール注() As String
            Get
                Return ResourceManager.GetString("パントール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パントシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パントシン() As String
            Get
                Return ResourceManager.GetString("パントシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パントシン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パントシン注() As String
            Get
                Return ResourceManager.GetString("パントシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パントテン酸カルシウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パントテン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("パントテン酸カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンピオチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンピオチン() As String
            Get
                Return ResourceManager.GetString("パンピオチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  バンブロアン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property バンブロアン() As String
            Get
                Return ResourceManager.GetString("バンブロアン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ハンプ注射用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ハンプ注射用() As String
            Get
                Return ResourceManager.GetString("ハンプ注射用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンホデール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンホデール() As String
            Get
                Return ResourceManager.GetString("パンホデール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンホリータ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンホリータ() As String
            Get
                Return ResourceManager.GetString("パンホリータ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  パンルーク に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property パンルーク() As String
            Get
                Return ResourceManager.GetString("パンルーク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアール点眼() As String
            Get
                Return ResourceManager.GetString("ヒアール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピアーレ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピアーレ() As String
            Get
                Return ResourceManager.GetString("ピアーレ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビアサン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビアサン() As String
            Get
                Return ResourceManager.GetString("ビアサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピアスカイ注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピアスカイ注() As String
            Get
                Return ResourceManager.GetString("ピアスカイ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビアセチル三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビアセチル三角() As String
            Get
                Return ResourceManager.GetString("ビアセチル三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビアペネム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビアペネム() As String
            Get
                Return ResourceManager.GetString("ビアペネム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアルロン酸Ｎａ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアルロン酸Ｎａ点眼() As String
            Get
                Return ResourceManager.GetString("ヒアルロン酸Ｎａ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアルロン酸Ｎａ眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアルロン酸Ｎａ眼() As String
            Get
                Return ResourceManager.GetString("ヒアルロン酸Ｎａ眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアルロン酸ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアルロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("ヒアルロン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアルロン酸ナトリウム架橋処理ポリマーヒアルロン酸ナトリウム架橋処理ポリマービニルスルホン架橋体 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアルロン酸ナトリウム架橋処理ポリマーヒアルロン酸ナトリウム架橋処理ポリマービニルスルホン架橋体() As String
            Get
                Return ResourceManager.GetString("ヒアルロン酸ナトリウム架橋処理ポリマーヒアルロン酸ナトリウム架橋処理ポリマービニルスルホン架橋体", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアルロン酸ナトリウム点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアルロン酸ナトリウム点眼() As String
            Get
                Return ResourceManager.GetString("ヒアルロン酸ナトリウム点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアレイン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアレイン点眼() As String
            Get
                Return ResourceManager.GetString("ヒアレイン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒアロンサン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒアロンサン点眼() As String
            Get
                Return ResourceManager.GetString("ヒアロンサン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピーエイ配合錠 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピーエイ配合錠() As String
            Get
                Return ResourceManager.GetString("ピーエイ配合錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピーエヌツイン輸液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピーエヌツイン輸液() As String
            Get
                Return ResourceManager.GetString("ピーエヌツイン輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピーガード三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピーガード三角() As String
            Get
                Return ResourceManager.GetString("ピーガード三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビーシックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビーシックス() As String
            Get
                Return ResourceManager.GetString("ビーシックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピーゼットシー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピーゼットシー() As String
            Get
                Return ResourceManager.GetString("ピーゼットシー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピーゼットシー筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピーゼットシー筋注() As String
            Get
                Return ResourceManager.GetString("ピーゼットシー筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビーソフテン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビーソフテン() As String
            Get
                Return ResourceManager.GetString("ビーソフテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピータゾン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピータゾン軟膏() As String
            Get
                Return ResourceManager.GetString("ピータゾン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビーチロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビーチロン() As String
            Get
                Return ResourceManager.GetString("ビーチロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピートル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピートル() As String
            Get
                Return ResourceManager.GetString("ピートル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビーフリード輸液 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビーフリード輸液() As String
            Get
                Return ResourceManager.GetString("ビーフリード輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピーマーゲン配合散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピーマーゲン配合散() As String
            Get
                Return ResourceManager.GetString("ピーマーゲン配合散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビーマス配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビーマス配合() As String
            Get
                Return ResourceManager.GetString("ビーマス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビームゲン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビームゲン注() As String
            Get
                Return ResourceManager.GetString("ビームゲン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビーリンサイト点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビーリンサイト点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ビーリンサイト点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピヴラッツ点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピヴラッツ点滴静注() As String
            Get
                Return ResourceManager.GetString("ピヴラッツ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピエテネール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピエテネール() As String
            Get
                Return ResourceManager.GetString("ピエテネール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビエルゾンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビエルゾンＳ() As String
            Get
                Return ResourceManager.GetString("ビエルゾンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピオグリタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピオグリタゾン() As String
            Get
                Return ResourceManager.GetString("ピオグリタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピオグリタゾン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピオグリタゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピオグリタゾン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピオグリタゾン塩酸塩グリメピリド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピオグリタゾン塩酸塩グリメピリド() As String
            Get
                Return ResourceManager.GetString("ピオグリタゾン塩酸塩グリメピリド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピオグリタゾン塩酸塩メトホルミン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピオグリタゾン塩酸塩メトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ピオグリタゾン塩酸塩メトホルミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオシドール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオシドール() As String
            Get
                Return ResourceManager.GetString("ビオシドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオスミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオスミン() As String
            Get
                Return ResourceManager.GetString("ビオスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオスミン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオスミン配合() As String
            Get
                Return ResourceManager.GetString("ビオスミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオスリー配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオスリー配合() As String
            Get
                Return ResourceManager.GetString("ビオスリー配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオタミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオタミン() As String
            Get
                Return ResourceManager.GetString("ビオタミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオヂアスミンＦ２ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオヂアスミンＦ２() As String
            Get
                Return ResourceManager.GetString("ビオヂアスミンＦ２", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオチン() As String
            Get
                Return ResourceManager.GetString("ビオチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオチン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオチン注() As String
            Get
                Return ResourceManager.GetString("ビオチン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオトーワ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオトーワ() As String
            Get
                Return ResourceManager.GetString("ビオトーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ピオパール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ピオパール() As String
            Get
                Return ResourceManager.GetString("ピオパール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオフェルミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオフェルミン() As String
            Get
                Return ResourceManager.GetString("ビオフェルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオフェルミンＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオフェルミンＲ() As String
            Get
                Return ResourceManager.GetString("ビオフェルミンＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオフェルミン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオフェルミン配合() As String
            Get
                Return ResourceManager.GetString("ビオフェルミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオプテン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオプテン() As String
            Get
                Return ResourceManager.GetString("ビオプテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオラクチス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオラクチス() As String
            Get
                Return ResourceManager.GetString("ビオラクチス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビオラクト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビオラクト() As String
            Get
                Return ResourceManager.GetString("ビオラクト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビガバトリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビガバトリン() As String
            Get
                Return ResourceManager.GetString("ビガバトリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビカモール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビカモール() As String
            Get
                Return ResourceManager.GetString("ビカモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヒカリレバン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヒカリレバン注() As String
            Get
                Return ResourceManager.GetString("ヒカリレバン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ビカルタミド三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ビカルタミド三角() As String
            Get
                Return ResourceManager.GetString("ビカルタミド三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
