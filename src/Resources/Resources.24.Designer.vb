Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property セレキシパグ() As String
            Get
                Return ResourceManager.GetString("セレキシパグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレキノン() As String
            Get
                Return ResourceManager.GetString("セレキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレギリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("セレギリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレクトール() As String
            Get
                Return ResourceManager.GetString("セレクトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレクナート() As String
            Get
                Return ResourceManager.GetString("セレクナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレコキシブ() As String
            Get
                Return ResourceManager.GetString("セレコキシブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレコックス() As String
            Get
                Return ResourceManager.GetString("セレコックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレザイム静注() As String
            Get
                Return ResourceManager.GetString("セレザイム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレジスト() As String
            Get
                Return ResourceManager.GetString("セレジスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレスターナ配合() As String
            Get
                Return ResourceManager.GetString("セレスターナ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレスタミン配合() As String
            Get
                Return ResourceManager.GetString("セレスタミン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレスナット() As String
            Get
                Return ResourceManager.GetString("セレスナット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレナール() As String
            Get
                Return ResourceManager.GetString("セレナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレナミン() As String
            Get
                Return ResourceManager.GetString("セレナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレナメリン() As String
            Get
                Return ResourceManager.GetString("セレナメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレニカＲ() As String
            Get
                Return ResourceManager.GetString("セレニカＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレネース() As String
            Get
                Return ResourceManager.GetString("セレネース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレネース注() As String
            Get
                Return ResourceManager.GetString("セレネース注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレブ() As String
            Get
                Return ResourceManager.GetString("セレブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレプトロール() As String
            Get
                Return ResourceManager.GetString("セレプトロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレベントディスカス() As String
            Get
                Return ResourceManager.GetString("セレベントディスカス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレベントロタディスク() As String
            Get
                Return ResourceManager.GetString("セレベントロタディスク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セレロイズ() As String
            Get
                Return ResourceManager.GetString("セレロイズ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゼローダ三角() As String
            Get
                Return ResourceManager.GetString("ゼローダ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロクエル() As String
            Get
                Return ResourceManager.GetString("セロクエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロクラール() As String
            Get
                Return ResourceManager.GetString("セロクラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロケン() As String
            Get
                Return ResourceManager.GetString("セロケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロケンL() As String
            Get
                Return ResourceManager.GetString("セロケンL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロシオン() As String
            Get
                Return ResourceManager.GetString("セロシオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロトーン三角() As String
            Get
                Return ResourceManager.GetString("セロトーン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property セロフェン() As String
            Get
                Return ResourceManager.GetString("セロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゼンアスピリン() As String
            Get
                Return ResourceManager.GetString("ゼンアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センキュウチャチョウサン川芎茶調散() As String
            Get
                Return ResourceManager.GetString("センキュウチャチョウサン川芎茶調散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センキュウ川芎() As String
            Get
                Return ResourceManager.GetString("センキュウ川芎", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センコツ川骨() As String
            Get
                Return ResourceManager.GetString("センコツ川骨", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゼンコ前胡() As String
            Get
                Return ResourceManager.GetString("ゼンコ前胡", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センセファリン() As String
            Get
                Return ResourceManager.GetString("センセファリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センタイ蝉退() As String
            Get
                Return ResourceManager.GetString("センタイ蝉退", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゼンタコート() As String
            Get
                Return ResourceManager.GetString("ゼンタコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センナ() As String
            Get
                Return ResourceManager.GetString("センナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センナエキス() As String
            Get
                Return ResourceManager.GetString("センナエキス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センナセンナ実センナジツ() As String
            Get
                Return ResourceManager.GetString("センナセンナ実センナジツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センナリド() As String
            Get
                Return ResourceManager.GetString("センナリド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センナル() As String
            Get
                Return ResourceManager.GetString("センナル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センナ末() As String
            Get
                Return ResourceManager.GetString("センナ末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センノサイド() As String
            Get
                Return ResourceManager.GetString("センノサイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センノシド() As String
            Get
                Return ResourceManager.GetString("センノシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゼンフォザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("ゼンフォザイム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センブリ() As String
            Get
                Return ResourceManager.GetString("センブリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property センブリ重曹散() As String
            Get
                Return ResourceManager.GetString("センブリ重曹散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゼンブロンＬ() As String
            Get
                Return ResourceManager.GetString("ゼンブロンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソアナース() As String
            Get
                Return ResourceManager.GetString("ソアナース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソアレジン() As String
            Get
                Return ResourceManager.GetString("ソアレジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソイステロール() As String
            Get
                Return ResourceManager.GetString("ソイステロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソウジュツ蒼朮() As String
            Get
                Return ResourceManager.GetString("ソウジュツ蒼朮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソウハクヒ桑白皮() As String
            Get
                Return ResourceManager.GetString("ソウハクヒ桑白皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソーティクツ() As String
            Get
                Return ResourceManager.GetString("ソーティクツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソーパー() As String
            Get
                Return ResourceManager.GetString("ソーパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾーフィゴ静注三角() As String
            Get
                Return ResourceManager.GetString("ゾーフィゴ静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾーミッグ() As String
            Get
                Return ResourceManager.GetString("ゾーミッグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾーミッグＲＭ() As String
            Get
                Return ResourceManager.GetString("ゾーミッグＲＭ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾキンヴィ() As String
            Get
                Return ResourceManager.GetString("ゾキンヴィ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソグルーヤ皮下注() As String
            Get
                Return ResourceManager.GetString("ソグルーヤ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソクワール() As String
            Get
                Return ResourceManager.GetString("ソクワール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソケイカッケツトウ疎経活血湯() As String
            Get
                Return ResourceManager.GetString("ソケイカッケツトウ疎経活血湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾコーバ() As String
            Get
                Return ResourceManager.GetString("ゾコーバ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾシン配合点滴静注() As String
            Get
                Return ResourceManager.GetString("ゾシン配合点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾスパタ三角() As String
            Get
                Return ResourceManager.GetString("ゾスパタ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソセゴン三角() As String
            Get
                Return ResourceManager.GetString("ソセゴン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソセゴン注三角() As String
            Get
                Return ResourceManager.GetString("ソセゴン注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソタコール() As String
            Get
                Return ResourceManager.GetString("ソタコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソタテルセプト() As String
            Get
                Return ResourceManager.GetString("ソタテルセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソタロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ソタロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾテピン() As String
            Get
                Return ResourceManager.GetString("ゾテピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソトラシブ三角() As String
            Get
                Return ResourceManager.GetString("ソトラシブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソトロビマブ() As String
            Get
                Return ResourceManager.GetString("ソトロビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソニアス配合() As String
            Get
                Return ResourceManager.GetString("ソニアス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾニサミド() As String
            Get
                Return ResourceManager.GetString("ゾニサミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソバルディ() As String
            Get
                Return ResourceManager.GetString("ソバルディ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾピクール() As String
            Get
                Return ResourceManager.GetString("ゾピクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾビクロビル() As String
            Get
                Return ResourceManager.GetString("ゾビクロビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾピクロン() As String
            Get
                Return ResourceManager.GetString("ゾピクロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソピタム() As String
            Get
                Return ResourceManager.GetString("ソピタム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾピバン() As String
            Get
                Return ResourceManager.GetString("ゾピバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソピラート() As String
            Get
                Return ResourceManager.GetString("ソピラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソビラール() As String
            Get
                Return ResourceManager.GetString("ソビラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾビラックス() As String
            Get
                Return ResourceManager.GetString("ゾビラックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾビラックスクリーム() As String
            Get
                Return ResourceManager.GetString("ゾビラックスクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾビラックス点滴静注() As String
            Get
                Return ResourceManager.GetString("ゾビラックス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾビラックス眼軟膏() As String
            Get
                Return ResourceManager.GetString("ゾビラックス眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾビラックス軟膏() As String
            Get
                Return ResourceManager.GetString("ゾビラックス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソファリン() As String
            Get
                Return ResourceManager.GetString("ソファリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソファルコン() As String
            Get
                Return ResourceManager.GetString("ソファルコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソフィア配合() As String
            Get
                Return ResourceManager.GetString("ソフィア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソブゾキサン三角() As String
            Get
                Return ResourceManager.GetString("ソブゾキサン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソフティア点眼() As String
            Get
                Return ResourceManager.GetString("ソフティア点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソフピロニウム臭化物() As String
            Get
                Return ResourceManager.GetString("ソフピロニウム臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソフミン() As String
            Get
                Return ResourceManager.GetString("ソフミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソフラチュール() As String
            Get
                Return ResourceManager.GetString("ソフラチュール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソブラリン() As String
            Get
                Return ResourceManager.GetString("ソブラリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾフランザイディス４三角() As String
            Get
                Return ResourceManager.GetString("ゾフランザイディス４三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾフラン三角() As String
            Get
                Return ResourceManager.GetString("ゾフラン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソブリアード() As String
            Get
                Return ResourceManager.GetString("ソブリアード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾフルーザ() As String
            Get
                Return ResourceManager.GetString("ゾフルーザ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソプレロール() As String
            Get
                Return ResourceManager.GetString("ソプレロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソボク蘇木() As String
            Get
                Return ResourceManager.GetString("ソボク蘇木", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソホスブビル() As String
            Get
                Return ResourceManager.GetString("ソホスブビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソホスブビルベルパタスビル() As String
            Get
                Return ResourceManager.GetString("ソホスブビルベルパタスビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソホノス() As String
            Get
                Return ResourceManager.GetString("ソホノス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソマゾン注() As String
            Get
                Return ResourceManager.GetString("ソマゾン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソマチュリン皮下注() As String
            Get
                Return ResourceManager.GetString("ソマチュリン皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソマトロピン注() As String
            Get
                Return ResourceManager.GetString("ソマトロピン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソマトロン() As String
            Get
                Return ResourceManager.GetString("ソマトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソマバート皮下注() As String
            Get
                Return ResourceManager.GetString("ソマバート皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソマプシタン() As String
            Get
                Return ResourceManager.GetString("ソマプシタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソムアトロゴン() As String
            Get
                Return ResourceManager.GetString("ソムアトロゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾメタ点滴静注() As String
            Get
                Return ResourceManager.GetString("ゾメタ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソメリン() As String
            Get
                Return ResourceManager.GetString("ソメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソヨウ蘇葉() As String
            Get
                Return ResourceManager.GetString("ソヨウ蘇葉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソラシロール() As String
            Get
                Return ResourceManager.GetString("ソラシロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾラデックス三角() As String
            Get
                Return ResourceManager.GetString("ゾラデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソラナックス() As String
            Get
                Return ResourceManager.GetString("ソラナックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソラネキノン() As String
            Get
                Return ResourceManager.GetString("ソラネキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソラフェニブトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("ソラフェニブトシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソランタール() As String
            Get
                Return ResourceManager.GetString("ソランタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソリクア配合注() As String
            Get
                Return ResourceManager.GetString("ソリクア配合注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソリフェナシンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("ソリフェナシンコハク酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソリリス点滴静注() As String
            Get
                Return ResourceManager.GetString("ソリリス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾリンザ三角() As String
            Get
                Return ResourceManager.GetString("ゾリンザ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルイルビン() As String
            Get
                Return ResourceManager.GetString("ソルイルビン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルコーテフ注() As String
            Get
                Return ResourceManager.GetString("ソルコーテフ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルコセリル膣坐薬() As String
            Get
                Return ResourceManager.GetString("ソルコセリル膣坐薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルコセリル軟膏() As String
            Get
                Return ResourceManager.GetString("ソルコセリル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルシリン() As String
            Get
                Return ResourceManager.GetString("ソルシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルダクトン静注() As String
            Get
                Return ResourceManager.GetString("ソルダクトン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルダナ() As String
            Get
                Return ResourceManager.GetString("ソルダナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルドール() As String
            Get
                Return ResourceManager.GetString("ソルドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾルトファイ配合注() As String
            Get
                Return ResourceManager.GetString("ゾルトファイ配合注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルドロン() As String
            Get
                Return ResourceManager.GetString("ソルドロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルニムクリーム() As String
            Get
                Return ResourceManager.GetString("ソルニムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルニラート() As String
            Get
                Return ResourceManager.GetString("ソルニラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾルピデム酒石酸塩() As String
            Get
                Return ResourceManager.GetString("ゾルピデム酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルファ() As String
            Get
                Return ResourceManager.GetString("ソルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルファ点鼻() As String
            Get
                Return ResourceManager.GetString("ソルファ点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルベガクリーム() As String
            Get
                Return ResourceManager.GetString("ソルベガクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルベガ軟膏() As String
            Get
                Return ResourceManager.GetString("ソルベガ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾルベツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("ゾルベツキシマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾルミトリプタン() As String
            Get
                Return ResourceManager.GetString("ゾルミトリプタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルミラン顆粒状() As String
            Get
                Return ResourceManager.GetString("ソルミラン顆粒状", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルムフリン() As String
            Get
                Return ResourceManager.GetString("ソルムフリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソルメドロール静注() As String
            Get
                Return ResourceManager.GetString("ソルメドロール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾレア皮下注() As String
            Get
                Return ResourceManager.GetString("ゾレア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾレドロン酸水和物() As String
            Get
                Return ResourceManager.GetString("ゾレドロン酸水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾレドロン酸点滴静注() As String
            Get
                Return ResourceManager.GetString("ゾレドロン酸点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソレトン() As String
            Get
                Return ResourceManager.GetString("ソレトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソレルモン() As String
            Get
                Return ResourceManager.GetString("ソレルモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソレング() As String
            Get
                Return ResourceManager.GetString("ソレング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソレントミン() As String
            Get
                Return ResourceManager.GetString("ソレントミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソロゾリン() As String
            Get
                Return ResourceManager.GetString("ソロゾリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソロファール() As String
            Get
                Return ResourceManager.GetString("ソロファール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソロミー() As String
            Get
                Return ResourceManager.GetString("ソロミー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソロムコ() As String
            Get
                Return ResourceManager.GetString("ソロムコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ソロン() As String
            Get
                Return ResourceManager.GetString("ソロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ゾンゲルチニブ三角() As String
            Get
                Return ResourceManager.GetString("ゾンゲルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ターゼナ三角() As String
            Get
                Return ResourceManager.GetString("ターゼナ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タービー皮下注三角() As String
            Get
                Return ResourceManager.GetString("タービー皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダーブロック() As String
            Get
                Return ResourceManager.GetString("ダーブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアート() As String
            Get
                Return ResourceManager.GetString("ダイアート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアグリコ() As String
            Get
                Return ResourceManager.GetString("ダイアグリコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアコートクリーム() As String
            Get
                Return ResourceManager.GetString("ダイアコートクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアコート軟膏() As String
            Get
                Return ResourceManager.GetString("ダイアコート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアップ坐剤() As String
            Get
                Return ResourceManager.GetString("ダイアップ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアニール腹膜透析液() As String
            Get
                Return ResourceManager.GetString("ダイアニール腹膜透析液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアモックス() As String
            Get
                Return ResourceManager.GetString("ダイアモックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアモックス注射用() As String
            Get
                Return ResourceManager.GetString("ダイアモックス注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイアリード() As String
            Get
                Return ResourceManager.GetString("ダイアリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイオウカンゾウトウ大黄甘草湯() As String
            Get
                Return ResourceManager.GetString("ダイオウカンゾウトウ大黄甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイオウボタンピトウ大黄牡丹皮湯() As String
            Get
                Return ResourceManager.GetString("ダイオウボタンピトウ大黄牡丹皮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイオウ大黄() As String
            Get
                Return ResourceManager.GetString("ダイオウ大黄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイオゼット注() As String
            Get
                Return ResourceManager.GetString("タイオゼット注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイオリール() As String
            Get
                Return ResourceManager.GetString("ダイオリール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイガシル点滴静注() As String
            Get
                Return ResourceManager.GetString("タイガシル点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイクロトライド() As String
            Get
                Return ResourceManager.GetString("ダイクロトライド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイケルブ三角() As String
            Get
                Return ResourceManager.GetString("タイケルブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイケンチュウトウ大建中湯() As String
            Get
                Return ResourceManager.GetString("ダイケンチュウトウ大建中湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイコバック水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("タイコバック水性懸濁筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイサイコトウキョダイオウ大柴胡湯去大黄() As String
            Get
                Return ResourceManager.GetString("ダイサイコトウキョダイオウ大柴胡湯去大黄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイサイコトウ大柴胡湯() As String
            Get
                Return ResourceManager.GetString("ダイサイコトウ大柴胡湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイサブリ点滴静注() As String
            Get
                Return ResourceManager.GetString("タイサブリ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイジョウキトウ大承気湯() As String
            Get
                Return ResourceManager.GetString("ダイジョウキトウ大承気湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイシロール() As String
            Get
                Return ResourceManager.GetString("タイシロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイスパス() As String
            Get
                Return ResourceManager.GetString("ダイスパス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイズ油() As String
            Get
                Return ResourceManager.GetString("ダイズ油", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイソウ大棗() As String
            Get
                Return ResourceManager.GetString("タイソウ大棗", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイソキノール() As String
            Get
                Return ResourceManager.GetString("タイソキノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイタリック() As String
            Get
                Return ResourceManager.GetString("ダイタリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイチロナ筋注() As String
            Get
                Return ResourceManager.GetString("ダイチロナ筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイドロネル() As String
            Get
                Return ResourceManager.GetString("ダイドロネル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイナゾール() As String
            Get
                Return ResourceManager.GetString("ダイナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイピジウム() As String
            Get
                Return ResourceManager.GetString("タイピジウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイピン() As String
            Get
                Return ResourceManager.GetString("ダイピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイフィムブイアイ注() As String
            Get
                Return ResourceManager.GetString("タイフィムブイアイ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイフェン配合() As String
            Get
                Return ResourceManager.GetString("ダイフェン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイプロセル() As String
            Get
                Return ResourceManager.GetString("ダイプロセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイプロトン() As String
            Get
                Return ResourceManager.GetString("タイプロトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイペミン() As String
            Get
                Return ResourceManager.GetString("タイペミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイボウフウトウ大防風湯() As String
            Get
                Return ResourceManager.GetString("ダイボウフウトウ大防風湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイホルモンデポー注() As String
            Get
                Return ResourceManager.GetString("ダイホルモンデポー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイメジンスリービー配合() As String
            Get
                Return ResourceManager.GetString("ダイメジンスリービー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダイメジンマルチ注() As String
            Get
                Return ResourceManager.GetString("ダイメジンマルチ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タイメック配合() As String
            Get
                Return ResourceManager.GetString("タイメック配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タウヴィッド静注() As String
            Get
                Return ResourceManager.GetString("タウヴィッド静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タウナスアクアスプレー点鼻() As String
            Get
                Return ResourceManager.GetString("タウナスアクアスプレー点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タウナス粉末吸入剤() As String
            Get
                Return ResourceManager.GetString("タウナス粉末吸入剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダウナット() As String
            Get
                Return ResourceManager.GetString("ダウナット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダウノマイシン静注三角() As String
            Get
                Return ResourceManager.GetString("ダウノマイシン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダウノルビシン塩酸塩シタラビン三角() As String
            Get
                Return ResourceManager.GetString("ダウノルビシン塩酸塩シタラビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダウプリル() As String
            Get
                Return ResourceManager.GetString("ダウプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タウリン() As String
            Get
                Return ResourceManager.GetString("タウリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダウンオイール() As String
            Get
                Return ResourceManager.GetString("ダウンオイール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダウンテンシン() As String
            Get
                Return ResourceManager.GetString("ダウンテンシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ダオニール() As String
            Get
                Return ResourceManager.GetString("ダオニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タオンクリーム() As String
            Get
                Return ResourceManager.GetString("タオンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タオンゲル() As String
            Get
                Return ResourceManager.GetString("タオンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タオン外用液() As String
            Get
                Return ResourceManager.GetString("タオン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカタゲル() As String
            Get
                Return ResourceManager.GetString("タカタゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカヂアスターゼ() As String
            Get
                Return ResourceManager.GetString("タカヂアスターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカナルミン() As String
            Get
                Return ResourceManager.GetString("タカナルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカプレックス() As String
            Get
                Return ResourceManager.GetString("タカプレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカプレックス配合() As String
            Get
                Return ResourceManager.GetString("タカプレックス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカベタン() As String
            Get
                Return ResourceManager.GetString("タカベタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカベンス() As String
            Get
                Return ResourceManager.GetString("タカベンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タカミジン() As String
            Get
                Return ResourceManager.GetString("タカミジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タガメット() As String
            Get
                Return ResourceManager.GetString("タガメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property タガメット注() As String
            Get
                Return ResourceManager.GetString("タガメット注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
