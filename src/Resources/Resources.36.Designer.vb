Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  ブロチゾラム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロチゾラム() As String
            Get
                Return ResourceManager.GetString("ブロチゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロチゾラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロチゾラン() As String
            Get
                Return ResourceManager.GetString("ブロチゾラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロチレリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロチレリン() As String
            Get
                Return ResourceManager.GetString("プロチレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロチレリン酒石酸塩注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロチレリン酒石酸塩注() As String
            Get
                Return ResourceManager.GetString("プロチレリン酒石酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロチン() As String
            Get
                Return ResourceManager.GetString("ブロチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロックビー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロックビー() As String
            Get
                Return ResourceManager.GetString("ブロックビー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロテアミン12注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロテアミン12注() As String
            Get
                Return ResourceManager.GetString("プロテアミン12注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロテインC に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロテインC() As String
            Get
                Return ResourceManager.GetString("プロテインC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロテカジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロテカジン() As String
            Get
                Return ResourceManager.GetString("プロテカジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロデック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロデック() As String
            Get
                Return ResourceManager.GetString("プロデック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロトゲン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロトゲン() As String
            Get
                Return ResourceManager.GetString("プロトゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロドナー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロドナー() As String
            Get
                Return ResourceManager.GetString("プロドナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロトピック軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロトピック軟膏() As String
            Get
                Return ResourceManager.GetString("プロトピック軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロトポルト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロトポルト() As String
            Get
                Return ResourceManager.GetString("プロトポルト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロトポルフィリンナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロトポルフィリンナトリウム() As String
            Get
                Return ResourceManager.GetString("プロトポルフィリンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロトポルフィリン二ナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロトポルフィリン二ナトリウム() As String
            Get
                Return ResourceManager.GetString("プロトポルフィリン二ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロナーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロナーゼ() As String
            Get
                Return ResourceManager.GetString("プロナーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロナーゼMS に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロナーゼMS() As String
            Get
                Return ResourceManager.GetString("プロナーゼMS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロナック点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロナック点眼() As String
            Get
                Return ResourceManager.GetString("ブロナック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロナンセリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロナンセリン() As String
            Get
                Return ResourceManager.GetString("ブロナンセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロニカ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロニカ() As String
            Get
                Return ResourceManager.GetString("ブロニカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロノン() As String
            Get
                Return ResourceManager.GetString("プロノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロバール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロバール点眼() As String
            Get
                Return ResourceManager.GetString("フロバール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパゲルマニウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロパゲルマニウム() As String
            Get
                Return ResourceManager.GetString("プロパゲルマニウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパジール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロパジール() As String
            Get
                Return ResourceManager.GetString("プロパジール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロバチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロバチン() As String
            Get
                Return ResourceManager.GetString("プロバチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパデルム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロパデルム() As String
            Get
                Return ResourceManager.GetString("プロパデルム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパフェノン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロパフェノン塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロパフェノン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロバリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロバリン() As String
            Get
                Return ResourceManager.GetString("ブロバリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロバンサイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロバンサイン() As String
            Get
                Return ResourceManager.GetString("プロバンサイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロパンテリン臭化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロパンテリン臭化物() As String
            Get
                Return ResourceManager.GetString("プロパンテリン臭化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロビーン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロビーン() As String
            Get
                Return ResourceManager.GetString("プロビーン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸アルクロメタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸アルクロメタゾン() As String
            Get
                Return ResourceManager.GetString("プロピオン酸アルクロメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸クロベタゾール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸クロベタゾール() As String
            Get
                Return ResourceManager.GetString("プロピオン酸クロベタゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸ジョサマイシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸ジョサマイシン() As String
            Get
                Return ResourceManager.GetString("プロピオン酸ジョサマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸デキサメタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸デキサメタゾン() As String
            Get
                Return ResourceManager.GetString("プロピオン酸デキサメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸デプロドン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸デプロドン() As String
            Get
                Return ResourceManager.GetString("プロピオン酸デプロドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸フルチカゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸フルチカゾン() As String
            Get
                Return ResourceManager.GetString("プロピオン酸フルチカゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸フルチカゾンフマル酸ホルモテロール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸フルチカゾンフマル酸ホルモテロール() As String
            Get
                Return ResourceManager.GetString("プロピオン酸フルチカゾンフマル酸ホルモテロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸フルチカゾン点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸フルチカゾン点鼻() As String
            Get
                Return ResourceManager.GetString("プロピオン酸フルチカゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピオン酸ベクロメタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピオン酸ベクロメタゾン() As String
            Get
                Return ResourceManager.GetString("プロピオン酸ベクロメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピタン() As String
            Get
                Return ResourceManager.GetString("プロピタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピトカイン塩酸塩フェリプレシン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピトカイン塩酸塩フェリプレシン() As String
            Get
                Return ResourceManager.GetString("プロピトカイン塩酸塩フェリプレシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピベ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピベ() As String
            Get
                Return ResourceManager.GetString("プロピベ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピベリン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピベリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロピベリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロピルチオウラシル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロピルチオウラシル() As String
            Get
                Return ResourceManager.GetString("プロピルチオウラシル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロフェナチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロフェナチン() As String
            Get
                Return ResourceManager.GetString("プロフェナチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロフェナミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロフェナミン() As String
            Get
                Return ResourceManager.GetString("プロフェナミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロフェナミン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロフェナミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロフェナミン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロブコール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロブコール() As String
            Get
                Return ResourceManager.GetString("プロブコール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロプラノロール塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロプラノロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロプラノロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロプレス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロプレス() As String
            Get
                Return ResourceManager.GetString("ブロプレス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロプロピオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロプロピオン() As String
            Get
                Return ResourceManager.GetString("フロプロピオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロペシア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロペシア() As String
            Get
                Return ResourceManager.GetString("プロペシア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロペト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロペト() As String
            Get
                Return ResourceManager.GetString("プロペト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロベネシド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロベネシド() As String
            Get
                Return ResourceManager.GetString("プロベネシド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロヘパール配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロヘパール配合() As String
            Get
                Return ResourceManager.GetString("プロヘパール配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロベラ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロベラ() As String
            Get
                Return ResourceManager.GetString("プロベラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロペリシアジン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロペリシアジン() As String
            Get
                Return ResourceManager.GetString("プロペリシアジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロベン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロベン() As String
            Get
                Return ResourceManager.GetString("フロベン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロポフォール静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロポフォール静注() As String
            Get
                Return ResourceManager.GetString("プロポフォール静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロマゼパム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロマゼパム() As String
            Get
                Return ResourceManager.GetString("ブロマゼパム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロマック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロマック() As String
            Get
                Return ResourceManager.GetString("プロマック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロマノーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロマノーム() As String
            Get
                Return ResourceManager.GetString("ブロマノーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロミド に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロミド() As String
            Get
                Return ResourceManager.GetString("プロミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムコサール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムコサール() As String
            Get
                Return ResourceManager.GetString("ブロムコサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムフェナクＮａ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムフェナクＮａ点眼() As String
            Get
                Return ResourceManager.GetString("ブロムフェナクＮａ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムフェナクナトリウム水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムフェナクナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ブロムフェナクナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムヘキシン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムヘキシン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ブロムヘキシン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムヘキシン塩酸塩注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムヘキシン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("ブロムヘキシン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムペリドール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムペリドール() As String
            Get
                Return ResourceManager.GetString("ブロムペリドール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロムワレリル尿素 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロムワレリル尿素() As String
            Get
                Return ResourceManager.GetString("ブロムワレリル尿素", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロメタジンメチレンジサリチル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロメタジンメチレンジサリチル酸塩() As String
            Get
                Return ResourceManager.GetString("プロメタジンメチレンジサリチル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロメタジン塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロメタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロメタジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロメタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロメタゾン() As String
            Get
                Return ResourceManager.GetString("プロメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロメトン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロメトン() As String
            Get
                Return ResourceManager.GetString("ブロメトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロメライン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロメライン() As String
            Get
                Return ResourceManager.GetString("ブロメライン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロメライン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロメライン軟膏() As String
            Get
                Return ResourceManager.GetString("ブロメライン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロモキセフナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロモキセフナトリウム() As String
            Get
                Return ResourceManager.GetString("フロモキセフナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロモクリプチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロモクリプチン() As String
            Get
                Return ResourceManager.GetString("ブロモクリプチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロモクリプチンメシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロモクリプチンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ブロモクリプチンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロモチンＳ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロモチンＳ() As String
            Get
                Return ResourceManager.GetString("プロモチンＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロモックス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロモックス() As String
            Get
                Return ResourceManager.GetString("フロモックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロモバレリル尿素 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロモバレリル尿素() As String
            Get
                Return ResourceManager.GetString("ブロモバレリル尿素", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロラーズ点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロラーズ点鼻() As String
            Get
                Return ResourceManager.GetString("フロラーズ点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロラノン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロラノン点眼() As String
            Get
                Return ResourceManager.GetString("プロラノン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロリードＤクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロリードＤクリーム() As String
            Get
                Return ResourceManager.GetString("フロリードＤクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロリードF注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロリードF注() As String
            Get
                Return ResourceManager.GetString("フロリードF注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロリードゲル経口用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロリードゲル経口用() As String
            Get
                Return ResourceManager.GetString("フロリードゲル経口用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロリード膣坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロリード膣坐剤() As String
            Get
                Return ResourceManager.GetString("フロリード膣坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロリネフ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロリネフ() As String
            Get
                Return ResourceManager.GetString("フロリネフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ブロルシズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ブロルシズマブ() As String
            Get
                Return ResourceManager.GetString("ブロルシズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロルタウシピル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロルタウシピル() As String
            Get
                Return ResourceManager.GetString("フロルタウシピル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロルナー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロルナー() As String
            Get
                Return ResourceManager.GetString("プロルナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  フロルベタピル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property フロルベタピル() As String
            Get
                Return ResourceManager.GetString("フロルベタピル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロルモン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロルモン() As String
            Get
                Return ResourceManager.GetString("プロルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  プロレナール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property プロレナール() As String
            Get
                Return ResourceManager.GetString("プロレナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヘイイサン平胃散 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヘイイサン平胃散() As String
            Get
                Return ResourceManager.GetString("ヘイイサン平胃散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベイスロース に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベイスロース() As String
            Get
                Return ResourceManager.GetString("ベイスロース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベイスン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベイスン() As String
            Get
                Return ResourceManager.GetString("ベイスン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペイトン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペイトン() As String
            Get
                Return ResourceManager.GetString("ペイトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベイフォータス筋注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベイフォータス筋注() As String
            Get
                Return ResourceManager.GetString("ベイフォータス筋注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベーエム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベーエム() As String
            Get
                Return ResourceManager.GetString("ベーエム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベージニオ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベージニオ三角() As String
            Get
                Return ResourceManager.GetString("ベージニオ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベオーバ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベオーバ() As String
            Get
                Return ResourceManager.GetString("ベオーバ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベオビュ硝子体内注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベオビュ硝子体内注() As String
            Get
                Return ResourceManager.GetString("ベオビュ硝子体内注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペオン() As String
            Get
                Return ResourceManager.GetString("ペオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベガ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベガ() As String
            Get
                Return ResourceManager.GetString("ベガ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペガシス皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペガシス皮下注() As String
            Get
                Return ResourceManager.GetString("ペガシス皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベガモックス点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベガモックス点眼() As String
            Get
                Return ResourceManager.GetString("ベガモックス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベギータ坐剤 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベギータ坐剤() As String
            Get
                Return ResourceManager.GetString("ベギータ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベギータ点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベギータ点眼() As String
            Get
                Return ResourceManager.GetString("ベギータ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヘキサシアノ鉄Ⅱ酸鉄Ⅲ水和物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヘキサシアノ鉄Ⅱ酸鉄Ⅲ水和物() As String
            Get
                Return ResourceManager.GetString("ヘキサシアノ鉄Ⅱ酸鉄Ⅲ水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヘキサトロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヘキサトロン() As String
            Get
                Return ResourceManager.GetString("ヘキサトロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヘキサミン静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヘキサミン静注() As String
            Get
                Return ResourceManager.GetString("ヘキサミン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベキサロテン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベキサロテン三角() As String
            Get
                Return ResourceManager.GetString("ベキサロテン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ヘキストラスチノン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ヘキストラスチノン() As String
            Get
                Return ResourceManager.GetString("ヘキストラスチノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペキロンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペキロンクリーム() As String
            Get
                Return ResourceManager.GetString("ペキロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベギンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベギンクリーム() As String
            Get
                Return ResourceManager.GetString("ベギンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベギン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベギン軟膏() As String
            Get
                Return ResourceManager.GetString("ベギン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグアスパルガーゼ三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグアスパルガーゼ三角() As String
            Get
                Return ResourceManager.GetString("ペグアスパルガーゼ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグインターフェロンアルファ２ａ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグインターフェロンアルファ２ａ() As String
            Get
                Return ResourceManager.GetString("ペグインターフェロンアルファ２ａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグイントロン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグイントロン() As String
            Get
                Return ResourceManager.GetString("ペグイントロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグセタコプラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグセタコプラン() As String
            Get
                Return ResourceManager.GetString("ペグセタコプラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペクタイト に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペクタイト() As String
            Get
                Return ResourceManager.GetString("ペクタイト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクタン() As String
            Get
                Return ResourceManager.GetString("ベクタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクティビックス点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクティビックス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ベクティビックス点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクトミラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクトミラン() As String
            Get
                Return ResourceManager.GetString("ベクトミラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグバリアーゼ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグバリアーゼ() As String
            Get
                Return ResourceManager.GetString("ペグバリアーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグビソマント に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグビソマント() As String
            Get
                Return ResourceManager.GetString("ペグビソマント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペグフィルグラスチム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペグフィルグラスチム() As String
            Get
                Return ResourceManager.GetString("ペグフィルグラスチム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクラシンクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクラシンクリーム() As String
            Get
                Return ResourceManager.GetString("ベクラシンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクラシン軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクラシン軟膏() As String
            Get
                Return ResourceManager.GetString("ベクラシン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクラゾンインヘラー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクラゾンインヘラー() As String
            Get
                Return ResourceManager.GetString("ベクラゾンインヘラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベグリラート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベグリラート() As String
            Get
                Return ResourceManager.GetString("ベグリラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクルリー点滴静注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクルリー点滴静注() As String
            Get
                Return ResourceManager.GetString("ベクルリー点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクローゼ点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクローゼ点鼻() As String
            Get
                Return ResourceManager.GetString("ベクローゼ点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクロメタゾンプロピオン酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクロメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("ベクロメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクロメタゾンプロピオン酸エステル点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクロメタゾンプロピオン酸エステル点鼻() As String
            Get
                Return ResourceManager.GetString("ベクロメタゾンプロピオン酸エステル点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクロメタゾン点鼻 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクロメタゾン点鼻() As String
            Get
                Return ResourceManager.GetString("ベクロメタゾン点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベクロメタゾン鼻用パウダー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベクロメタゾン鼻用パウダー() As String
            Get
                Return ResourceManager.GetString("ベクロメタゾン鼻用パウダー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベゲタミンＡ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベゲタミンＡ() As String
            Get
                Return ResourceManager.GetString("ベゲタミンＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベゲタミンＢ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベゲタミンＢ() As String
            Get
                Return ResourceManager.GetString("ベゲタミンＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベサコリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベサコリン() As String
            Get
                Return ResourceManager.GetString("ベサコリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザスターＳＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザスターＳＲ() As String
            Get
                Return ResourceManager.GetString("ベザスターＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザテートＳＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザテートＳＲ() As String
            Get
                Return ResourceManager.GetString("ベザテートＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザトールＳＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザトールＳＲ() As String
            Get
                Return ResourceManager.GetString("ベザトールＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベサノイド三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベサノイド三角() As String
            Get
                Return ResourceManager.GetString("ベサノイド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザフィブラート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザフィブラート() As String
            Get
                Return ResourceManager.GetString("ベザフィブラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザフィブレートＳＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザフィブレートＳＲ() As String
            Get
                Return ResourceManager.GetString("ベザフィブレートＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザリップ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザリップ() As String
            Get
                Return ResourceManager.GetString("ベザリップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベザレックスＳＲ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベザレックスＳＲ() As String
            Get
                Return ResourceManager.GetString("ベザレックスＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシカムクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシカムクリーム() As String
            Get
                Return ResourceManager.GetString("ベシカムクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシカム軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシカム軟膏() As String
            Get
                Return ResourceManager.GetString("ベシカム軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシケア に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシケア() As String
            Get
                Return ResourceManager.GetString("ベシケア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシル酸アムロジピン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシル酸アムロジピン() As String
            Get
                Return ResourceManager.GetString("ベシル酸アムロジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシル酸アムロジピンテルミサルタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシル酸アムロジピンテルミサルタン() As String
            Get
                Return ResourceManager.GetString("ベシル酸アムロジピンテルミサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシル酸アムロジピンバルサルタン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシル酸アムロジピンバルサルタン() As String
            Get
                Return ResourceManager.GetString("ベシル酸アムロジピンバルサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベシル酸ベポタスチン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベシル酸ベポタスチン() As String
            Get
                Return ResourceManager.GetString("ベシル酸ベポタスチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスタゾン() As String
            Get
                Return ResourceManager.GetString("ベスタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスタチン三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスタチン三角() As String
            Get
                Return ResourceManager.GetString("ベスタチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスタミオン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスタミオン() As String
            Get
                Return ResourceManager.GetString("ベスタミオン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスタリットＬ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスタリットＬ() As String
            Get
                Return ResourceManager.GetString("ベスタリットＬ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペステック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペステック() As String
            Get
                Return ResourceManager.GetString("ペステック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストコール注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストコール注() As String
            Get
                Return ResourceManager.GetString("ベストコール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストフラン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストフラン() As String
            Get
                Return ResourceManager.GetString("ベストフラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストルナー に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストルナー() As String
            Get
                Return ResourceManager.GetString("ベストルナー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストロニダーゼアルファ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストロニダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("ベストロニダーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストロン点眼用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストロン点眼用() As String
            Get
                Return ResourceManager.GetString("ベストロン点眼用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストロン耳鼻科用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストロン耳鼻科用() As String
            Get
                Return ResourceManager.GetString("ベストロン耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベストン糖衣 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベストン糖衣() As String
            Get
                Return ResourceManager.GetString("ベストン糖衣", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスノリン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスノリン() As String
            Get
                Return ResourceManager.GetString("ベスノリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスノリンＦ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスノリンＦ() As String
            Get
                Return ResourceManager.GetString("ベスノリンＦ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスポンサ点滴静注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスポンサ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ベスポンサ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベスレミ皮下注三角 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベスレミ皮下注三角() As String
            Get
                Return ResourceManager.GetString("ベスレミ皮下注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペセタ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペセタ() As String
            Get
                Return ResourceManager.GetString("ペセタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベセラール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベセラール() As String
            Get
                Return ResourceManager.GetString("ベセラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベセルナクリーム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベセルナクリーム() As String
            Get
                Return ResourceManager.GetString("ベセルナクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタイン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタイン() As String
            Get
                Return ResourceManager.GetString("ベタイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタキール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタキール() As String
            Get
                Return ResourceManager.GetString("ベタキール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタキール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタキール点眼() As String
            Get
                Return ResourceManager.GetString("ベタキール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタキソロール塩酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタキソロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ベタキソロール塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタキソロール点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタキソロール点眼() As String
            Get
                Return ResourceManager.GetString("ベタキソロール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタキソン点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタキソン点眼() As String
            Get
                Return ResourceManager.GetString("ベタキソン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベダキリンフマル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベダキリンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("ベダキリンフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタセレミン配合 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタセレミン配合() As String
            Get
                Return ResourceManager.GetString("ベタセレミン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタナミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタナミン() As String
            Get
                Return ResourceManager.GetString("ベタナミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタニス に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタニス() As String
            Get
                Return ResourceManager.GetString("ベタニス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタネコール塩化物 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタネコール塩化物() As String
            Get
                Return ResourceManager.GetString("ベタネコール塩化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタヒスチンメシル酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタヒスチンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ベタヒスチンメシル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタフェロン皮下注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタフェロン皮下注() As String
            Get
                Return ResourceManager.GetString("ベタフェロン皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタフルゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタフルゾン() As String
            Get
                Return ResourceManager.GetString("ベタフルゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタマック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタマック() As String
            Get
                Return ResourceManager.GetString("ベタマック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンｄクロルフェニラミンマレイン酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンｄクロルフェニラミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンｄクロルフェニラミンマレイン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンｄマレイン酸クロルフェニラミン に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンｄマレイン酸クロルフェニラミン() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンｄマレイン酸クロルフェニラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンジプロピオン酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンジプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンジプロピオン酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンジプロピオン酸エステル軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンジプロピオン酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンジプロピオン酸エステル軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンリン酸エステルＮａＰＦ眼耳鼻科用 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンリン酸エステルＮａＰＦ眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンリン酸エステルＮａＰＦ眼耳鼻科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンリン酸エステルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾンリン酸エステルナトリウムフラジオマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾンリン酸エステルナトリウムフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ベタメタゾンリン酸エステルナトリウムフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン吉草酸エステル に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン吉草酸エステル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン吉草酸エステルゲンタマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン吉草酸エステルゲンタマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン吉草酸エステルゲンタマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン吉草酸エステルフラジオマイシン硫酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン吉草酸エステルフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン吉草酸エステルフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン酢酸エステルベタメタゾンリン酸エステルナトリウム に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン酢酸エステルベタメタゾンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン酢酸エステルベタメタゾンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン酪酸エステルプロピオン酸エステルローション に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン酪酸エステルプロピオン酸エステルローション() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン酪酸エステルプロピオン酸エステルローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメタゾン酪酸エステルプロピオン酸エステル軟膏 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメタゾン酪酸エステルプロピオン酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("ベタメタゾン酪酸エステルプロピオン酸エステル軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベタメノール に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベタメノール() As String
            Get
                Return ResourceManager.GetString("ベタメノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペチジン塩酸塩レバロルファン酒石酸塩 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペチジン塩酸塩レバロルファン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("ペチジン塩酸塩レバロルファン酒石酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペチジン塩酸塩注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペチジン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("ペチジン塩酸塩注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ペチロルファン注 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ペチロルファン注() As String
            Get
                Return ResourceManager.GetString("ペチロルファン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベック に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベック() As String
            Get
                Return ResourceManager.GetString("ベック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベトネベート に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベトネベート() As String
            Get
                Return ResourceManager.GetString("ベトネベート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベトネベートＮ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベトネベートＮ() As String
            Get
                Return ResourceManager.GetString("ベトネベートＮ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベトノバールＧ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベトノバールＧ() As String
            Get
                Return ResourceManager.GetString("ベトノバールＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベトプティック点眼 に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベトプティック点眼() As String
            Get
                Return ResourceManager.GetString("ベトプティック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベドリズマブ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベドリズマブ() As String
            Get
                Return ResourceManager.GetString("ベドリズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ベナ に類似しているローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ベナ() As String
            Get
                Return ResourceManager.GetString("ベナ", resourceCulture)
            End Get
        End Property
        
    End Module
End Namespace
