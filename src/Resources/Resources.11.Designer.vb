Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  アリカンテ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリカンテ() As String
            Get
                Return ResourceManager.GetString("アリカンテ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリクストラ皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリクストラ皮下注() As String
            Get
                Return ResourceManager.GetString("アリクストラ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリケイス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリケイス() As String
            Get
                Return ResourceManager.GetString("アリケイス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリスキレンフマル酸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリスキレンフマル酸() As String
            Get
                Return ResourceManager.GetString("アリスキレンフマル酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリスメット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリスメット() As String
            Get
                Return ResourceManager.GetString("アリスメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリスリズム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリスリズム() As String
            Get
                Return ResourceManager.GetString("アリスリズム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリセプト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリセプト() As String
            Get
                Return ResourceManager.GetString("アリセプト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリチア配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリチア配合() As String
            Get
                Return ResourceManager.GetString("アリチア配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリッサ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリッサ配合() As String
            Get
                Return ResourceManager.GetString("アリッサ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリドネ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリドネ() As String
            Get
                Return ResourceManager.GetString("アリドネ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリナミンＦ注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリナミンＦ注() As String
            Get
                Return ResourceManager.GetString("アリナミンＦ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリナミンＦ糖衣 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリナミンＦ糖衣() As String
            Get
                Return ResourceManager.GetString("アリナミンＦ糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリナミン注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリナミン注() As String
            Get
                Return ResourceManager.GetString("アリナミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリピプラゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリピプラゾール() As String
            Get
                Return ResourceManager.GetString("アリピプラゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリプロイド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリプロイド() As String
            Get
                Return ResourceManager.GetString("アリプロイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリマン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリマン() As String
            Get
                Return ResourceManager.GetString("アリマン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリミデックス三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリミデックス三角() As String
            Get
                Return ResourceManager.GetString("アリミデックス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリムタ注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリムタ注三角() As String
            Get
                Return ResourceManager.GetString("アリムタ注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリメジン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリメジン() As String
            Get
                Return ResourceManager.GetString("アリメジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリメマジン酒石酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリメマジン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("アリメマジン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アリルエストレノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アリルエストレノール() As String
            Get
                Return ResourceManager.GetString("アリルエストレノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルカドール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルカドール() As String
            Get
                Return ResourceManager.GetString("アルカドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルガトロバン注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルガトロバン注() As String
            Get
                Return ResourceManager.GetString("アルガトロバン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルカルロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルカルロール() As String
            Get
                Return ResourceManager.GetString("アルカルロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルギＵ配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルギＵ配合() As String
            Get
                Return ResourceManager.GetString("アルギＵ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルキオーネ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルキオーネ() As String
            Get
                Return ResourceManager.GetString("アルキオーネ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルキサ軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルキサ軟膏() As String
            Get
                Return ResourceManager.GetString("アルキサ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルキサ錠 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルキサ錠() As String
            Get
                Return ResourceManager.GetString("アルキサ錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルギスタット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルギスタット() As String
            Get
                Return ResourceManager.GetString("アルギスタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルギノン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルギノン点眼() As String
            Get
                Return ResourceManager.GetString("アルギノン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルギメート点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルギメート点滴静注() As String
            Get
                Return ResourceManager.GetString("アルギメート点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルギン酸ナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルギン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("アルギン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルグルコシダーゼアルファ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルグルコシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("アルグルコシダーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルクレイン内用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルクレイン内用() As String
            Get
                Return ResourceManager.GetString("アルクレイン内用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルクロキサ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルクロキサ() As String
            Get
                Return ResourceManager.GetString("アルクロキサ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルクロメタゾンプロピオン酸エステル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルクロメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("アルクロメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルケラン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルケラン三角() As String
            Get
                Return ResourceManager.GetString("アルケラン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルケラン静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルケラン静注三角() As String
            Get
                Return ResourceManager.GetString("アルケラン静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルゲルミン配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルゲルミン配合() As String
            Get
                Return ResourceManager.GetString("アルゲルミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルサ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルサ() As String
            Get
                Return ResourceManager.GetString("アルサ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルサズレン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルサズレン() As String
            Get
                Return ResourceManager.GetString("アルサズレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルサルミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルサルミン() As String
            Get
                Return ResourceManager.GetString("アルサルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルジオキサ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルジオキサ() As String
            Get
                Return ResourceManager.GetString("アルジオキサ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルシオドール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルシオドール() As String
            Get
                Return ResourceManager.GetString("アルシオドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルジキサール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルジキサール() As String
            Get
                Return ResourceManager.GetString("アルジキサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルセチン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルセチン() As String
            Get
                Return ResourceManager.GetString("アルセチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルセノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルセノール() As String
            Get
                Return ResourceManager.GetString("アルセノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルゾナユニバーサルクリーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルゾナユニバーサルクリーム() As String
            Get
                Return ResourceManager.GetString("アルゾナユニバーサルクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルゾナ軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルゾナ軟膏() As String
            Get
                Return ResourceManager.GetString("アルゾナ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルダクトンＡ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルダクトンＡ() As String
            Get
                Return ResourceManager.GetString("アルダクトンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルタット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルタット() As String
            Get
                Return ResourceManager.GetString("アルタット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルタット静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルタット静注() As String
            Get
                Return ResourceManager.GetString("アルタット静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルチカイン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルチカイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アルチカイン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルチバ静注用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルチバ静注用() As String
            Get
                Return ResourceManager.GetString("アルチバ静注用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルツディスポ関節注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルツディスポ関節注() As String
            Get
                Return ResourceManager.GetString("アルツディスポ関節注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルデイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルデイン() As String
            Get
                Return ResourceManager.GetString("アルデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルデシンＡＱネーザル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルデシンＡＱネーザル() As String
            Get
                Return ResourceManager.GetString("アルデシンＡＱネーザル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルテプラーゼ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルテプラーゼ() As String
            Get
                Return ResourceManager.GetString("アルテプラーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルテメテルルメファントリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルテメテルルメファントリン() As String
            Get
                Return ResourceManager.GetString("アルテメテルルメファントリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルトサミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルトサミン() As String
            Get
                Return ResourceManager.GetString("アルトサミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルドメット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルドメット() As String
            Get
                Return ResourceManager.GetString("アルドメット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルト原末 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルト原末() As String
            Get
                Return ResourceManager.GetString("アルト原末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルバプロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルバプロール() As String
            Get
                Return ResourceManager.GetString("アルバプロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルピード に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルピード() As String
            Get
                Return ResourceManager.GetString("アルピード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルピニー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルピニー() As String
            Get
                Return ResourceManager.GetString("アルピニー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルビラック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルビラック() As String
            Get
                Return ResourceManager.GetString("アルビラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルファカルシドール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルファカルシドール() As String
            Get
                Return ResourceManager.GetString("アルファカルシドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルファスリー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルファスリー() As String
            Get
                Return ResourceManager.GetString("アルファスリー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルファタカシルクリーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルファタカシルクリーム() As String
            Get
                Return ResourceManager.GetString("アルファタカシルクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルファタカシル軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルファタカシル軟膏() As String
            Get
                Return ResourceManager.GetString("アルファタカシル軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルファロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルファロール() As String
            Get
                Return ResourceManager.GetString("アルファロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルブトレペノナコグアルファ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルブトレペノナコグアルファ() As String
            Get
                Return ResourceManager.GetString("アルブトレペノナコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルブミナー静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルブミナー静注() As String
            Get
                Return ResourceManager.GetString("アルブミナー静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルブミンベーリング静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルブミンベーリング静注() As String
            Get
                Return ResourceManager.GetString("アルブミンベーリング静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルプラゾラム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルプラゾラム() As String
            Get
                Return ResourceManager.GetString("アルプラゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルプレノロール塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルプレノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("アルプレノロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルフロシン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルフロシン() As String
            Get
                Return ResourceManager.GetString("アルフロシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルプロスタジルアルファデクス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルプロスタジルアルファデクス() As String
            Get
                Return ResourceManager.GetString("アルプロスタジルアルファデクス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルプロスタジルアルファデクス注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルプロスタジルアルファデクス注() As String
            Get
                Return ResourceManager.GetString("アルプロスタジルアルファデクス注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルプロスタジル注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルプロスタジル注() As String
            Get
                Return ResourceManager.GetString("アルプロスタジル注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルベカシン硫酸塩注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルベカシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("アルベカシン硫酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルベゾン点鼻 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルベゾン点鼻() As String
            Get
                Return ResourceManager.GetString("アルベゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルベンダゾール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルベンダゾール() As String
            Get
                Return ResourceManager.GetString("アルベンダゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルボ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルボ() As String
            Get
                Return ResourceManager.GetString("アルボ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルマール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルマール() As String
            Get
                Return ResourceManager.GetString("アルマール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルマイラー に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルマイラー() As String
            Get
                Return ResourceManager.GetString("アルマイラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルマトール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルマトール() As String
            Get
                Return ResourceManager.GetString("アルマトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルミゲル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルミゲル() As String
            Get
                Return ResourceManager.GetString("アルミゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルミノニッパスカルシウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルミノニッパスカルシウム() As String
            Get
                Return ResourceManager.GetString("アルミノニッパスカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルミノパラアミノサリチル酸カルシウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルミノパラアミノサリチル酸カルシウム() As String
            Get
                Return ResourceManager.GetString("アルミノパラアミノサリチル酸カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルミワイス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルミワイス() As String
            Get
                Return ResourceManager.GetString("アルミワイス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルメタ軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルメタ軟膏() As String
            Get
                Return ResourceManager.GetString("アルメタ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルラント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルラント() As String
            Get
                Return ResourceManager.GetString("アルラント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルロイドＧ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルロイドＧ() As String
            Get
                Return ResourceManager.GetString("アルロイドＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルロイヤーネーザル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルロイヤーネーザル() As String
            Get
                Return ResourceManager.GetString("アルロイヤーネーザル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルロイヤー点鼻 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルロイヤー点鼻() As String
            Get
                Return ResourceManager.GetString("アルロイヤー点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アルンブリグ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アルンブリグ三角() As String
            Get
                Return ResourceManager.GetString("アルンブリグ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレギサール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレギサール() As String
            Get
                Return ResourceManager.GetString("アレギサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレギサール点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレギサール点眼() As String
            Get
                Return ResourceManager.GetString("アレギサール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレキサン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレキサン() As String
            Get
                Return ResourceManager.GetString("アレキサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレクチニブ塩酸塩三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレクチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("アレクチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレグラ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレグラ() As String
            Get
                Return ResourceManager.GetString("アレグラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレゲイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレゲイン() As String
            Get
                Return ResourceManager.GetString("アレゲイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレサガテープ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレサガテープ() As String
            Get
                Return ResourceManager.GetString("アレサガテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレジオテック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレジオテック() As String
            Get
                Return ResourceManager.GetString("アレジオテック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレジオン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレジオン() As String
            Get
                Return ResourceManager.GetString("アレジオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレジオン点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレジオン点眼() As String
            Get
                Return ResourceManager.GetString("アレジオン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレステン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレステン() As String
            Get
                Return ResourceManager.GetString("アレステン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレセンサ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレセンサ三角() As String
            Get
                Return ResourceManager.GetString("アレセンサ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレックスビー筋注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレックスビー筋注() As String
            Get
                Return ResourceManager.GetString("アレックスビー筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレトン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレトン() As String
            Get
                Return ResourceManager.GetString("アレトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレナピオン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレナピオン() As String
            Get
                Return ResourceManager.GetString("アレナピオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレニスト点眼 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレニスト点眼() As String
            Get
                Return ResourceManager.GetString("アレニスト点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレビアチン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレビアチン() As String
            Get
                Return ResourceManager.GetString("アレビアチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレビアチン注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレビアチン注() As String
            Get
                Return ResourceManager.GetString("アレビアチン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレファリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレファリン() As String
            Get
                Return ResourceManager.GetString("アレファリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレベール吸入用溶解液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレベール吸入用溶解液() As String
            Get
                Return ResourceManager.GetString("アレベール吸入用溶解液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレムツズマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレムツズマブ三角() As String
            Get
                Return ResourceManager.GetString("アレムツズマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレモ皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレモ皮下注() As String
            Get
                Return ResourceManager.GetString("アレモ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレリックス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレリックス() As String
            Get
                Return ResourceManager.GetString("アレリックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレルオフ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレルオフ() As String
            Get
                Return ResourceManager.GetString("アレルオフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレルギン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレルギン() As String
            Get
                Return ResourceManager.GetString("アレルギン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレルナート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレルナート() As String
            Get
                Return ResourceManager.GetString("アレルナート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレルナート点鼻 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレルナート点鼻() As String
            Get
                Return ResourceManager.GetString("アレルナート点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレルナシン微粒状軟 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレルナシン微粒状軟() As String
            Get
                Return ResourceManager.GetString("アレルナシン微粒状軟", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレロック に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレロック() As String
            Get
                Return ResourceManager.GetString("アレロック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレンドロン酸 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレンドロン酸() As String
            Get
                Return ResourceManager.GetString("アレンドロン酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレンドロン酸ナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレンドロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("アレンドロン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレンドロン酸ナトリウム水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレンドロン酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("アレンドロン酸ナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレンドロン酸点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレンドロン酸点滴静注() As String
            Get
                Return ResourceManager.GetString("アレンドロン酸点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アレンフラール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アレンフラール() As String
            Get
                Return ResourceManager.GetString("アレンフラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アローゼン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アローゼン() As String
            Get
                Return ResourceManager.GetString("アローゼン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロートール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロートール() As String
            Get
                Return ResourceManager.GetString("アロートール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロカリス点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロカリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("アロカリス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロキシ静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロキシ静注三角() As String
            Get
                Return ResourceManager.GetString("アロキシ静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アログリセム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アログリセム() As String
            Get
                Return ResourceManager.GetString("アログリセム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アログリプチン安息香酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アログリプチン安息香酸塩() As String
            Get
                Return ResourceManager.GetString("アログリプチン安息香酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アログリプチン安息香酸塩ピオグリタゾン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アログリプチン安息香酸塩ピオグリタゾン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アログリプチン安息香酸塩ピオグリタゾン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アログリプチン安息香酸塩メトホルミン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アログリプチン安息香酸塩メトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("アログリプチン安息香酸塩メトホルミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロシトール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロシトール() As String
            Get
                Return ResourceManager.GetString("アロシトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロストーワ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロストーワ() As String
            Get
                Return ResourceManager.GetString("アロストーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロチーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロチーム() As String
            Get
                Return ResourceManager.GetString("アロチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロチノイル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロチノイル() As String
            Get
                Return ResourceManager.GetString("アロチノイル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロチノロール塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロチノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("アロチノロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロチノン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロチノン() As String
            Get
                Return ResourceManager.GetString("アロチノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロビックス外用液 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロビックス外用液() As String
            Get
                Return ResourceManager.GetString("アロビックス外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロファルム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロファルム() As String
            Get
                Return ResourceManager.GetString("アロファルム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロフト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロフト() As String
            Get
                Return ResourceManager.GetString("アロフト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロプリノール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロプリノール() As String
            Get
                Return ResourceManager.GetString("アロプリノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロマシン三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロマシン三角() As String
            Get
                Return ResourceManager.GetString("アロマシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロミドンクリーム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロミドンクリーム() As String
            Get
                Return ResourceManager.GetString("アロミドンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロミドン軟膏 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロミドン軟膏() As String
            Get
                Return ResourceManager.GetString("アロミドン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロリン() As String
            Get
                Return ResourceManager.GetString("アロリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アロング に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アロング() As String
            Get
                Return ResourceManager.GetString("アロング", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンカロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンカロン() As String
            Get
                Return ResourceManager.GetString("アンカロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンカロン注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンカロン注() As String
            Get
                Return ResourceManager.GetString("アンカロン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンギクロメン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンギクロメン() As String
            Get
                Return ResourceManager.GetString("アンギクロメン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンキソール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンキソール() As String
            Get
                Return ResourceManager.GetString("アンキソール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンギナール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンギナール() As String
            Get
                Return ResourceManager.GetString("アンギナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンコチル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンコチル() As String
            Get
                Return ResourceManager.GetString("アンコチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンサー皮下注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンサー皮下注() As String
            Get
                Return ResourceManager.GetString("アンサー皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンサチュール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンサチュール() As String
            Get
                Return ResourceManager.GetString("アンサチュール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンジュ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンジュ() As String
            Get
                Return ResourceManager.GetString("アンジュ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンタゴスチン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンタゴスチン() As String
            Get
                Return ResourceManager.GetString("アンタゴスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンタップテープ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンタップテープ() As String
            Get
                Return ResourceManager.GetString("アンタップテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンチトロンビンガンマ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンチトロンビンガンマ() As String
            Get
                Return ResourceManager.GetString("アンチトロンビンガンマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンチュウサン安中散 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンチュウサン安中散() As String
            Get
                Return ResourceManager.GetString("アンチュウサン安中散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンチレクス静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンチレクス静注() As String
            Get
                Return ResourceManager.GetString("アンチレクス静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンツール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンツール() As String
            Get
                Return ResourceManager.GetString("アンツール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンデキサネットアルファ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンデキサネットアルファ() As String
            Get
                Return ResourceManager.GetString("アンデキサネットアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンデプレ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンデプレ() As String
            Get
                Return ResourceManager.GetString("アンデプレ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンテベート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンテベート() As String
            Get
                Return ResourceManager.GetString("アンテベート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アントブロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アントブロン() As String
            Get
                Return ResourceManager.GetString("アントブロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アントベックス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アントベックス() As String
            Get
                Return ResourceManager.GetString("アントベックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンナカ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンナカ() As String
            Get
                Return ResourceManager.GetString("アンナカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンピシリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンピシリン() As String
            Get
                Return ResourceManager.GetString("アンピシリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンピシリンナトリウムスルバクタムナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンピシリンナトリウムスルバクタムナトリウム() As String
            Get
                Return ResourceManager.GetString("アンピシリンナトリウムスルバクタムナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンピシリン水和物クロキサシリンナトリウム水和物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンピシリン水和物クロキサシリンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("アンピシリン水和物クロキサシリンナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンヒバ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンヒバ() As String
            Get
                Return ResourceManager.GetString("アンヒバ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンピローム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンピローム() As String
            Get
                Return ResourceManager.GetString("アンピローム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンピロキシカム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンピロキシカム() As String
            Get
                Return ResourceManager.GetString("アンピロキシカム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンフェナクナトリウム に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンフェナクナトリウム() As String
            Get
                Return ResourceManager.GetString("アンフェナクナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンブジール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンブジール() As String
            Get
                Return ResourceManager.GetString("アンブジール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンプラーグ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンプラーグ() As String
            Get
                Return ResourceManager.GetString("アンプラーグ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンフラベート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンフラベート() As String
            Get
                Return ResourceManager.GetString("アンフラベート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンブリセンタン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンブリセンタン() As String
            Get
                Return ResourceManager.GetString("アンブリセンタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンプリット に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンプリット() As String
            Get
                Return ResourceManager.GetString("アンプリット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンブロキソール塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンブロキソール塩酸塩() As String
            Get
                Return ResourceManager.GetString("アンブロキソール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンブロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンブロン() As String
            Get
                Return ResourceManager.GetString("アンブロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンペック坐剤三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンペック坐剤三角() As String
            Get
                Return ResourceManager.GetString("アンペック坐剤三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンペック注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンペック注三角() As String
            Get
                Return ResourceManager.GetString("アンペック注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンベノニウム塩化物 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンベノニウム塩化物() As String
            Get
                Return ResourceManager.GetString("アンベノニウム塩化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンメタリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンメタリン() As String
            Get
                Return ResourceManager.GetString("アンメタリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  アンレキサノクス に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property アンレキサノクス() As String
            Get
                Return ResourceManager.GetString("アンレキサノクス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イーケプラ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イーケプラ() As String
            Get
                Return ResourceManager.GetString("イーケプラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イーケプラ点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イーケプラ点滴静注() As String
            Get
                Return ResourceManager.GetString("イーケプラ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イーシードパール配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イーシードパール配合() As String
            Get
                Return ResourceManager.GetString("イーシードパール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イージプラスタ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イージプラスタ() As String
            Get
                Return ResourceManager.GetString("イージプラスタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イーフェンバッカル三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イーフェンバッカル三角() As String
            Get
                Return ResourceManager.GetString("イーフェンバッカル三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イエスタミン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イエスタミン() As String
            Get
                Return ResourceManager.GetString("イエスタミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イオダイン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イオダイン() As String
            Get
                Return ResourceManager.GetString("イオダイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イカチバント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イカチバント() As String
            Get
                Return ResourceManager.GetString("イカチバント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イカルス三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イカルス三角() As String
            Get
                Return ResourceManager.GetString("イカルス三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イキサゾミブクエン酸エステル三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イキサゾミブクエン酸エステル三角() As String
            Get
                Return ResourceManager.GetString("イキサゾミブクエン酸エステル三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イキセキズマブ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イキセキズマブ() As String
            Get
                Return ResourceManager.GetString("イキセキズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イグザレルト に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イグザレルト() As String
            Get
                Return ResourceManager.GetString("イグザレルト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イクスタンジ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イクスタンジ三角() As String
            Get
                Return ResourceManager.GetString("イクスタンジ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イクセロンパッチ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イクセロンパッチ() As String
            Get
                Return ResourceManager.GetString("イクセロンパッチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イグラチモド に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イグラチモド() As String
            Get
                Return ResourceManager.GetString("イグラチモド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イクロール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イクロール() As String
            Get
                Return ResourceManager.GetString("イクロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イコサペント酸エチル に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イコサペント酸エチル() As String
            Get
                Return ResourceManager.GetString("イコサペント酸エチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イコサペント酸エチル粒状 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イコサペント酸エチル粒状() As String
            Get
                Return ResourceManager.GetString("イコサペント酸エチル粒状", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イコサペント酸顆粒状 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イコサペント酸顆粒状() As String
            Get
                Return ResourceManager.GetString("イコサペント酸顆粒状", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イコペント に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イコペント() As String
            Get
                Return ResourceManager.GetString("イコペント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イサツキシマブ三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イサツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("イサツキシマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イサブコナゾニウム硫酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イサブコナゾニウム硫酸塩() As String
            Get
                Return ResourceManager.GetString("イサブコナゾニウム硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イサロパン外用 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イサロパン外用() As String
            Get
                Return ResourceManager.GetString("イサロパン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イサロン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イサロン() As String
            Get
                Return ResourceManager.GetString("イサロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イジュド点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イジュド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("イジュド点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イズカーゴ点滴静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イズカーゴ点滴静注() As String
            Get
                Return ResourceManager.GetString("イズカーゴ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスキア配合 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスキア配合() As String
            Get
                Return ResourceManager.GetString("イスキア配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスキア配合Ａ３３０ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスキア配合Ａ３３０() As String
            Get
                Return ResourceManager.GetString("イスキア配合Ａ３３０", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスコチン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスコチン() As String
            Get
                Return ResourceManager.GetString("イスコチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスコチン注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスコチン注() As String
            Get
                Return ResourceManager.GetString("イスコチン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスツリサ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスツリサ() As String
            Get
                Return ResourceManager.GetString("イスツリサ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イストダックス点滴静注三角 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イストダックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("イストダックス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イストラデフィリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イストラデフィリン() As String
            Get
                Return ResourceManager.GetString("イストラデフィリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスハート に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスハート() As String
            Get
                Return ResourceManager.GetString("イスハート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イスパロクト静注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イスパロクト静注() As String
            Get
                Return ResourceManager.GetString("イスパロクト静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イセジピール に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イセジピール() As String
            Get
                Return ResourceManager.GetString("イセジピール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イセパマイシン硫酸塩注 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イセパマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("イセパマイシン硫酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イセルティ に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イセルティ() As String
            Get
                Return ResourceManager.GetString("イセルティ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イソクスプリン塩酸塩 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イソクスプリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("イソクスプリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イソクリン に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イソクリン() As String
            Get
                Return ResourceManager.GetString("イソクリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  イソクリン糖衣 に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property イソクリン糖衣() As String
            Get
                Return ResourceManager.GetString("イソクリン糖衣", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
