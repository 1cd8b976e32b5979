Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  ムッテルミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムッテルミン() As String
            Get
                Return ResourceManager.GetString("ムッテルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ムノバール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムノバール() As String
            Get
                Return ResourceManager.GetString("ムノバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ムピロシンカルシウム水和物   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムピロシンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("ムピロシンカルシウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ムラーゼ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムラーゼ() As String
            Get
                Return ResourceManager.GetString("ムラーゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ムルキナ点眼   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムルキナ点眼() As String
            Get
                Return ResourceManager.GetString("ムルキナ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ムルプレタ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムルプレタ() As String
            Get
                Return ResourceManager.GetString("ムルプレタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ムンデシン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ムンデシン三角() As String
            Get
                Return ResourceManager.GetString("ムンデシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイアクトＭＳ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイアクトＭＳ() As String
            Get
                Return ResourceManager.GetString("メイアクトＭＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイエストン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイエストン() As String
            Get
                Return ResourceManager.GetString("メイエストン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイスパン配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイスパン配合() As String
            Get
                Return ResourceManager.GetString("メイスパン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイセリン静注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイセリン静注() As String
            Get
                Return ResourceManager.GetString("メイセリン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイタット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイタット() As String
            Get
                Return ResourceManager.GetString("メイタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイラックス   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイラックス() As String
            Get
                Return ResourceManager.GetString("メイラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインター点眼点鼻   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインター点眼点鼻() As String
            Get
                Return ResourceManager.GetString("メインター点眼点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインテート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインテート() As String
            Get
                Return ResourceManager.GetString("メインテート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メイントーワ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メイントーワ() As String
            Get
                Return ResourceManager.GetString("メイントーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインハーツ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインハーツ() As String
            Get
                Return ResourceManager.GetString("メインハーツ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインベートクリーム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインベートクリーム() As String
            Get
                Return ResourceManager.GetString("メインベートクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインベートローション   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインベートローション() As String
            Get
                Return ResourceManager.GetString("メインベートローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインベート軟膏   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインベート軟膏() As String
            Get
                Return ResourceManager.GetString("メインベート軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインリース   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインリース() As String
            Get
                Return ResourceManager.GetString("メインリース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メインロール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メインロール() As String
            Get
                Return ResourceManager.GetString("メインロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メーゼント   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メーゼント() As String
            Get
                Return ResourceManager.GetString("メーゼント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メーレーン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メーレーン() As String
            Get
                Return ResourceManager.GetString("メーレーン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メカセルミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メカセルミン() As String
            Get
                Return ResourceManager.GetString("メカセルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキサゾラム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキサゾラム() As String
            Get
                Return ResourceManager.GetString("メキサゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキシチール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキシチール() As String
            Get
                Return ResourceManager.GetString("メキシチール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキシチール点滴静注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキシチール点滴静注() As String
            Get
                Return ResourceManager.GetString("メキシチール点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキシバール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキシバール() As String
            Get
                Return ResourceManager.GetString("メキシバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキシレート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキシレート() As String
            Get
                Return ResourceManager.GetString("メキシレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキシレチン塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキシレチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("メキシレチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキタール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキタール() As String
            Get
                Return ResourceManager.GetString("メキタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキタジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキタジン() As String
            Get
                Return ResourceManager.GetString("メキタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキタゼノン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキタゼノン() As String
            Get
                Return ResourceManager.GetString("メキタゼノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキタック   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキタック() As String
            Get
                Return ResourceManager.GetString("メキタック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキタミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキタミン() As String
            Get
                Return ResourceManager.GetString("メキタミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキトライド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキトライド() As String
            Get
                Return ResourceManager.GetString("メキトライド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキニスト 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキニスト三角() As String
            Get
                Return ResourceManager.GetString("メキニスト三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メキラチン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メキラチン() As String
            Get
                Return ResourceManager.GetString("メキラチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メクテクト   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メクテクト() As String
            Get
                Return ResourceManager.GetString("メクテクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メクトビ 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メクトビ三角() As String
            Get
                Return ResourceManager.GetString("メクトビ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メグリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メグリン() As String
            Get
                Return ResourceManager.GetString("メグリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メグルダーゼ静注 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メグルダーゼ静注三角() As String
            Get
                Return ResourceManager.GetString("メグルダーゼ静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メクロサート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メクロサート() As String
            Get
                Return ResourceManager.GetString("メクロサート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メクロフェノキサート塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メクロフェノキサート塩酸塩() As String
            Get
                Return ResourceManager.GetString("メクロフェノキサート塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メクロフェン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メクロフェン() As String
            Get
                Return ResourceManager.GetString("メクロフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メコバマイド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メコバマイド() As String
            Get
                Return ResourceManager.GetString("メコバマイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メコバラミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メコバラミン() As String
            Get
                Return ResourceManager.GetString("メコバラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メコバラミン注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メコバラミン注() As String
            Get
                Return ResourceManager.GetString("メコバラミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メコラミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メコラミン() As String
            Get
                Return ResourceManager.GetString("メコラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサデルムクリーム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサデルムクリーム() As String
            Get
                Return ResourceManager.GetString("メサデルムクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサデルムローション   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサデルムローション() As String
            Get
                Return ResourceManager.GetString("メサデルムローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサデルム軟膏   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサデルム軟膏() As String
            Get
                Return ResourceManager.GetString("メサデルム軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサドリンＳ配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサドリンＳ配合() As String
            Get
                Return ResourceManager.GetString("メサドリンＳ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサドン塩酸塩 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサドン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("メサドン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサフィリン配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサフィリン配合() As String
            Get
                Return ResourceManager.GetString("メサフィリン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサペイン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサペイン三角() As String
            Get
                Return ResourceManager.GetString("メサペイン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メサラジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メサラジン() As String
            Get
                Return ResourceManager.GetString("メサラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メジェイド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メジェイド() As String
            Get
                Return ResourceManager.GetString("メジェイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メジコン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メジコン() As String
            Get
                Return ResourceManager.GetString("メジコン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メジコン配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メジコン配合() As String
            Get
                Return ResourceManager.GetString("メジコン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシタット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシタット() As String
            Get
                Return ResourceManager.GetString("メシタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メジャピン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メジャピン() As String
            Get
                Return ResourceManager.GetString("メジャピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシルパン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシルパン() As String
            Get
                Return ResourceManager.GetString("メシルパン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸アドレノクロムモノアミノグアニジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸アドレノクロムモノアミノグアニジン() As String
            Get
                Return ResourceManager.GetString("メシル酸アドレノクロムモノアミノグアニジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸イマチニブ 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸イマチニブ三角() As String
            Get
                Return ResourceManager.GetString("メシル酸イマチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸カモスタット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸カモスタット() As String
            Get
                Return ResourceManager.GetString("メシル酸カモスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ガレノキサシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ガレノキサシン() As String
            Get
                Return ResourceManager.GetString("メシル酸ガレノキサシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ガレノキサシン水和物   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ガレノキサシン水和物() As String
            Get
                Return ResourceManager.GetString("メシル酸ガレノキサシン水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸サキナビル   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸サキナビル() As String
            Get
                Return ResourceManager.GetString("メシル酸サキナビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ジヒドロエルゴタミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ジヒドロエルゴタミン() As String
            Get
                Return ResourceManager.GetString("メシル酸ジヒドロエルゴタミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ジヒドロエルゴトキシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ジヒドロエルゴトキシン() As String
            Get
                Return ResourceManager.GetString("メシル酸ジヒドロエルゴトキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ジメトチアジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ジメトチアジン() As String
            Get
                Return ResourceManager.GetString("メシル酸ジメトチアジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ドキサゾシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ドキサゾシン() As String
            Get
                Return ResourceManager.GetString("メシル酸ドキサゾシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ネルフィナビル   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ネルフィナビル() As String
            Get
                Return ResourceManager.GetString("メシル酸ネルフィナビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ブロモクリプチン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ブロモクリプチン() As String
            Get
                Return ResourceManager.GetString("メシル酸ブロモクリプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ベタヒスチン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ベタヒスチン() As String
            Get
                Return ResourceManager.GetString("メシル酸ベタヒスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メシル酸ペルゴリド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メシル酸ペルゴリド() As String
            Get
                Return ResourceManager.GetString("メシル酸ペルゴリド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メスチノン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メスチノン() As String
            Get
                Return ResourceManager.GetString("メスチノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メスナ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メスナ() As String
            Get
                Return ResourceManager.GetString("メスナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メゼック   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メゼック() As String
            Get
                Return ResourceManager.GetString("メゼック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メゼック配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メゼック配合() As String
            Get
                Return ResourceManager.GetString("メゼック配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メソトレキセート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メソトレキセート() As String
            Get
                Return ResourceManager.GetString("メソトレキセート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メソトレキセート 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メソトレキセート三角() As String
            Get
                Return ResourceManager.GetString("メソトレキセート三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メソトレキセート点滴静注三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メソトレキセート点滴静注三角() As String
            Get
                Return ResourceManager.GetString("メソトレキセート点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メゾルミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メゾルミン() As String
            Get
                Return ResourceManager.GetString("メゾルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタクト配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタクト配合() As String
            Get
                Return ResourceManager.GetString("メタクト配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタコリマイシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタコリマイシン() As String
            Get
                Return ResourceManager.GetString("メタコリマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタスルホ安息香酸デキサメタゾンナトリウム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタスルホ安息香酸デキサメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("メタスルホ安息香酸デキサメタゾンナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メダゼパム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メダゼパム() As String
            Get
                Return ResourceManager.GetString("メダゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタパス   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタパス() As String
            Get
                Return ResourceManager.GetString("メタパス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタヒスロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタヒスロン() As String
            Get
                Return ResourceManager.GetString("メタヒスロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタボリン注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタボリン注() As String
            Get
                Return ResourceManager.GetString("メタボリン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタミキシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタミキシン() As String
            Get
                Return ResourceManager.GetString("メタミキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタライト   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタライト() As String
            Get
                Return ResourceManager.GetString("メタライト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタルカプターゼ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタルカプターゼ() As String
            Get
                Return ResourceManager.GetString("メタルカプターゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メタンフェタミン塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メタンフェタミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("メタンフェタミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチエフ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチエフ() As String
            Get
                Return ResourceManager.GetString("メチエフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチエフ注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチエフ注() As String
            Get
                Return ResourceManager.GetString("メチエフ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチキサート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチキサート() As String
            Get
                Return ResourceManager.GetString("メチキサート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチクール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチクール() As String
            Get
                Return ResourceManager.GetString("メチクール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチクラン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチクラン() As String
            Get
                Return ResourceManager.GetString("メチクラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチコバール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチコバール() As String
            Get
                Return ResourceManager.GetString("メチコバール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチコバール注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチコバール注() As String
            Get
                Return ResourceManager.GetString("メチコバール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチコバイド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチコバイド() As String
            Get
                Return ResourceManager.GetString("メチコバイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチスタ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチスタ() As String
            Get
                Return ResourceManager.GetString("メチスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチニン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチニン() As String
            Get
                Return ResourceManager.GetString("メチニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチラポン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチラポン() As String
            Get
                Return ResourceManager.GetString("メチラポン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルエフェドリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルエフェドリン() As String
            Get
                Return ResourceManager.GetString("メチルエフェドリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルエルゴメトリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルエルゴメトリン() As String
            Get
                Return ResourceManager.GetString("メチルエルゴメトリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルエルゴメトリンマレイン酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルエルゴメトリンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("メチルエルゴメトリンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルエルゴメトリン注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルエルゴメトリン注() As String
            Get
                Return ResourceManager.GetString("メチルエルゴメトリン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルジゴキシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルジゴキシン() As String
            Get
                Return ResourceManager.GetString("メチルジゴキシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルチオニニウム塩化物水和物   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルチオニニウム塩化物水和物() As String
            Get
                Return ResourceManager.GetString("メチルチオニニウム塩化物水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルテストステロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルテストステロン() As String
            Get
                Return ResourceManager.GetString("メチルテストステロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルテストステロン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルテストステロン三角() As String
            Get
                Return ResourceManager.GetString("メチルテストステロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルドパ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルドパ() As String
            Get
                Return ResourceManager.GetString("メチルドパ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルドパ水和物   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルドパ水和物() As String
            Get
                Return ResourceManager.GetString("メチルドパ水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルフェニデート塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルフェニデート塩酸塩() As String
            Get
                Return ResourceManager.GetString("メチルフェニデート塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルプレドニゾロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("メチルプレドニゾロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルプレドニゾロンコハク酸エステルナトリウム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルプレドニゾロンコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("メチルプレドニゾロンコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルプレドニゾロン酢酸エステル   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルプレドニゾロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("メチルプレドニゾロン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルホエドリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルホエドリン() As String
            Get
                Return ResourceManager.GetString("メチルホエドリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチルメチオニンスルホニウムクロリド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチルメチオニンスルホニウムクロリド() As String
            Get
                Return ResourceManager.GetString("メチルメチオニンスルホニウムクロリド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチル硫酸Ｎメチルスコポラミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチル硫酸Ｎメチルスコポラミン() As String
            Get
                Return ResourceManager.GetString("メチル硫酸Ｎメチルスコポラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチル硫酸アメジニウム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチル硫酸アメジニウム() As String
            Get
                Return ResourceManager.GetString("メチル硫酸アメジニウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチレジール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチレジール() As String
            Get
                Return ResourceManager.GetString("メチレジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチレフト   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチレフト() As String
            Get
                Return ResourceManager.GetString("メチレフト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチレンブルー静注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチレンブルー静注() As String
            Get
                Return ResourceManager.GetString("メチレンブルー静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチロシン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチロシン三角() As String
            Get
                Return ResourceManager.GetString("メチロシン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メチロン原末   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メチロン原末() As String
            Get
                Return ResourceManager.GetString("メチロン原末", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メディトランステープ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メディトランステープ() As String
            Get
                Return ResourceManager.GetString("メディトランステープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メディピース   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メディピース() As String
            Get
                Return ResourceManager.GetString("メディピース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メデジオン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メデジオン() As String
            Get
                Return ResourceManager.GetString("メデジオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メデタックス   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メデタックス() As String
            Get
                Return ResourceManager.GetString("メデタックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メデット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メデット() As String
            Get
                Return ResourceManager.GetString("メデット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メテナリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メテナリン() As String
            Get
                Return ResourceManager.GetString("メテナリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メテノロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メテノロン() As String
            Get
                Return ResourceManager.GetString("メテノロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メテノロン酢酸エステル   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メテノロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("メテノロン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メテバニール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メテバニール() As String
            Get
                Return ResourceManager.GetString("メテバニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メデピン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メデピン() As String
            Get
                Return ResourceManager.GetString("メデピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メデポリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メデポリン() As String
            Get
                Return ResourceManager.GetString("メデポリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メテルギン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メテルギン() As String
            Get
                Return ResourceManager.GetString("メテルギン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトアナ配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトアナ配合() As String
            Get
                Return ResourceManager.GetString("メトアナ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトカルバモール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトカルバモール() As String
            Get
                Return ResourceManager.GetString("メトカルバモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトキサレン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトキサレン() As String
            Get
                Return ResourceManager.GetString("メトキサレン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトキシフェナミン塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトキシフェナミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("メトキシフェナミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メドキロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メドキロン() As String
            Get
                Return ResourceManager.GetString("メドキロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メドキロン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メドキロン三角() As String
            Get
                Return ResourceManager.GetString("メドキロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトグルコ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトグルコ() As String
            Get
                Return ResourceManager.GetString("メトグルコ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトクロプラミド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトクロプラミド() As String
            Get
                Return ResourceManager.GetString("メトクロプラミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトクロプラミド注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトクロプラミド注() As String
            Get
                Return ResourceManager.GetString("メトクロプラミド注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトジェクト皮下注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトジェクト皮下注() As String
            Get
                Return ResourceManager.GetString("メトジェクト皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトドリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトドリン() As String
            Get
                Return ResourceManager.GetString("メトドリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトトレキサート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトトレキサート() As String
            Get
                Return ResourceManager.GetString("メトトレキサート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトトレキサート 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトトレキサート三角() As String
            Get
                Return ResourceManager.GetString("メトトレキサート三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトピロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトピロン() As String
            Get
                Return ResourceManager.GetString("メトピロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトプリック   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトプリック() As String
            Get
                Return ResourceManager.GetString("メトプリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトプロロール酒石酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトプロロール酒石酸塩() As String
            Get
                Return ResourceManager.GetString("メトプロロール酒石酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトホルミン塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトホルミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("メトホルミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトリオン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトリオン() As String
            Get
                Return ResourceManager.GetString("メトリオン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトリジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトリジン() As String
            Get
                Return ResourceManager.GetString("メトリジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトレート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトレート() As String
            Get
                Return ResourceManager.GetString("メトレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メドレキシム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メドレキシム() As String
            Get
                Return ResourceManager.GetString("メドレキシム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトレレプチン皮下注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトレレプチン皮下注() As String
            Get
                Return ResourceManager.GetString("メトレレプチン皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトローム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトローム() As String
            Get
                Return ResourceManager.GetString("メトローム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メドロール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メドロール() As String
            Get
                Return ResourceManager.GetString("メドロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メドロキシプロゲステロン酢酸エステル   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メドロキシプロゲステロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("メドロキシプロゲステロン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メドロキシプロゲステロン酢酸エステル 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メドロキシプロゲステロン酢酸エステル三角() As String
            Get
                Return ResourceManager.GetString("メドロキシプロゲステロン酢酸エステル三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトロック   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトロック() As String
            Get
                Return ResourceManager.GetString("メトロック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトロニダゾール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトロニダゾール() As String
            Get
                Return ResourceManager.GetString("メトロニダゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メトロポリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メトロポリン() As String
            Get
                Return ResourceManager.GetString("メトロポリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メナクトラ筋注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メナクトラ筋注() As String
            Get
                Return ResourceManager.GetString("メナクトラ筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メナテトレノン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メナテトレノン() As String
            Get
                Return ResourceManager.GetString("メナテトレノン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メナミン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メナミン() As String
            Get
                Return ResourceManager.GetString("メナミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メナミンＳＲ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メナミンＳＲ() As String
            Get
                Return ResourceManager.GetString("メナミンＳＲ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メニエース   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メニエース() As String
            Get
                Return ResourceManager.GetString("メニエース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メニエトール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メニエトール() As String
            Get
                Return ResourceManager.GetString("メニエトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メニタジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メニタジン() As String
            Get
                Return ResourceManager.GetString("メニタジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メニレット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メニレット() As String
            Get
                Return ResourceManager.GetString("メニレット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メネシット配合   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メネシット配合() As String
            Get
                Return ResourceManager.GetString("メネシット配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メノエイドコンビパッチ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メノエイドコンビパッチ() As String
            Get
                Return ResourceManager.GetString("メノエイドコンビパッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メバトルテ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メバトルテ() As String
            Get
                Return ResourceManager.GetString("メバトルテ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メバリッチ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メバリッチ() As String
            Get
                Return ResourceManager.GetString("メバリッチ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メバリリン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メバリリン() As String
            Get
                Return ResourceManager.GetString("メバリリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メバレクト   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メバレクト() As String
            Get
                Return ResourceManager.GetString("メバレクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メバロチン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メバロチン() As String
            Get
                Return ResourceManager.GetString("メバロチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メバン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メバン() As String
            Get
                Return ResourceManager.GetString("メバン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メピチオスタン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メピチオスタン() As String
            Get
                Return ResourceManager.GetString("メピチオスタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メピチオスタン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メピチオスタン三角() As String
            Get
                Return ResourceManager.GetString("メピチオスタン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メピバカイン塩酸塩注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メピバカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("メピバカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メファキン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メファキン() As String
            Get
                Return ResourceManager.GetString("メファキン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メフィーゴパック   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メフィーゴパック() As String
            Get
                Return ResourceManager.GetString("メフィーゴパック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メフェナムサン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メフェナムサン() As String
            Get
                Return ResourceManager.GetString("メフェナムサン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メフェナム酸   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メフェナム酸() As String
            Get
                Return ResourceManager.GetString("メフェナム酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メブコロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メブコロン() As String
            Get
                Return ResourceManager.GetString("メブコロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メプセヴィ点滴静注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メプセヴィ点滴静注() As String
            Get
                Return ResourceManager.GetString("メプセヴィ点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メブチット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メブチット() As String
            Get
                Return ResourceManager.GetString("メブチット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メプチン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メプチン() As String
            Get
                Return ResourceManager.GetString("メプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メプチンキッド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メプチンキッド() As String
            Get
                Return ResourceManager.GetString("メプチンキッド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メプチンクリックヘラー   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メプチンクリックヘラー() As String
            Get
                Return ResourceManager.GetString("メプチンクリックヘラー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メプチンスイングヘラー   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メプチンスイングヘラー() As String
            Get
                Return ResourceManager.GetString("メプチンスイングヘラー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メプチンミニ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メプチンミニ() As String
            Get
                Return ResourceManager.GetString("メプチンミニ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メブリード   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メブリード() As String
            Get
                Return ResourceManager.GetString("メブリード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メフルシド   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メフルシド() As String
            Get
                Return ResourceManager.GetString("メフルシド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メフロキン塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メフロキン塩酸塩() As String
            Get
                Return ResourceManager.GetString("メフロキン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メブロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メブロン() As String
            Get
                Return ResourceManager.GetString("メブロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メペンゾラート臭化物   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メペンゾラート臭化物() As String
            Get
                Return ResourceManager.GetString("メペンゾラート臭化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メベンダゾール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メベンダゾール() As String
            Get
                Return ResourceManager.GetString("メベンダゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メポリズマブ   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メポリズマブ() As String
            Get
                Return ResourceManager.GetString("メポリズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メマリー   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メマリー() As String
            Get
                Return ResourceManager.GetString("メマリー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メマンチン塩酸塩   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メマンチン塩酸塩() As String
            Get
                Return ResourceManager.GetString("メマンチン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メラトニン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メラトニン() As String
            Get
                Return ResourceManager.GetString("メラトニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メラトベル   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メラトベル() As String
            Get
                Return ResourceManager.GetString("メラトベル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メリーダム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メリーダム() As String
            Get
                Return ResourceManager.GetString("メリーダム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メリカット   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メリカット() As String
            Get
                Return ResourceManager.GetString("メリカット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メリシン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メリシン() As String
            Get
                Return ResourceManager.GetString("メリシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メリストラーク   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メリストラーク() As String
            Get
                Return ResourceManager.GetString("メリストラーク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メリスロン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メリスロン() As String
            Get
                Return ResourceManager.GetString("メリスロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メリロートエキス   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メリロートエキス() As String
            Get
                Return ResourceManager.GetString("メリロートエキス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカイック   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカイック() As String
            Get
                Return ResourceManager.GetString("メルカイック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカゾール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカゾール() As String
            Get
                Return ResourceManager.GetString("メルカゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカゾール注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカゾール注() As String
            Get
                Return ResourceManager.GetString("メルカゾール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカトア   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカトア() As String
            Get
                Return ResourceManager.GetString("メルカトア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカトア点眼   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカトア点眼() As String
            Get
                Return ResourceManager.GetString("メルカトア点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカプトプリン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカプトプリン三角() As String
            Get
                Return ResourceManager.GetString("メルカプトプリン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルカプトプリン水和物 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルカプトプリン水和物三角() As String
            Get
                Return ResourceManager.GetString("メルカプトプリン水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルクメジン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルクメジン() As String
            Get
                Return ResourceManager.GetString("メルクメジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルコモン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルコモン() As String
            Get
                Return ResourceManager.GetString("メルコモン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルデスト   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルデスト() As String
            Get
                Return ResourceManager.GetString("メルデスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルビン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルビン() As String
            Get
                Return ResourceManager.GetString("メルビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルファラン 三角   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルファラン三角() As String
            Get
                Return ResourceManager.GetString("メルファラン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルブラール   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルブラール() As String
            Get
                Return ResourceManager.GetString("メルブラール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メルラクトン   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メルラクトン() As String
            Get
                Return ResourceManager.GetString("メルラクトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メレート   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メレート() As String
            Get
                Return ResourceManager.GetString("メレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メレックス   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メレックス() As String
            Get
                Return ResourceManager.GetString("メレックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メロキシカム   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メロキシカム() As String
            Get
                Return ResourceManager.GetString("メロキシカム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メロペネム水和物   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メロペネム水和物() As String
            Get
                Return ResourceManager.GetString("メロペネム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  メロペネム点滴静注   に類似した文字列を検索します。
        '''</summary>
        Friend ReadOnly Property メロペネム点滴静注() As String
            Get
                Return ResourceManager.GetString("メロペネム点滴静注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
