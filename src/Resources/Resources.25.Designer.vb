Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  タカルシトール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タカルシトール() As String
            Get
                Return ResourceManager.GetString("タカルシトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タカルシトール水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タカルシトール水和物() As String
            Get
                Return ResourceManager.GetString("タカルシトール水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タカルシトール軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タカルシトール軟膏() As String
            Get
                Return ResourceManager.GetString("タカルシトール軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダカルバジン注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダカルバジン注三角() As String
            Get
                Return ResourceManager.GetString("ダカルバジン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タキソール注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タキソール注三角() As String
            Get
                Return ResourceManager.GetString("タキソール注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タキソテール点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タキソテール点滴静注三角() As String
            Get
                Return ResourceManager.GetString("タキソテール点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タクザイロ皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タクザイロ皮下注() As String
            Get
                Return ResourceManager.GetString("タクザイロ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タクシャ沢瀉 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タクシャ沢瀉() As String
            Get
                Return ResourceManager.GetString("タクシャ沢瀉", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダクチラン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダクチラン() As String
            Get
                Return ResourceManager.GetString("ダクチラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダクチル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダクチル() As String
            Get
                Return ResourceManager.GetString("ダクチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タグラキソフスプ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タグラキソフスプ三角() As String
            Get
                Return ResourceManager.GetString("タグラキソフスプ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダクラタスビル塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダクラタスビル塩酸塩() As String
            Get
                Return ResourceManager.GetString("ダクラタスビル塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タグリッソ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タグリッソ三角() As String
            Get
                Return ResourceManager.GetString("タグリッソ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダクルインザ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダクルインザ() As String
            Get
                Return ResourceManager.GetString("ダクルインザ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タクロリムス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タクロリムス() As String
            Get
                Return ResourceManager.GetString("タクロリムス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タクロリムス水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タクロリムス水和物() As String
            Get
                Return ResourceManager.GetString("タクロリムス水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タクロリムス軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タクロリムス軟膏() As String
            Get
                Return ResourceManager.GetString("タクロリムス軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タケキャブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケキャブ() As String
            Get
                Return ResourceManager.GetString("タケキャブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タケプロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケプロン() As String
            Get
                Return ResourceManager.GetString("タケプロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タケプロン静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケプロン静注() As String
            Get
                Return ResourceManager.GetString("タケプロン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タケルダ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タケルダ配合() As String
            Get
                Return ResourceManager.GetString("タケルダ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タコシール組織接着用シート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タコシール組織接着用シート() As String
            Get
                Return ResourceManager.GetString("タコシール組織接着用シート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダコミチニブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダコミチニブ三角() As String
            Get
                Return ResourceManager.GetString("ダコミチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダサチニブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダサチニブ三角() As String
            Get
                Return ResourceManager.GetString("ダサチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダサチニブ水和物三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダサチニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("ダサチニブ水和物三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タシグナ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タシグナ三角() As String
            Get
                Return ResourceManager.GetString("タシグナ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タジン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タジン() As String
            Get
                Return ResourceManager.GetString("タジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タスオミン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タスオミン三角() As String
            Get
                Return ResourceManager.GetString("タスオミン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タスフィゴ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タスフィゴ三角() As String
            Get
                Return ResourceManager.GetString("タスフィゴ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タズベリク三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タズベリク三角() As String
            Get
                Return ResourceManager.GetString("タズベリク三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タスモリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タスモリン() As String
            Get
                Return ResourceManager.GetString("タスモリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タスルグラチニブコハク酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タスルグラチニブコハク酸塩三角() As String
            Get
                Return ResourceManager.GetString("タスルグラチニブコハク酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タゼメトスタット臭化水素酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タゼメトスタット臭化水素酸塩三角() As String
            Get
                Return ResourceManager.GetString("タゼメトスタット臭化水素酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タダラフィル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タダラフィル() As String
            Get
                Return ResourceManager.GetString("タダラフィル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タチオン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タチオン() As String
            Get
                Return ResourceManager.GetString("タチオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タチオン注射用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タチオン注射用() As String
            Get
                Return ResourceManager.GetString("タチオン注射用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タチオン点眼用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タチオン点眼用() As String
            Get
                Return ResourceManager.GetString("タチオン点眼用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タックミント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タックミント() As String
            Get
                Return ResourceManager.GetString("タックミント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツジピン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツジピン() As String
            Get
                Return ResourceManager.GetString("タツジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツゾシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツゾシン() As String
            Get
                Return ResourceManager.GetString("タツゾシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タッチロンテープ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タッチロンテープ() As String
            Get
                Return ResourceManager.GetString("タッチロンテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タッチロンパップ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タッチロンパップ() As String
            Get
                Return ResourceManager.GetString("タッチロンパップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダットリール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダットリール() As String
            Get
                Return ResourceManager.GetString("ダットリール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツピルジン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツピルジン() As String
            Get
                Return ResourceManager.GetString("タツピルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツプラミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツプラミン() As String
            Get
                Return ResourceManager.GetString("タツプラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツミキシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツミキシン() As String
            Get
                Return ResourceManager.GetString("タツミキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツモール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツモール() As String
            Get
                Return ResourceManager.GetString("タツモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タツレキシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タツレキシン() As String
            Get
                Return ResourceManager.GetString("タツレキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダトポタマブデルクステカン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダトポタマブデルクステカン三角() As String
            Get
                Return ResourceManager.GetString("ダトポタマブデルクステカン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダトロウェイ点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダトロウェイ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ダトロウェイ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダナゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダナゾール() As String
            Get
                Return ResourceManager.GetString("ダナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タナドーパ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タナドーパ() As String
            Get
                Return ResourceManager.GetString("タナドーパ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タナトリル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タナトリル() As String
            Get
                Return ResourceManager.GetString("タナトリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダナパロイドナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダナパロイドナトリウム() As String
            Get
                Return ResourceManager.GetString("ダナパロイドナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダニコパン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダニコパン() As String
            Get
                Return ResourceManager.GetString("ダニコパン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダパグリフロジンプロピレングリコール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダパグリフロジンプロピレングリコール() As String
            Get
                Return ResourceManager.GetString("ダパグリフロジンプロピレングリコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タバリス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タバリス() As String
            Get
                Return ResourceManager.GetString("タバリス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダビガトランエテキシラートメタンスルホン酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダビガトランエテキシラートメタンスルホン酸塩() As String
            Get
                Return ResourceManager.GetString("ダビガトランエテキシラートメタンスルホン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タピゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タピゾール() As String
            Get
                Return ResourceManager.GetString("タピゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タピナロフ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タピナロフ() As String
            Get
                Return ResourceManager.GetString("タピナロフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タビロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タビロン() As String
            Get
                Return ResourceManager.GetString("タビロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タファシタマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タファシタマブ三角() As String
            Get
                Return ResourceManager.GetString("タファシタマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タファミジス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タファミジス() As String
            Get
                Return ResourceManager.GetString("タファミジス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タファミジスメグルミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タファミジスメグルミン() As String
            Get
                Return ResourceManager.GetString("タファミジスメグルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タフィンラー三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タフィンラー三角() As String
            Get
                Return ResourceManager.GetString("タフィンラー三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダフクリア に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダフクリア() As String
            Get
                Return ResourceManager.GetString("ダフクリア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タプコム配合点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タプコム配合点眼() As String
            Get
                Return ResourceManager.GetString("タプコム配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タフチモ配合点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タフチモ配合点眼() As String
            Get
                Return ResourceManager.GetString("タフチモ配合点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダプトマイシン静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダプトマイシン静注() As String
            Get
                Return ResourceManager.GetString("ダプトマイシン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タブネオス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タブネオス() As String
            Get
                Return ResourceManager.GetString("タブネオス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タフマックＥ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タフマックＥ配合() As String
            Get
                Return ResourceManager.GetString("タフマックＥ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダブラフェニブメシル酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダブラフェニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("ダブラフェニブメシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タフルプロスト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タフルプロスト() As String
            Get
                Return ResourceManager.GetString("タフルプロスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タフルプロストチモロールマレイン酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タフルプロストチモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("タフルプロストチモロールマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タフルプロスト点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タフルプロスト点眼() As String
            Get
                Return ResourceManager.GetString("タフルプロスト点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タブレクタ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タブレクタ三角() As String
            Get
                Return ResourceManager.GetString("タブレクタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タプロス点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タプロス点眼() As String
            Get
                Return ResourceManager.GetString("タプロス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダプロデュスタット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダプロデュスタット() As String
            Get
                Return ResourceManager.GetString("ダプロデュスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タベジール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タベジール() As String
            Get
                Return ResourceManager.GetString("タベジール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タペンタドール塩酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タペンタドール塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("タペンタドール塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タペンタ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タペンタ三角() As String
            Get
                Return ResourceManager.GetString("タペンタ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タミバロテン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タミバロテン三角() As String
            Get
                Return ResourceManager.GetString("タミバロテン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タミフル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タミフル() As String
            Get
                Return ResourceManager.GetString("タミフル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タムスロシン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タムスロシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("タムスロシン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タムスロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タムスロン() As String
            Get
                Return ResourceManager.GetString("タムスロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダムゼール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダムゼール() As String
            Get
                Return ResourceManager.GetString("ダムゼール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タモキシフェンクエン酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タモキシフェンクエン酸塩三角() As String
            Get
                Return ResourceManager.GetString("タモキシフェンクエン酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タモキシフェン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タモキシフェン三角() As String
            Get
                Return ResourceManager.GetString("タモキシフェン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダモクトコグアルファペゴル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダモクトコグアルファペゴル() As String
            Get
                Return ResourceManager.GetString("ダモクトコグアルファペゴル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラキューロ配合皮下注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラキューロ配合皮下注三角() As String
            Get
                Return ResourceManager.GetString("ダラキューロ配合皮下注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラザレックス点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラザレックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ダラザレックス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラシン() As String
            Get
                Return ResourceManager.GetString("ダラシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラシンS注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラシンS注() As String
            Get
                Return ResourceManager.GetString("ダラシンS注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラシンＴゲル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラシンＴゲル() As String
            Get
                Return ResourceManager.GetString("ダラシンＴゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タラゾパリブトシル酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タラゾパリブトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("タラゾパリブトシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラツムマブボルヒアルロニダーゼアルファ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラツムマブボルヒアルロニダーゼアルファ三角() As String
            Get
                Return ResourceManager.GetString("ダラツムマブボルヒアルロニダーゼアルファ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダラツムマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダラツムマブ三角() As String
            Get
                Return ResourceManager.GetString("ダラツムマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タラポルフィンナトリウム三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タラポルフィンナトリウム三角() As String
            Get
                Return ResourceManager.GetString("タラポルフィンナトリウム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリージェ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリージェ() As String
            Get
                Return ResourceManager.GetString("タリージェ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリオン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリオン() As String
            Get
                Return ResourceManager.GetString("タリオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリキサシン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリキサシン点眼() As String
            Get
                Return ResourceManager.GetString("タリキサシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリザート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリザート() As String
            Get
                Return ResourceManager.GetString("タリザート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリザート点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリザート点眼() As String
            Get
                Return ResourceManager.GetString("タリザート点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリザート耳科用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリザート耳科用() As String
            Get
                Return ResourceManager.GetString("タリザート耳科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダリドレキサント塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダリドレキサント塩酸塩() As String
            Get
                Return ResourceManager.GetString("ダリドレキサント塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダリナパルシン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダリナパルシン三角() As String
            Get
                Return ResourceManager.GetString("ダリナパルシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリビッド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリビッド() As String
            Get
                Return ResourceManager.GetString("タリビッド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリビット点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリビット点眼() As String
            Get
                Return ResourceManager.GetString("タリビット点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリビット眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリビット眼() As String
            Get
                Return ResourceManager.GetString("タリビット眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリビッド耳科用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリビッド耳科用() As String
            Get
                Return ResourceManager.GetString("タリビッド耳科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリフロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリフロン() As String
            Get
                Return ResourceManager.GetString("タリフロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリフロン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリフロン点眼() As String
            Get
                Return ResourceManager.GetString("タリフロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリペキソール塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリペキソール塩酸塩() As String
            Get
                Return ResourceManager.GetString("タリペキソール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タリムス点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タリムス点眼() As String
            Get
                Return ResourceManager.GetString("タリムス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルグレチン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルグレチン三角() As String
            Get
                Return ResourceManager.GetString("タルグレチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルセバ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルセバ三角() As String
            Get
                Return ResourceManager.GetString("タルセバ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルダノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルダノン() As String
            Get
                Return ResourceManager.GetString("ダルダノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルチレリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルチレリン() As String
            Get
                Return ResourceManager.GetString("タルチレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルチレリン水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルチレリン水和物() As String
            Get
                Return ResourceManager.GetString("タルチレリン水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルテパリンNa静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルテパリンNa静注() As String
            Get
                Return ResourceManager.GetString("ダルテパリンNa静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルテパリンナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルテパリンナトリウム() As String
            Get
                Return ResourceManager.GetString("ダルテパリンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルナビルエタノール付加物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルナビルエタノール付加物() As String
            Get
                Return ResourceManager.GetString("ダルナビルエタノール付加物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルビアス点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルビアス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ダルビアス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルベポエチンアルファ注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルベポエチンアルファ注() As String
            Get
                Return ResourceManager.GetString("ダルベポエチンアルファ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルメア軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルメア軟膏() As String
            Get
                Return ResourceManager.GetString("タルメア軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダルメート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダルメート() As String
            Get
                Return ResourceManager.GetString("ダルメート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルラタマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルラタマブ三角() As String
            Get
                Return ResourceManager.GetString("タルラタマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タルロング に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タルロング() As String
            Get
                Return ResourceManager.GetString("タルロング", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タレトレクチニブアジピン酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タレトレクチニブアジピン酸塩三角() As String
            Get
                Return ResourceManager.GetString("タレトレクチニブアジピン酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダレン() As String
            Get
                Return ResourceManager.GetString("ダレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダロルタミド三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダロルタミド三角() As String
            Get
                Return ResourceManager.GetString("ダロルタミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダンスール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダンスール() As String
            Get
                Return ResourceManager.GetString("ダンスール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンタリック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンタリック() As String
            Get
                Return ResourceManager.GetString("タンタリック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンチパン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンチパン配合() As String
            Get
                Return ResourceManager.GetString("タンチパン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンドスピロンクエン酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンドスピロンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("タンドスピロンクエン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダントリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダントリウム() As String
            Get
                Return ResourceManager.GetString("ダントリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダントリウム静注用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダントリウム静注用() As String
            Get
                Return ResourceManager.GetString("ダントリウム静注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダントロレンナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダントロレンナトリウム() As String
            Get
                Return ResourceManager.GetString("ダントロレンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ダントロレンナトリウム水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ダントロレンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ダントロレンナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンナルビン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンナルビン() As String
            Get
                Return ResourceManager.GetString("タンナルビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンニン酸アルブミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンニン酸アルブミン() As String
            Get
                Return ResourceManager.GetString("タンニン酸アルブミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンニン酸アルブミンＯＹ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンニン酸アルブミンＯＹ() As String
            Get
                Return ResourceManager.GetString("タンニン酸アルブミンＯＹ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンボコール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンボコール() As String
            Get
                Return ResourceManager.GetString("タンボコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  タンボコール静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property タンボコール静注() As String
            Get
                Return ResourceManager.GetString("タンボコール静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアトン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアトン() As String
            Get
                Return ResourceManager.GetString("チアトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアパストン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアパストン() As String
            Get
                Return ResourceManager.GetString("チアパストン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアブート点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアブート点眼() As String
            Get
                Return ResourceManager.GetString("チアブート点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアプリド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアプリド() As String
            Get
                Return ResourceManager.GetString("チアプリド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアプリド塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアプリド塩酸塩() As String
            Get
                Return ResourceManager.GetString("チアプリド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアプリム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアプリム() As String
            Get
                Return ResourceManager.GetString("チアプリム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアプロフェン酸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアプロフェン酸() As String
            Get
                Return ResourceManager.GetString("チアプロフェン酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヂアベトース に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヂアベトース() As String
            Get
                Return ResourceManager.GetString("ヂアベトース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアマゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアマゾール() As String
            Get
                Return ResourceManager.GetString("チアマゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヂアミトール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヂアミトール() As String
            Get
                Return ResourceManager.GetString("ヂアミトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアミラールナトリウム注射用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアミラールナトリウム注射用() As String
            Get
                Return ResourceManager.GetString("チアミラールナトリウム注射用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアミンジスルフィド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアミンジスルフィド() As String
            Get
                Return ResourceManager.GetString("チアミンジスルフィド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアミン塩化物塩酸塩アスコルビン酸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアミン塩化物塩酸塩アスコルビン酸() As String
            Get
                Return ResourceManager.GetString("チアミン塩化物塩酸塩アスコルビン酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアミン塩化物塩酸塩ニコチン酸アミド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアミン塩化物塩酸塩ニコチン酸アミド() As String
            Get
                Return ResourceManager.GetString("チアミン塩化物塩酸塩ニコチン酸アミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアミン塩化物塩酸塩散 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアミン塩化物塩酸塩散() As String
            Get
                Return ResourceManager.GetString("チアミン塩化物塩酸塩散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアミン塩化物塩酸塩注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアミン塩化物塩酸塩注() As String
            Get
                Return ResourceManager.GetString("チアミン塩化物塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアメロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアメロン() As String
            Get
                Return ResourceManager.GetString("チアメロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアラミド塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアラミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("チアラミド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアラリード に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアラリード() As String
            Get
                Return ResourceManager.GetString("チアラリード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チアリール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チアリール() As String
            Get
                Return ResourceManager.GetString("チアリール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チーカプト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チーカプト() As String
            Get
                Return ResourceManager.GetString("チーカプト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チウラジール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チウラジール() As String
            Get
                Return ResourceManager.GetString("チウラジール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チエクール点滴用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チエクール点滴用() As String
            Get
                Return ResourceManager.GetString("チエクール点滴用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チエナム注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チエナム注() As String
            Get
                Return ResourceManager.GetString("チエナム注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオガム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオガム() As String
            Get
                Return ResourceManager.GetString("チオガム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオキネート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオキネート() As String
            Get
                Return ResourceManager.GetString("チオキネート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオグール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオグール() As String
            Get
                Return ResourceManager.GetString("チオグール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオクト酸注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオクト酸注() As String
            Get
                Return ResourceManager.GetString("チオクト酸注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオスター に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオスター() As String
            Get
                Return ResourceManager.GetString("チオスター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオスターゼ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオスターゼ() As String
            Get
                Return ResourceManager.GetString("チオスターゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオスペン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオスペン() As String
            Get
                Return ResourceManager.GetString("チオスペン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオデニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオデニン() As String
            Get
                Return ResourceManager.GetString("チオデニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオテパ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオテパ三角() As String
            Get
                Return ResourceManager.GetString("チオテパ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオデロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオデロン() As String
            Get
                Return ResourceManager.GetString("チオデロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオデロン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオデロン三角() As String
            Get
                Return ResourceManager.GetString("チオデロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオトロピウム臭化物水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオトロピウム臭化物水和物() As String
            Get
                Return ResourceManager.GetString("チオトロピウム臭化物水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオプロニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオプロニン() As String
            Get
                Return ResourceManager.GetString("チオプロニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオペンタールナトリウム注射用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオペンタールナトリウム注射用() As String
            Get
                Return ResourceManager.GetString("チオペンタールナトリウム注射用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオラ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオラ() As String
            Get
                Return ResourceManager.GetString("チオラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオレスチン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオレスチン三角() As String
            Get
                Return ResourceManager.GetString("チオレスチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チオ硫酸ナトリウム水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チオ硫酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("チオ硫酸ナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チカグレロル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チカグレロル() As String
            Get
                Return ResourceManager.GetString("チカグレロル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チガソン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チガソン() As String
            Get
                Return ResourceManager.GetString("チガソン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チカタレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チカタレン() As String
            Get
                Return ResourceManager.GetString("チカタレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チキサゲビマブシルガビマブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チキサゲビマブシルガビマブ() As String
            Get
                Return ResourceManager.GetString("チキサゲビマブシルガビマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チキジウム臭化物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チキジウム臭化物() As String
            Get
                Return ResourceManager.GetString("チキジウム臭化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チクジョウンタントウ竹筎温胆湯 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チクジョウンタントウ竹筎温胆湯() As String
            Get
                Return ResourceManager.GetString("チクジョウンタントウ竹筎温胆湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チクジョ竹筎 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チクジョ竹筎() As String
            Get
                Return ResourceManager.GetString("チクジョ竹筎", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チクピロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チクピロン() As String
            Get
                Return ResourceManager.GetString("チクピロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チクロピジン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チクロピジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("チクロピジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チゲサイクリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チゲサイクリン() As String
            Get
                Return ResourceManager.GetString("チゲサイクリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チコカロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チコカロール() As String
            Get
                Return ResourceManager.GetString("チコカロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チザニジン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チザニジン() As String
            Get
                Return ResourceManager.GetString("チザニジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チザニジン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チザニジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("チザニジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チザニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チザニン() As String
            Get
                Return ResourceManager.GetString("チザニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チザネリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チザネリン() As String
            Get
                Return ResourceManager.GetString("チザネリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チザノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チザノン() As String
            Get
                Return ResourceManager.GetString("チザノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チスタニン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チスタニン() As String
            Get
                Return ResourceManager.GetString("チスタニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チスタニン糖衣 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チスタニン糖衣() As String
            Get
                Return ResourceManager.GetString("チスタニン糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チスタメット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チスタメット() As String
            Get
                Return ResourceManager.GetString("チスタメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チスタロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チスタロール() As String
            Get
                Return ResourceManager.GetString("チスタロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チスボン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チスボン() As String
            Get
                Return ResourceManager.GetString("チスボン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チスレリズマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チスレリズマブ三角() As String
            Get
                Return ResourceManager.GetString("チスレリズマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チソツマブベドチン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チソツマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("チソツマブベドチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヂダボクイッポウ治打撲一方 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヂダボクイッポウ治打撲一方() As String
            Get
                Return ResourceManager.GetString("ヂダボクイッポウ治打撲一方", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヂヅソウイッポウ治頭瘡一方 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヂヅソウイッポウ治頭瘡一方() As String
            Get
                Return ResourceManager.GetString("ヂヅソウイッポウ治頭瘡一方", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チトゾール注用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チトゾール注用() As String
            Get
                Return ResourceManager.GetString("チトゾール注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チニダゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チニダゾール() As String
            Get
                Return ResourceManager.GetString("チニダゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チニダゾール膣錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チニダゾール膣錠() As String
            Get
                Return ResourceManager.GetString("チニダゾール膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チノ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チノ() As String
            Get
                Return ResourceManager.GetString("チノ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チバセン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チバセン() As String
            Get
                Return ResourceManager.GetString("チバセン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チフス菌Vi多糖体 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チフス菌Vi多糖体() As String
            Get
                Return ResourceManager.GetString("チフス菌Vi多糖体", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チペピジンヒベンズ酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チペピジンヒベンズ酸塩() As String
            Get
                Return ResourceManager.GetString("チペピジンヒベンズ酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チボリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チボリン() As String
            Get
                Return ResourceManager.GetString("チボリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チマバック点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チマバック点眼() As String
            Get
                Return ResourceManager.GetString("チマバック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チミペロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チミペロン() As String
            Get
                Return ResourceManager.GetString("チミペロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チムケント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チムケント() As String
            Get
                Return ResourceManager.GetString("チムケント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チメピジウム臭化物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チメピジウム臭化物() As String
            Get
                Return ResourceManager.GetString("チメピジウム臭化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チメピジウム臭化物水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チメピジウム臭化物水和物() As String
            Get
                Return ResourceManager.GetString("チメピジウム臭化物水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモプトールＸＥ点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモプトールＸＥ点眼() As String
            Get
                Return ResourceManager.GetString("チモプトールＸＥ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモプトール点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモプトール点眼() As String
            Get
                Return ResourceManager.GetString("チモプトール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモレートＰＦ点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモレートＰＦ点眼() As String
            Get
                Return ResourceManager.GetString("チモレートＰＦ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモレート点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモレート点眼() As String
            Get
                Return ResourceManager.GetString("チモレート点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモロールPF点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモロールPF点眼() As String
            Get
                Return ResourceManager.GetString("チモロールPF点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモロールＸＥ点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモロールＸＥ点眼() As String
            Get
                Return ResourceManager.GetString("チモロールＸＥ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  チモロールマレイン酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property チモロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("チモロールマレイン酸塩", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
