Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  ワークミン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワークミン() As String
            Get
                Return ResourceManager.GetString("ワークミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワーファリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワーファリン() As String
            Get
                Return ResourceManager.GetString("ワーファリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワーリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワーリン() As String
            Get
                Return ResourceManager.GetString("ワーリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイキャンス外用 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイキャンス外用() As String
            Get
                Return ResourceManager.GetString("ワイキャンス外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイスタール配合点滴静注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイスタール配合点滴静注() As String
            Get
                Return ResourceManager.GetString("ワイスタール配合点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイテンス のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイテンス() As String
            Get
                Return ResourceManager.GetString("ワイテンス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイドコールクリーム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイドコールクリーム() As String
            Get
                Return ResourceManager.GetString("ワイドコールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイドコール軟膏 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイドコール軟膏() As String
            Get
                Return ResourceManager.GetString("ワイドコール軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイドシリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイドシリン() As String
            Get
                Return ResourceManager.GetString("ワイドシリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワイパックス のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワイパックス() As String
            Get
                Return ResourceManager.GetString("ワイパックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワカデニン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワカデニン() As String
            Get
                Return ResourceManager.GetString("ワカデニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワキョウカツ和羌活 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワキョウカツ和羌活() As String
            Get
                Return ResourceManager.GetString("ワキョウカツ和羌活", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワゴスチグミン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワゴスチグミン() As String
            Get
                Return ResourceManager.GetString("ワゴスチグミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワゴスチグミン注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワゴスチグミン注() As String
            Get
                Return ResourceManager.GetString("ワゴスチグミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワコビタール坐剤 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワコビタール坐剤() As String
            Get
                Return ResourceManager.GetString("ワコビタール坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワソラン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワソラン() As String
            Get
                Return ResourceManager.GetString("ワソラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワソラン静注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワソラン静注() As String
            Get
                Return ResourceManager.GetString("ワソラン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワッサーＶ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワッサーＶ() As String
            Get
                Return ResourceManager.GetString("ワッサーＶ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワニール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワニール() As String
            Get
                Return ResourceManager.GetString("ワニール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワプロン口腔用 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワプロン口腔用() As String
            Get
                Return ResourceManager.GetString("ワプロン口腔用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワルファリンＫ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワルファリンＫ() As String
            Get
                Return ResourceManager.GetString("ワルファリンＫ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワルファリンカリウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワルファリンカリウム() As String
            Get
                Return ResourceManager.GetString("ワルファリンカリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワンアルファ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワンアルファ() As String
            Get
                Return ResourceManager.GetString("ワンアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワンクリノン膣用 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワンクリノン膣用() As String
            Get
                Return ResourceManager.GetString("ワンクリノン膣用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワンタキソテール点滴静注三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワンタキソテール点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ワンタキソテール点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワンデュロパッチ三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワンデュロパッチ三角() As String
            Get
                Return ResourceManager.GetString("ワンデュロパッチ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワントラム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワントラム() As String
            Get
                Return ResourceManager.GetString("ワントラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワントラム三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワントラム三角() As String
            Get
                Return ResourceManager.GetString("ワントラム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワンパル輸液 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワンパル輸液() As String
            Get
                Return ResourceManager.GetString("ワンパル輸液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ワンメデー のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ワンメデー() As String
            Get
                Return ResourceManager.GetString("ワンメデー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヱフェドリン注射液 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヱフェドリン注射液() As String
            Get
                Return ResourceManager.GetString("ヱフェドリン注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  一硝酸イソソルビド のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 一硝酸イソソルビド() As String
            Get
                Return ResourceManager.GetString("一硝酸イソソルビド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  一般診断用精製ツベルクリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 一般診断用精製ツベルクリン() As String
            Get
                Return ResourceManager.GetString("一般診断用精製ツベルクリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  一酸化窒素吸入用 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 一酸化窒素吸入用() As String
            Get
                Return ResourceManager.GetString("一酸化窒素吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  丁子チョウジ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 丁子チョウジ() As String
            Get
                Return ResourceManager.GetString("丁子チョウジ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  七物降下湯シチモツコウカトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 七物降下湯シチモツコウカトウ() As String
            Get
                Return ResourceManager.GetString("七物降下湯シチモツコウカトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  三物黄芩湯サンモツオウゴントウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 三物黄芩湯サンモツオウゴントウ() As String
            Get
                Return ResourceManager.GetString("三物黄芩湯サンモツオウゴントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  三酸化二ヒ素三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 三酸化二ヒ素三角() As String
            Get
                Return ResourceManager.GetString("三酸化二ヒ素三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  三黄瀉心湯サンオウシャシントウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 三黄瀉心湯サンオウシャシントウ() As String
            Get
                Return ResourceManager.GetString("三黄瀉心湯サンオウシャシントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  下垂体性性腺刺激ホルモン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 下垂体性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("下垂体性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  不活化ダニ媒介性脳炎ワクチン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 不活化ダニ媒介性脳炎ワクチン() As String
            Get
                Return ResourceManager.GetString("不活化ダニ媒介性脳炎ワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乙字湯オツジトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乙字湯オツジトウ() As String
            Get
                Return ResourceManager.GetString("乙字湯オツジトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  九味檳榔湯クミビンロウトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 九味檳榔湯クミビンロウトウ() As String
            Get
                Return ResourceManager.GetString("九味檳榔湯クミビンロウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乳石 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乳石() As String
            Get
                Return ResourceManager.GetString("乳石", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乳酸カルシウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乳酸カルシウム() As String
            Get
                Return ResourceManager.GetString("乳酸カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乳酸カルシウム水和物 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乳酸カルシウム水和物() As String
            Get
                Return ResourceManager.GetString("乳酸カルシウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乳酸ビペリデン注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乳酸ビペリデン注() As String
            Get
                Return ResourceManager.GetString("乳酸ビペリデン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾姜カンキョウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾姜カンキョウ() As String
            Get
                Return ResourceManager.GetString("乾姜カンキョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥BCG三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥BCG三角() As String
            Get
                Return ResourceManager.GetString("乾燥BCG三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥E型ボツリヌス抗毒素注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥E型ボツリヌス抗毒素注() As String
            Get
                Return ResourceManager.GetString("乾燥E型ボツリヌス抗毒素注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥HBグロブリン筋注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥HBグロブリン筋注() As String
            Get
                Return ResourceManager.GetString("乾燥HBグロブリン筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥ボツリヌス抗毒素注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥ボツリヌス抗毒素注() As String
            Get
                Return ResourceManager.GetString("乾燥ボツリヌス抗毒素注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥水酸化アルミニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥水酸化アルミニウム() As String
            Get
                Return ResourceManager.GetString("乾燥水酸化アルミニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥水酸化アルミニウムゲル のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥水酸化アルミニウムゲル() As String
            Get
                Return ResourceManager.GetString("乾燥水酸化アルミニウムゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥濃縮人α1プロテイナーゼインヒビター のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥濃縮人α1プロテイナーゼインヒビター() As String
            Get
                Return ResourceManager.GetString("乾燥濃縮人α1プロテイナーゼインヒビター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  乾燥甲状腺 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 乾燥甲状腺() As String
            Get
                Return ResourceManager.GetString("乾燥甲状腺", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  二朮湯ニジュツトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 二朮湯ニジュツトウ() As String
            Get
                Return ResourceManager.GetString("二朮湯ニジュツトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  二陳湯ニチントウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 二陳湯ニチントウ() As String
            Get
                Return ResourceManager.GetString("二陳湯ニチントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  五味子ゴミシ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 五味子ゴミシ() As String
            Get
                Return ResourceManager.GetString("五味子ゴミシ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  五淋散ゴリンサン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 五淋散ゴリンサン() As String
            Get
                Return ResourceManager.GetString("五淋散ゴリンサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  五積散ゴシャクサン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 五積散ゴシャクサン() As String
            Get
                Return ResourceManager.GetString("五積散ゴシャクサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  五苓散ゴレイサン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 五苓散ゴレイサン() As String
            Get
                Return ResourceManager.GetString("五苓散ゴレイサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  五虎湯ゴコトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 五虎湯ゴコトウ() As String
            Get
                Return ResourceManager.GetString("五虎湯ゴコトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  亜セレン酸ナトリウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 亜セレン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("亜セレン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  亜硝酸アミル のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 亜硝酸アミル() As String
            Get
                Return ResourceManager.GetString("亜硝酸アミル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  亜酸化窒素 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 亜酸化窒素() As String
            Get
                Return ResourceManager.GetString("亜酸化窒素", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  亜鉛華軟膏 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 亜鉛華軟膏() As String
            Get
                Return ResourceManager.GetString("亜鉛華軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人C1インアクチベーター のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人C1インアクチベーター() As String
            Get
                Return ResourceManager.GetString("人C1インアクチベーター", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人アンチトロンビンⅢ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人アンチトロンビンⅢ() As String
            Get
                Return ResourceManager.GetString("人アンチトロンビンⅢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人ハプトグロビン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人ハプトグロビン() As String
            Get
                Return ResourceManager.GetString("人ハプトグロビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人フィブリノゲン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人フィブリノゲン() As String
            Get
                Return ResourceManager.GetString("人フィブリノゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人プロテインC のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人プロテインC() As String
            Get
                Return ResourceManager.GetString("人プロテインC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人プロトロンビン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人プロトロンビン() As String
            Get
                Return ResourceManager.GetString("人プロトロンビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人免疫グロブリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人免疫グロブリン() As String
            Get
                Return ResourceManager.GetString("人免疫グロブリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人全血液LR のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人全血液LR() As String
            Get
                Return ResourceManager.GetString("人全血液LR", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人参ニンジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人参ニンジン() As String
            Get
                Return ResourceManager.GetString("人参ニンジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人参湯ニンジントウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人参湯ニンジントウ() As String
            Get
                Return ResourceManager.GetString("人参湯ニンジントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人参養栄湯ニンジンヨウエイトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人参養栄湯ニンジンヨウエイトウ() As String
            Get
                Return ResourceManager.GetString("人参養栄湯ニンジンヨウエイトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人工カルルス塩 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人工カルルス塩() As String
            Get
                Return ResourceManager.GetString("人工カルルス塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人工涙液マイティア点眼 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人工涙液マイティア点眼() As String
            Get
                Return ResourceManager.GetString("人工涙液マイティア点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人血液凝固因子抗体迂回活性複合体 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人血液凝固因子抗体迂回活性複合体() As String
            Get
                Return ResourceManager.GetString("人血液凝固因子抗体迂回活性複合体", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人血液凝固第Ⅶ因子第Ⅹ因子 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人血液凝固第Ⅶ因子第Ⅹ因子() As String
            Get
                Return ResourceManager.GetString("人血液凝固第Ⅶ因子第Ⅹ因子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人血液凝固第Ⅸ因子 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人血液凝固第Ⅸ因子() As String
            Get
                Return ResourceManager.GetString("人血液凝固第Ⅸ因子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人血液凝固第Ⅸ因子複合体 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人血液凝固第Ⅸ因子複合体() As String
            Get
                Return ResourceManager.GetString("人血液凝固第Ⅸ因子複合体", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  人血清アルブミン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 人血清アルブミン() As String
            Get
                Return ResourceManager.GetString("人血清アルブミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  何首烏カシュウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 何首烏カシュウ() As String
            Get
                Return ResourceManager.GetString("何首烏カシュウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  健胃散 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 健胃散() As String
            Get
                Return ResourceManager.GetString("健胃散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  健胃配合 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 健胃配合() As String
            Get
                Return ResourceManager.GetString("健胃配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  光糖液 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 光糖液() As String
            Get
                Return ResourceManager.GetString("光糖液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  八味地黄丸ハチミジオウガン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 八味地黄丸ハチミジオウガン() As String
            Get
                Return ResourceManager.GetString("八味地黄丸ハチミジオウガン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  六君子湯リックンシトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 六君子湯リックンシトウ() As String
            Get
                Return ResourceManager.GetString("六君子湯リックンシトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  六味丸ロクミガン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 六味丸ロクミガン() As String
            Get
                Return ResourceManager.GetString("六味丸ロクミガン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  六味地黄丸ロクミヂオウガン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 六味地黄丸ロクミヂオウガン() As String
            Get
                Return ResourceManager.GetString("六味地黄丸ロクミヂオウガン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  冬瓜子トウガシ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 冬瓜子トウガシ() As String
            Get
                Return ResourceManager.GetString("冬瓜子トウガシ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property 削除矢印() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("削除矢印", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  前胡ゼンコ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 前胡ゼンコ() As String
            Get
                Return ResourceManager.GetString("前胡ゼンコ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  副腎エキスヘパリン類似物質 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 副腎エキスヘパリン類似物質() As String
            Get
                Return ResourceManager.GetString("副腎エキスヘパリン類似物質", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  加味帰脾湯カミキヒトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 加味帰脾湯カミキヒトウ() As String
            Get
                Return ResourceManager.GetString("加味帰脾湯カミキヒトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  加味逍遙散カミショウヨウサン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 加味逍遙散カミショウヨウサン() As String
            Get
                Return ResourceManager.GetString("加味逍遙散カミショウヨウサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  加香ヒマシ油 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 加香ヒマシ油() As String
            Get
                Return ResourceManager.GetString("加香ヒマシ油", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  動注用アイエーコール三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 動注用アイエーコール三角() As String
            Get
                Return ResourceManager.GetString("動注用アイエーコール三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  十全大補湯ジュウゼンタイホトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 十全大補湯ジュウゼンタイホトウ() As String
            Get
                Return ResourceManager.GetString("十全大補湯ジュウゼンタイホトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  十味敗毒湯ジュウミハイドクトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 十味敗毒湯ジュウミハイドクトウ() As String
            Get
                Return ResourceManager.GetString("十味敗毒湯ジュウミハイドクトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  升麻ショウマ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 升麻ショウマ() As String
            Get
                Return ResourceManager.GetString("升麻ショウマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  升麻葛根湯ショウマカッコントウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 升麻葛根湯ショウマカッコントウ() As String
            Get
                Return ResourceManager.GetString("升麻葛根湯ショウマカッコントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  半夏ハンゲ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 半夏ハンゲ() As String
            Get
                Return ResourceManager.GetString("半夏ハンゲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  半夏厚朴湯ハンゲコウボクトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 半夏厚朴湯ハンゲコウボクトウ() As String
            Get
                Return ResourceManager.GetString("半夏厚朴湯ハンゲコウボクトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  半夏瀉心湯ハンゲシャシントウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 半夏瀉心湯ハンゲシャシントウ() As String
            Get
                Return ResourceManager.GetString("半夏瀉心湯ハンゲシャシントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  半夏白朮天麻湯ハンゲハクジュツテンマトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 半夏白朮天麻湯ハンゲハクジュツテンマトウ() As String
            Get
                Return ResourceManager.GetString("半夏白朮天麻湯ハンゲハクジュツテンマトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  厚朴コウボク のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 厚朴コウボク() As String
            Get
                Return ResourceManager.GetString("厚朴コウボク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  参蘇飲ジンソイン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 参蘇飲ジンソイン() As String
            Get
                Return ResourceManager.GetString("参蘇飲ジンソイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  合成ケイ酸アルミ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 合成ケイ酸アルミ() As String
            Get
                Return ResourceManager.GetString("合成ケイ酸アルミ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  合成ケイ酸アルミニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 合成ケイ酸アルミニウム() As String
            Get
                Return ResourceManager.GetString("合成ケイ酸アルミニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  合成血液 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 合成血液() As String
            Get
                Return ResourceManager.GetString("合成血液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  吉草酸ジフルコルトロン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 吉草酸ジフルコルトロン() As String
            Get
                Return ResourceManager.GetString("吉草酸ジフルコルトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  吉草酸ジフルコルトロンリドカイン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 吉草酸ジフルコルトロンリドカイン() As String
            Get
                Return ResourceManager.GetString("吉草酸ジフルコルトロンリドカイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  吉草酸デキサメタゾン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 吉草酸デキサメタゾン() As String
            Get
                Return ResourceManager.GetString("吉草酸デキサメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  吉草酸ベタメタゾン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 吉草酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("吉草酸ベタメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  吉草酸ベタメタゾン硫酸ゲンタマイシン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 吉草酸ベタメタゾン硫酸ゲンタマイシン() As String
            Get
                Return ResourceManager.GetString("吉草酸ベタメタゾン硫酸ゲンタマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  吉草酸酢酸プレドニゾロン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 吉草酸酢酸プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("吉草酸酢酸プレドニゾロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  含嗽用ハチアズレ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 含嗽用ハチアズレ() As String
            Get
                Return ResourceManager.GetString("含嗽用ハチアズレ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  含糖ペプシン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 含糖ペプシン() As String
            Get
                Return ResourceManager.GetString("含糖ペプシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  含糖酸化鉄 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 含糖酸化鉄() As String
            Get
                Return ResourceManager.GetString("含糖酸化鉄", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  呉茱萸ゴシュユ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 呉茱萸ゴシュユ() As String
            Get
                Return ResourceManager.GetString("呉茱萸ゴシュユ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  呉茱萸湯ゴシュユトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 呉茱萸湯ゴシュユトウ() As String
            Get
                Return ResourceManager.GetString("呉茱萸湯ゴシュユトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  和羌活ワキョウカツ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 和羌活ワキョウカツ() As String
            Get
                Return ResourceManager.GetString("和羌活ワキョウカツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  啓脾湯ケイヒトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 啓脾湯ケイヒトウ() As String
            Get
                Return ResourceManager.GetString("啓脾湯ケイヒトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  四君子湯シクンシトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 四君子湯シクンシトウ() As String
            Get
                Return ResourceManager.GetString("四君子湯シクンシトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  四物湯シモツトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 四物湯シモツトウ() As String
            Get
                Return ResourceManager.GetString("四物湯シモツトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  四苓湯シレイトウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 四苓湯シレイトウ() As String
            Get
                Return ResourceManager.GetString("四苓湯シレイトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  四逆散シギャクサン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 四逆散シギャクサン() As String
            Get
                Return ResourceManager.GetString("四逆散シギャクサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  地骨皮ジコッピ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 地骨皮ジコッピ() As String
            Get
                Return ResourceManager.GetString("地骨皮ジコッピ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  地黄ジオウ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 地黄ジオウ() As String
            Get
                Return ResourceManager.GetString("地黄ジオウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩カル注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩カル注() As String
            Get
                Return ResourceManager.GetString("塩カル注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩パパ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩パパ() As String
            Get
                Return ResourceManager.GetString("塩パパ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩プロ注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩プロ注() As String
            Get
                Return ResourceManager.GetString("塩プロ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化Ca補正液 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化Ca補正液() As String
            Get
                Return ResourceManager.GetString("塩化Ca補正液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化アンベノニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化アンベノニウム() As String
            Get
                Return ResourceManager.GetString("塩化アンベノニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化カリウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化カリウム() As String
            Get
                Return ResourceManager.GetString("塩化カリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化ガリウム68Ga三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化ガリウム68Ga三角() As String
            Get
                Return ResourceManager.GetString("塩化ガリウム68Ga三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化カルシウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化カルシウム() As String
            Get
                Return ResourceManager.GetString("塩化カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化カルシウム水和物 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化カルシウム水和物() As String
            Get
                Return ResourceManager.GetString("塩化カルシウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化カルシウム注 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化カルシウム注() As String
            Get
                Return ResourceManager.GetString("塩化カルシウム注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化カルプロニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化カルプロニウム() As String
            Get
                Return ResourceManager.GetString("塩化カルプロニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化セチルピリジニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化セチルピリジニウム() As String
            Get
                Return ResourceManager.GetString("塩化セチルピリジニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化デカリニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化デカリニウム() As String
            Get
                Return ResourceManager.GetString("塩化デカリニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化ナトリウム塩化カリウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化ナトリウム塩化カリウム() As String
            Get
                Return ResourceManager.GetString("塩化ナトリウム塩化カリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化ベタネコール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化ベタネコール() As String
            Get
                Return ResourceManager.GetString("塩化ベタネコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化ベルベリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化ベルベリン() As String
            Get
                Return ResourceManager.GetString("塩化ベルベリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化ベンザルコニウム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化ベンザルコニウム() As String
            Get
                Return ResourceManager.GetString("塩化ベンザルコニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化ラジウム三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化ラジウム三角() As String
            Get
                Return ResourceManager.GetString("塩化ラジウム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化リゾチーム のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化リゾチーム() As String
            Get
                Return ResourceManager.GetString("塩化リゾチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化レボカルニチン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化レボカルニチン() As String
            Get
                Return ResourceManager.GetString("塩化レボカルニチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化第二鉄塩化マンガン硫酸亜鉛水和物 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化第二鉄塩化マンガン硫酸亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("塩化第二鉄塩化マンガン硫酸亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩化第二鉄硫酸亜鉛水和物 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩化第二鉄硫酸亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("塩化第二鉄硫酸亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸ＬアルギニンＬアルギニン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸ＬアルギニンＬアルギニン() As String
            Get
                Return ResourceManager.GetString("塩酸ＬアルギニンＬアルギニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸Ｌエチルシステイン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸Ｌエチルシステイン() As String
            Get
                Return ResourceManager.GetString("塩酸Ｌエチルシステイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アザセトロン三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アザセトロン三角() As String
            Get
                Return ResourceManager.GetString("塩酸アザセトロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アセブトロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アセブトロール() As String
            Get
                Return ResourceManager.GetString("塩酸アセブトロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アゼラスチン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アゼラスチン() As String
            Get
                Return ResourceManager.GetString("塩酸アゼラスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アトモキセチン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アトモキセチン() As String
            Get
                Return ResourceManager.GetString("塩酸アトモキセチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アプリンジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アプリンジン() As String
            Get
                Return ResourceManager.GetString("塩酸アプリンジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アマンタジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アマンタジン() As String
            Get
                Return ResourceManager.GetString("塩酸アマンタジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アミオダロン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アミオダロン() As String
            Get
                Return ResourceManager.GetString("塩酸アミオダロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アミトリプチリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アミトリプチリン() As String
            Get
                Return ResourceManager.GetString("塩酸アミトリプチリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アモスラロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アモスラロール() As String
            Get
                Return ResourceManager.GetString("塩酸アモスラロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アモロルフィン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アモロルフィン() As String
            Get
                Return ResourceManager.GetString("塩酸アモロルフィン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アルプレノロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アルプレノロール() As String
            Get
                Return ResourceManager.GetString("塩酸アルプレノロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アロチノロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アロチノロール() As String
            Get
                Return ResourceManager.GetString("塩酸アロチノロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸アンブロキソール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸アンブロキソール() As String
            Get
                Return ResourceManager.GetString("塩酸アンブロキソール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸イソクスプリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸イソクスプリン() As String
            Get
                Return ResourceManager.GetString("塩酸イソクスプリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸イソプレナリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸イソプレナリン() As String
            Get
                Return ResourceManager.GetString("塩酸イソプレナリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸イトプリド のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸イトプリド() As String
            Get
                Return ResourceManager.GetString("塩酸イトプリド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸イミダプリル のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸イミダプリル() As String
            Get
                Return ResourceManager.GetString("塩酸イミダプリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸イミプラミン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸イミプラミン() As String
            Get
                Return ResourceManager.GetString("塩酸イミプラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸インジセトロン三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸インジセトロン三角() As String
            Get
                Return ResourceManager.GetString("塩酸インジセトロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エタンブトール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エタンブトール() As String
            Get
                Return ResourceManager.GetString("塩酸エタンブトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エチレフリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エチレフリン() As String
            Get
                Return ResourceManager.GetString("塩酸エチレフリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エピナスチン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エピナスチン() As String
            Get
                Return ResourceManager.GetString("塩酸エピナスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エフェドリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エフェドリン() As String
            Get
                Return ResourceManager.GetString("塩酸エフェドリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エプラジノン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エプラジノン() As String
            Get
                Return ResourceManager.GetString("塩酸エプラジノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エペリゾン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エペリゾン() As String
            Get
                Return ResourceManager.GetString("塩酸エペリゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エホニジピン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エホニジピン() As String
            Get
                Return ResourceManager.GetString("塩酸エホニジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸エルロチニブ三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸エルロチニブ三角() As String
            Get
                Return ResourceManager.GetString("塩酸エルロチニブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オキシコドン三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オキシコドン三角() As String
            Get
                Return ResourceManager.GetString("塩酸オキシコドン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オキシテトラサイクリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オキシテトラサイクリン() As String
            Get
                Return ResourceManager.GetString("塩酸オキシテトラサイクリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オキシテトラサイクリンヒドロコルチゾン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オキシテトラサイクリンヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("塩酸オキシテトラサイクリンヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オキシブチニン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オキシブチニン() As String
            Get
                Return ResourceManager.GetString("塩酸オキシブチニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オキシブプロカイン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オキシブプロカイン() As String
            Get
                Return ResourceManager.GetString("塩酸オキシブプロカイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オキシメタゾリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オキシメタゾリン() As String
            Get
                Return ResourceManager.GetString("塩酸オキシメタゾリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オクスプレノロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オクスプレノロール() As String
            Get
                Return ResourceManager.GetString("塩酸オクスプレノロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オザグレル のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オザグレル() As String
            Get
                Return ResourceManager.GetString("塩酸オザグレル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸オロパタジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸オロパタジン() As String
            Get
                Return ResourceManager.GetString("塩酸オロパタジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸カルテオロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸カルテオロール() As String
            Get
                Return ResourceManager.GetString("塩酸カルテオロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸キナプリル のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸キナプリル() As String
            Get
                Return ResourceManager.GetString("塩酸キナプリル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸キニーネ のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸キニーネ() As String
            Get
                Return ResourceManager.GetString("塩酸キニーネ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸グラニセトロン三角 のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸グラニセトロン三角() As String
            Get
                Return ResourceManager.GetString("塩酸グラニセトロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クレンブテロール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クレンブテロール() As String
            Get
                Return ResourceManager.GetString("塩酸クレンブテロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クロカプラミン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クロカプラミン() As String
            Get
                Return ResourceManager.GetString("塩酸クロカプラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クロニジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クロニジン() As String
            Get
                Return ResourceManager.GetString("塩酸クロニジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クロフェダノール のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クロフェダノール() As String
            Get
                Return ResourceManager.GetString("塩酸クロフェダノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クロミプラミン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クロミプラミン() As String
            Get
                Return ResourceManager.GetString("塩酸クロミプラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クロルプロマジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クロルプロマジン() As String
            Get
                Return ResourceManager.GetString("塩酸クロルプロマジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸クロルヘキシジン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸クロルヘキシジン() As String
            Get
                Return ResourceManager.GetString("塩酸クロルヘキシジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸サプロプテリン のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸サプロプテリン() As String
            Get
                Return ResourceManager.GetString("塩酸サプロプテリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸サルポグレラート のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸サルポグレラート() As String
            Get
                Return ResourceManager.GetString("塩酸サルポグレラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  塩酸シクロペントラート のローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property 塩酸シクロペントラート() As String
            Get
                Return ResourceManager.GetString("塩酸シクロペントラート", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
