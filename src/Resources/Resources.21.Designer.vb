Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property シオベテック() As String
            Get
                Return ResourceManager.GetString("シオベテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シオペルミンＬ() As String
            Get
                Return ResourceManager.GetString("シオペルミンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シオマリン静注() As String
            Get
                Return ResourceManager.GetString("シオマリン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シオミスト点鼻() As String
            Get
                Return ResourceManager.GetString("シオミスト点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジオン注() As String
            Get
                Return ResourceManager.GetString("ジオン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジカディア三角() As String
            Get
                Return ResourceManager.GetString("ジカディア三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジカベリン注() As String
            Get
                Return ResourceManager.GetString("ジカベリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シギャクサン四逆散() As String
            Get
                Return ResourceManager.GetString("シギャクサン四逆散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジギラノゲン注() As String
            Get
                Return ResourceManager.GetString("ジギラノゲン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジキリオン() As String
            Get
                Return ResourceManager.GetString("ジキリオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクアス点眼() As String
            Get
                Return ResourceManager.GetString("ジクアス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクアホソルNa点眼() As String
            Get
                Return ResourceManager.GetString("ジクアホソルNa点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクアホソルナトリウム() As String
            Get
                Return ResourceManager.GetString("ジクアホソルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクトルテープ三角() As String
            Get
                Return ResourceManager.GetString("ジクトルテープ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シグニフォーLAR筋注() As String
            Get
                Return ResourceManager.GetString("シグニフォーLAR筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクポラール() As String
            Get
                Return ResourceManager.GetString("シクポラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シグマート() As String
            Get
                Return ResourceManager.GetString("シグマート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シグマート注() As String
            Get
                Return ResourceManager.GetString("シグマート注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シグマビタン() As String
            Get
                Return ResourceManager.GetString("シグマビタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シグマビタン配合Ｂ() As String
            Get
                Return ResourceManager.GetString("シグマビタン配合Ｂ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シグランコート() As String
            Get
                Return ResourceManager.GetString("シグランコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクレスト() As String
            Get
                Return ResourceManager.GetString("シクレスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクレソニド() As String
            Get
                Return ResourceManager.GetString("シクレソニド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロード点眼() As String
            Get
                Return ResourceManager.GetString("ジクロード点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロスター点眼() As String
            Get
                Return ResourceManager.GetString("ジクロスター点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロスポリン() As String
            Get
                Return ResourceManager.GetString("シクロスポリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロピロクスオラミン() As String
            Get
                Return ResourceManager.GetString("シクロピロクスオラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａ() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａＳＲ() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａクリーム() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａゲル() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａテープ() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａパップ() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａローション() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクＮａ点眼() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクＮａ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクエタルヒアルロン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクエタルヒアルロン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクナトリウム() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクナトリウムＳＲ() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクナトリウムＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクナトリウムクリーム() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクナトリウムクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクナトリウムテープ() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクナトリウムテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクナトリウム坐剤() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクナトリウム坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナクナトリウム注腸() As String
            Get
                Return ResourceManager.GetString("ジクロフェナクナトリウム注腸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロフェナック点眼() As String
            Get
                Return ResourceManager.GetString("ジクロフェナック点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロフェニル() As String
            Get
                Return ResourceManager.GetString("シクロフェニル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロペントラート塩酸塩() As String
            Get
                Return ResourceManager.GetString("シクロペントラート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロホスファミド() As String
            Get
                Return ResourceManager.GetString("シクロホスファミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロホスファミド三角() As String
            Get
                Return ResourceManager.GetString("シクロホスファミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクロホスファミド水和物三角() As String
            Get
                Return ResourceManager.GetString("シクロホスファミド水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジクロロ酢酸ジイソプロピルアミン() As String
            Get
                Return ResourceManager.GetString("ジクロロ酢酸ジイソプロピルアミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シクンシトウ四君子湯() As String
            Get
                Return ResourceManager.GetString("シクンシトウ四君子湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジゴキシン() As String
            Get
                Return ResourceManager.GetString("ジゴキシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジゴキシンＫＹ() As String
            Get
                Return ResourceManager.GetString("ジゴキシンＫＹ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジゴシン() As String
            Get
                Return ResourceManager.GetString("ジゴシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジゴシン注() As String
            Get
                Return ResourceManager.GetString("ジゴシン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジコッピ地骨皮() As String
            Get
                Return ResourceManager.GetString("ジコッピ地骨皮", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジゴハン() As String
            Get
                Return ResourceManager.GetString("ジゴハン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シコン紫根() As String
            Get
                Return ResourceManager.GetString("シコン紫根", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジサイクロミン塩酸塩乾燥水酸化アルミニウム() As String
            Get
                Return ResourceManager.GetString("ジサイクロミン塩酸塩乾燥水酸化アルミニウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シシハクヒトウ梔子柏皮湯() As String
            Get
                Return ResourceManager.GetString("シシハクヒトウ梔子柏皮湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シスエースＴ() As String
            Get
                Return ResourceManager.GetString("シスエースＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シスカルボン() As String
            Get
                Return ResourceManager.GetString("シスカルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シスダイン() As String
            Get
                Return ResourceManager.GetString("シスダイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シスタドロップス点眼() As String
            Get
                Return ResourceManager.GetString("シスタドロップス点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスチグミン臭化物() As String
            Get
                Return ResourceManager.GetString("ジスチグミン臭化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property システアミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("システアミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property システアミン酒石酸塩() As String
            Get
                Return ResourceManager.GetString("システアミン酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジステリンク() As String
            Get
                Return ResourceManager.GetString("ジステリンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスバル() As String
            Get
                Return ResourceManager.GetString("ジスバル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シスプラチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("シスプラチン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスプロチン() As String
            Get
                Return ResourceManager.GetString("ジスプロチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスルフィラム() As String
            Get
                Return ResourceManager.GetString("ジスルフィラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シスレコン() As String
            Get
                Return ResourceManager.GetString("シスレコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シズレミン点眼() As String
            Get
                Return ResourceManager.GetString("シズレミン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスロマック() As String
            Get
                Return ResourceManager.GetString("ジスロマック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスロマック点滴静注() As String
            Get
                Return ResourceManager.GetString("ジスロマック点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジスロン() As String
            Get
                Return ResourceManager.GetString("ジスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジセタミン() As String
            Get
                Return ResourceManager.GetString("ジセタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジセチアミン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ジセチアミン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジセレカ() As String
            Get
                Return ResourceManager.GetString("ジセレカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジソピラミド() As String
            Get
                Return ResourceManager.GetString("ジソピラミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジソピラミドリン酸塩() As String
            Get
                Return ResourceManager.GetString("ジソピラミドリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジソピラン() As String
            Get
                Return ResourceManager.GetString("ジソピラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジソペイン() As String
            Get
                Return ResourceManager.GetString("ジソペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シダキュアスギ花粉舌下錠() As String
            Get
                Return ResourceManager.GetString("シダキュアスギ花粉舌下錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタグリプチンリン酸塩水和物() As String
            Get
                Return ResourceManager.GetString("シタグリプチンリン酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シダトレンスギ花粉舌下液() As String
            Get
                Return ResourceManager.GetString("シダトレンスギ花粉舌下液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタネストオクタプレシン() As String
            Get
                Return ResourceManager.GetString("シタネストオクタプレシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジダノシン() As String
            Get
                Return ResourceManager.GetString("ジダノシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタフロキサシン() As String
            Get
                Return ResourceManager.GetString("シタフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタフロキサシン水和物() As String
            Get
                Return ResourceManager.GetString("シタフロキサシン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタラビンオクホスファート三角() As String
            Get
                Return ResourceManager.GetString("シタラビンオクホスファート三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタラビンオクホスファート水和物三角() As String
            Get
                Return ResourceManager.GetString("シタラビンオクホスファート水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シタラビン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("シタラビン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シチコリン注() As String
            Get
                Return ResourceManager.GetString("シチコリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シチモツコウカトウ七物降下湯() As String
            Get
                Return ResourceManager.GetString("シチモツコウカトウ七物降下湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シツリシ蒺藜子() As String
            Get
                Return ResourceManager.GetString("シツリシ蒺藜子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジドブジン() As String
            Get
                Return ResourceManager.GetString("ジドブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジドブジンラミブジン() As String
            Get
                Return ResourceManager.GetString("ジドブジンラミブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジトリペンタートカル静注() As String
            Get
                Return ResourceManager.GetString("ジトリペンタートカル静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジドレンテープ() As String
            Get
                Return ResourceManager.GetString("ジドレンテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジドロゲステロン() As String
            Get
                Return ResourceManager.GetString("ジドロゲステロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シナール配合() As String
            Get
                Return ResourceManager.GetString("シナール配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シナカルセト塩酸塩() As String
            Get
                Return ResourceManager.GetString("シナカルセト塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シナカルセト塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("シナカルセト塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シナジス筋注() As String
            Get
                Return ResourceManager.GetString("シナジス筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シナロング() As String
            Get
                Return ResourceManager.GetString("シナロング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジニイズ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ジニイズ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジヌツキシマブ三角() As String
            Get
                Return ResourceManager.GetString("ジヌツキシマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シノキサシン() As String
            Get
                Return ResourceManager.GetString("シノキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジノプロストン() As String
            Get
                Return ResourceManager.GetString("ジノプロストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジノプロスト注() As String
            Get
                Return ResourceManager.GetString("ジノプロスト注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シパグルコシダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("シパグルコシダーゼアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シバスタン() As String
            Get
                Return ResourceManager.GetString("シバスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シパビバルト() As String
            Get
                Return ResourceManager.GetString("シパビバルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジビイ静注() As String
            Get
                Return ResourceManager.GetString("ジビイ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジヒデルゴット() As String
            Get
                Return ResourceManager.GetString("ジヒデルゴット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジヒドロエルゴタミンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ジヒドロエルゴタミンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジヒドロエルゴトキシンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ジヒドロエルゴトキシンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジヒドロコデインリン酸塩() As String
            Get
                Return ResourceManager.GetString("ジヒドロコデインリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジピベフリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ジピベフリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジピラモール() As String
            Get
                Return ResourceManager.GetString("ジピラモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジピリダモール() As String
            Get
                Return ResourceManager.GetString("ジピリダモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジピリダモール静注() As String
            Get
                Return ResourceManager.GetString("ジピリダモール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジファミラスト() As String
            Get
                Return ResourceManager.GetString("ジファミラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェニドール塩酸塩() As String
            Get
                Return ResourceManager.GetString("ジフェニドール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェニドリン() As String
            Get
                Return ResourceManager.GetString("ジフェニドリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェリケファリン酢酸塩() As String
            Get
                Return ResourceManager.GetString("ジフェリケファリン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェンヒドラミンクリーム() As String
            Get
                Return ResourceManager.GetString("ジフェンヒドラミンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェンヒドラミンジプロフィリン() As String
            Get
                Return ResourceManager.GetString("ジフェンヒドラミンジプロフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェンヒドラミンラウリル硫酸塩() As String
            Get
                Return ResourceManager.GetString("ジフェンヒドラミンラウリル硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェンヒドラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ジフェンヒドラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフェンヒドラミン塩酸塩臭化カルシウム() As String
            Get
                Return ResourceManager.GetString("ジフェンヒドラミン塩酸塩臭化カルシウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフォルタ注三角() As String
            Get
                Return ResourceManager.GetString("ジフォルタ注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジブカルソー注() As String
            Get
                Return ResourceManager.GetString("ジブカルソー注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプキサノン() As String
            Get
                Return ResourceManager.GetString("シプキサノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプセロン() As String
            Get
                Return ResourceManager.GetString("シプセロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフテリアトキソイド() As String
            Get
                Return ResourceManager.GetString("ジフテリアトキソイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフテリアトキソイド破傷風トキソイド() As String
            Get
                Return ResourceManager.GetString("ジフテリアトキソイド破傷風トキソイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフテリア抗毒素() As String
            Get
                Return ResourceManager.GetString("ジフテリア抗毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフトキ() As String
            Get
                Return ResourceManager.GetString("ジフトキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シフナール() As String
            Get
                Return ResourceManager.GetString("シフナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフラールクリーム() As String
            Get
                Return ResourceManager.GetString("ジフラールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフラール軟膏() As String
            Get
                Return ResourceManager.GetString("ジフラール軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフルカン() As String
            Get
                Return ResourceManager.GetString("ジフルカン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフルカン静注() As String
            Get
                Return ResourceManager.GetString("ジフルカン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフルコルトロン吉草酸エステル() As String
            Get
                Return ResourceManager.GetString("ジフルコルトロン吉草酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフルコルトロン吉草酸リドカイン() As String
            Get
                Return ResourceManager.GetString("ジフルコルトロン吉草酸リドカイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフルプレドナート() As String
            Get
                Return ResourceManager.GetString("ジフルプレドナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフルプレドナート軟膏() As String
            Get
                Return ResourceManager.GetString("ジフルプレドナート軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジプレキサ() As String
            Get
                Return ResourceManager.GetString("ジプレキサ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジプレキサザイディス() As String
            Get
                Return ResourceManager.GetString("ジプレキサザイディス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジプレキサ筋注用() As String
            Get
                Return ResourceManager.GetString("ジプレキサ筋注用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプロキサン() As String
            Get
                Return ResourceManager.GetString("シプロキサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプロキサン注() As String
            Get
                Return ResourceManager.GetString("シプロキサン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シフロキノン() As String
            Get
                Return ResourceManager.GetString("シフロキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジプロピオン酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("ジプロピオン酸ベタメタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジプロフィリン() As String
            Get
                Return ResourceManager.GetString("ジプロフィリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジプロフィリン注() As String
            Get
                Return ResourceManager.GetString("ジプロフィリン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプロフロキサシン() As String
            Get
                Return ResourceManager.GetString("シプロフロキサシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプロフロキサシン点滴静注() As String
            Get
                Return ResourceManager.GetString("シプロフロキサシン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプロヘプタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("シプロヘプタジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シプロヘプタジン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("シプロヘプタジン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフロラゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("ジフロラゾン酢酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフロラゾン酢酸エステルクリーム() As String
            Get
                Return ResourceManager.GetString("ジフロラゾン酢酸エステルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジフロラゾン酢酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("ジフロラゾン酢酸エステル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジベカシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("ジベカシン硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベクトロ() As String
            Get
                Return ResourceManager.GetString("シベクトロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベクトロ点滴静注() As String
            Get
                Return ResourceManager.GetString("シベクトロ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジベトス() As String
            Get
                Return ResourceManager.GetString("ジベトス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベノール() As String
            Get
                Return ResourceManager.GetString("シベノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベノール静注() As String
            Get
                Return ResourceManager.GetString("シベノール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベノジール() As String
            Get
                Return ResourceManager.GetString("シベノジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベレスタットNa点滴静注() As String
            Get
                Return ResourceManager.GetString("シベレスタットNa点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベレスタットナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("シベレスタットナトリウム点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジベンザック() As String
            Get
                Return ResourceManager.GetString("ジベンザック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シベンゾリンコハク酸塩() As String
            Get
                Return ResourceManager.GetString("シベンゾリンコハク酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シポニモド() As String
            Get
                Return ResourceManager.GetString("シポニモド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シマロンクリーム() As String
            Get
                Return ResourceManager.GetString("シマロンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シマロンゲル() As String
            Get
                Return ResourceManager.GetString("シマロンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シマロン軟膏() As String
            Get
                Return ResourceManager.GetString("シマロン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シムジア皮下注() As String
            Get
                Return ResourceManager.GetString("シムジア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジムソ膀胱内注入液() As String
            Get
                Return ResourceManager.GetString("ジムソ膀胱内注入液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シムツーザ配合() As String
            Get
                Return ResourceManager.GetString("シムツーザ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シムビコートタービュヘイラー吸入() As String
            Get
                Return ResourceManager.GetString("シムビコートタービュヘイラー吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シムレクト静注() As String
            Get
                Return ResourceManager.GetString("シムレクト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジムロスト() As String
            Get
                Return ResourceManager.GetString("ジムロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメチコン() As String
            Get
                Return ResourceManager.GetString("ジメチコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シメチジン() As String
            Get
                Return ResourceManager.GetString("シメチジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シメチジン注() As String
            Get
                Return ResourceManager.GetString("シメチジン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シメチパール() As String
            Get
                Return ResourceManager.GetString("シメチパール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シメチラン() As String
            Get
                Return ResourceManager.GetString("シメチラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメチルイソプロピルアズレン() As String
            Get
                Return ResourceManager.GetString("ジメチルイソプロピルアズレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメチルスルホキシド() As String
            Get
                Return ResourceManager.GetString("ジメチルスルホキシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメトチアジンメシル酸塩() As String
            Get
                Return ResourceManager.GetString("ジメトチアジンメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメトックス() As String
            Get
                Return ResourceManager.GetString("ジメトックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シメトリド無水カフェイン() As String
            Get
                Return ResourceManager.GetString("シメトリド無水カフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シメプレビルナトリウム() As String
            Get
                Return ResourceManager.GetString("シメプレビルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメモルファンリン酸塩() As String
            Get
                Return ResourceManager.GetString("ジメモルファンリン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメモルミン() As String
            Get
                Return ResourceManager.GetString("ジメモルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメリン() As String
            Get
                Return ResourceManager.GetString("ジメリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメルカプロール() As String
            Get
                Return ResourceManager.GetString("ジメルカプロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメンシー配合() As String
            Get
                Return ResourceManager.GetString("ジメンシー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジメンヒドリナート() As String
            Get
                Return ResourceManager.GetString("ジメンヒドリナート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シモクトコグアルファ() As String
            Get
                Return ResourceManager.GetString("シモクトコグアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シモツトウ四物湯() As String
            Get
                Return ResourceManager.GetString("シモツトウ四物湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジモルホラミン() As String
            Get
                Return ResourceManager.GetString("ジモルホラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャイパーカ三角() As String
            Get
                Return ResourceManager.GetString("ジャイパーカ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャカビ三角() As String
            Get
                Return ResourceManager.GetString("ジャカビ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャカンゾウトウ炙甘草湯() As String
            Get
                Return ResourceManager.GetString("シャカンゾウトウ炙甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャカンゾウ炙甘草() As String
            Get
                Return ResourceManager.GetString("シャカンゾウ炙甘草", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャクスタピッド() As String
            Get
                Return ResourceManager.GetString("ジャクスタピッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャクヤクカンゾウトウ芍薬甘草湯() As String
            Get
                Return ResourceManager.GetString("シャクヤクカンゾウトウ芍薬甘草湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャクヤクカンゾウブシトウ芍薬甘草附子湯() As String
            Get
                Return ResourceManager.GetString("シャクヤクカンゾウブシトウ芍薬甘草附子湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャクヤク芍薬() As String
            Get
                Return ResourceManager.GetString("シャクヤク芍薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジャスケイド() As String
            Get
                Return ResourceManager.GetString("ジャスケイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャゼンシ車前子() As String
            Get
                Return ResourceManager.GetString("シャゼンシ車前子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シャゼンソウ() As String
            Get
                Return ResourceManager.GetString("シャゼンソウ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
