Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  エンペラシン配合 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property エンペラシン配合() As String
            Get
                Return ResourceManager.GetString("エンペラシン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  エンボイ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property エンボイ() As String
            Get
                Return ResourceManager.GetString("エンボイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  エンホルツマブベドチン三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property エンホルツマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("エンホルツマブベドチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  エンリゾ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property エンリゾ() As String
            Get
                Return ResourceManager.GetString("エンリゾ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  エンレスト に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property エンレスト() As String
            Get
                Return ResourceManager.GetString("エンレスト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オイグルコン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オイグルコン() As String
            Get
                Return ResourceManager.GetString("オイグルコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オイテンシン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オイテンシン() As String
            Get
                Return ResourceManager.GetString("オイテンシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オイラゾンクリーム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オイラゾンクリーム() As String
            Get
                Return ResourceManager.GetString("オイラゾンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オイラックスＨクリーム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オイラックスＨクリーム() As String
            Get
                Return ResourceManager.GetString("オイラックスＨクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オイラックスクリーム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オイラックスクリーム() As String
            Get
                Return ResourceManager.GetString("オイラックスクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウギケンチュウトウ黄耆建中湯 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウギケンチュウトウ黄耆建中湯() As String
            Get
                Return ResourceManager.GetString("オウギケンチュウトウ黄耆建中湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウギ黄耆 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウギ黄耆() As String
            Get
                Return ResourceManager.GetString("オウギ黄耆", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウゴントウ黄芩湯 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウゴントウ黄芩湯() As String
            Get
                Return ResourceManager.GetString("オウゴントウ黄芩湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウゴン黄芩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウゴン黄芩() As String
            Get
                Return ResourceManager.GetString("オウゴン黄芩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウバク黄柏 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウバク黄柏() As String
            Get
                Return ResourceManager.GetString("オウバク黄柏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウヒ桜皮 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウヒ桜皮() As String
            Get
                Return ResourceManager.GetString("オウヒ桜皮", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウレンゲドクトウ黄連解毒湯 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウレンゲドクトウ黄連解毒湯() As String
            Get
                Return ResourceManager.GetString("オウレンゲドクトウ黄連解毒湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウレントウ黄連湯 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウレントウ黄連湯() As String
            Get
                Return ResourceManager.GetString("オウレントウ黄連湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オウレン黄連 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オウレン黄連() As String
            Get
                Return ResourceManager.GetString("オウレン黄連", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーキシスタービュヘイラー に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーキシスタービュヘイラー() As String
            Get
                Return ResourceManager.GetString("オーキシスタービュヘイラー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーグメンチン配合 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーグメンチン配合() As String
            Get
                Return ResourceManager.GetString("オーグメンチン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オークル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オークル() As String
            Get
                Return ResourceManager.GetString("オークル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーソ７７７ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーソ７７７() As String
            Get
                Return ResourceManager.GetString("オーソ７７７", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーソＭ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーソＭ() As String
            Get
                Return ResourceManager.GetString("オーソＭ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オータイロ三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オータイロ三角() As String
            Get
                Return ResourceManager.GetString("オータイロ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーツカMV注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーツカMV注() As String
            Get
                Return ResourceManager.GetString("オーツカMV注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーネスＮ配合顆粒 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーネスＮ配合顆粒() As String
            Get
                Return ResourceManager.GetString("オーネスＮ配合顆粒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーネスＳＰ配合カプセル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーネスＳＰ配合カプセル() As String
            Get
                Return ResourceManager.GetString("オーネスＳＰ配合カプセル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーネスＳＴ配合錠 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーネスＳＴ配合錠() As String
            Get
                Return ResourceManager.GetString("オーネスＳＴ配合錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーネスＳＺ配合 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーネスＳＺ配合() As String
            Get
                Return ResourceManager.GetString("オーネスＳＺ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーネスミン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーネスミン() As String
            Get
                Return ResourceManager.GetString("オーネスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーハラキシン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーハラキシン() As String
            Get
                Return ResourceManager.GetString("オーハラキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーハラキシン点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーハラキシン点眼() As String
            Get
                Return ResourceManager.GetString("オーハラキシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーファディン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーファディン() As String
            Get
                Return ResourceManager.GetString("オーファディン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーラップ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーラップ() As String
            Get
                Return ResourceManager.GetString("オーラップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーラノフィン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーラノフィン() As String
            Get
                Return ResourceManager.GetString("オーラノフィン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーラ注歯科用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーラ注歯科用() As String
            Get
                Return ResourceManager.GetString("オーラ注歯科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オールパールン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オールパールン() As String
            Get
                Return ResourceManager.GetString("オールパールン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーレキシン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーレキシン() As String
            Get
                Return ResourceManager.GetString("オーレキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オーロライド に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オーロライド() As String
            Get
                Return ResourceManager.GetString("オーロライド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキコナール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキコナール() As String
            Get
                Return ResourceManager.GetString("オキコナール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサゾラム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサゾラム() As String
            Get
                Return ResourceManager.GetString("オキサゾラム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサテクト に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサテクト() As String
            Get
                Return ResourceManager.GetString("オキサテクト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサトーワ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサトーワ() As String
            Get
                Return ResourceManager.GetString("オキサトーワ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサトミド に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサトミド() As String
            Get
                Return ResourceManager.GetString("オキサトミド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサプロジン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサプロジン() As String
            Get
                Return ResourceManager.GetString("オキサプロジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサリプラチン点滴静注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサリプラチン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("オキサリプラチン点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサロールローション に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサロールローション() As String
            Get
                Return ResourceManager.GetString("オキサロールローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサロール注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサロール注() As String
            Get
                Return ResourceManager.GetString("オキサロール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキサロール軟膏 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキサロール軟膏() As String
            Get
                Return ResourceManager.GetString("オキサロール軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコドン三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコドン三角() As String
            Get
                Return ResourceManager.GetString("オキシコドン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコドン塩酸塩三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコドン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("オキシコドン塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコドン塩酸塩水和物三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコドン塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("オキシコドン塩酸塩水和物三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコドン注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコドン注三角() As String
            Get
                Return ResourceManager.GetString("オキシコドン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコナゾール硝酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("オキシコナゾール硝酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコナゾール硝酸塩膣錠 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコナゾール硝酸塩膣錠() As String
            Get
                Return ResourceManager.GetString("オキシコナゾール硝酸塩膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシコンチン三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシコンチン三角() As String
            Get
                Return ResourceManager.GetString("オキシコンチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシテトラコーン歯科用挿入剤 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシテトラコーン歯科用挿入剤() As String
            Get
                Return ResourceManager.GetString("オキシテトラコーン歯科用挿入剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシテトラサイクリン塩酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシテトラサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("オキシテトラサイクリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシテトラサイクリン塩酸塩ヒドロコルチゾン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシテトラサイクリン塩酸塩ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("オキシテトラサイクリン塩酸塩ヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシトシン注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシトシン注() As String
            Get
                Return ResourceManager.GetString("オキシトシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシトロピウム臭化物 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシトロピウム臭化物() As String
            Get
                Return ResourceManager.GetString("オキシトロピウム臭化物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシブチニン塩酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシブチニン塩酸塩() As String
            Get
                Return ResourceManager.GetString("オキシブチニン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシブプロカイン塩酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシブプロカイン塩酸塩() As String
            Get
                Return ResourceManager.GetString("オキシブプロカイン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシブプロカイン塩酸塩ミニムス点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシブプロカイン塩酸塩ミニムス点眼() As String
            Get
                Return ResourceManager.GetString("オキシブプロカイン塩酸塩ミニムス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシブプロカイン塩酸塩点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシブプロカイン塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("オキシブプロカイン塩酸塩点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシペルチン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシペルチン() As String
            Get
                Return ResourceManager.GetString("オキシペルチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシメタゾリン塩酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシメタゾリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("オキシメタゾリン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキシメテバノール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキシメテバノール() As String
            Get
                Return ResourceManager.GetString("オキシメテバノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキセサゼイン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキセサゼイン() As String
            Get
                Return ResourceManager.GetString("オキセサゼイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキナゾールクリーム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキナゾールクリーム() As String
            Get
                Return ResourceManager.GetString("オキナゾールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキナゾール外用液 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキナゾール外用液() As String
            Get
                Return ResourceManager.GetString("オキナゾール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキナゾール膣錠 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキナゾール膣錠() As String
            Get
                Return ResourceManager.GetString("オキナゾール膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキネスジン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキネスジン() As String
            Get
                Return ResourceManager.GetString("オキネスジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキノーム三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキノーム三角() As String
            Get
                Return ResourceManager.GetString("オキノーム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキファスト注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキファスト注三角() As String
            Get
                Return ResourceManager.GetString("オキファスト注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキミナス に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキミナス() As String
            Get
                Return ResourceManager.GetString("オキミナス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オキロット に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オキロット() As String
            Get
                Return ResourceManager.GetString("オキロット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オクソラレン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オクソラレン() As String
            Get
                Return ResourceManager.GetString("オクソラレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オクトコグベータ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オクトコグベータ() As String
            Get
                Return ResourceManager.GetString("オクトコグベータ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オクトチアミン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オクトチアミン() As String
            Get
                Return ResourceManager.GetString("オクトチアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オクトレオチド皮下注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オクトレオチド皮下注三角() As String
            Get
                Return ResourceManager.GetString("オクトレオチド皮下注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オクトレオチド酢酸塩皮下注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オクトレオチド酢酸塩皮下注三角() As String
            Get
                Return ResourceManager.GetString("オクトレオチド酢酸塩皮下注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オザグレル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オザグレル() As String
            Get
                Return ResourceManager.GetString("オザグレル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オザグレルNa静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オザグレルNa静注() As String
            Get
                Return ResourceManager.GetString("オザグレルNa静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オザグレルナトリウム点滴静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オザグレルナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("オザグレルナトリウム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オザグレル塩酸水和物 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オザグレル塩酸水和物() As String
            Get
                Return ResourceManager.GetString("オザグレル塩酸水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オザニモド塩酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オザニモド塩酸塩() As String
            Get
                Return ResourceManager.GetString("オザニモド塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オシアット に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オシアット() As String
            Get
                Return ResourceManager.GetString("オシアット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オシメルチニブメシル酸塩三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オシメルチニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("オシメルチニブメシル酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オシロドロスタットリン酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オシロドロスタットリン酸塩() As String
            Get
                Return ResourceManager.GetString("オシロドロスタットリン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オスタバロ皮下注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オスタバロ皮下注() As String
            Get
                Return ResourceManager.GetString("オスタバロ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オステラック に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オステラック() As String
            Get
                Return ResourceManager.GetString("オステラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オステン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オステン() As String
            Get
                Return ResourceManager.GetString("オステン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オスノン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オスノン() As String
            Get
                Return ResourceManager.GetString("オスノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オスバン消毒 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オスバン消毒() As String
            Get
                Return ResourceManager.GetString("オスバン消毒", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オスペイン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オスペイン() As String
            Get
                Return ResourceManager.GetString("オスペイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オスポロット に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オスポロット() As String
            Get
                Return ResourceManager.GetString("オスポロット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オゼックス に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オゼックス() As String
            Get
                Return ResourceManager.GetString("オゼックス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オゼックス点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オゼックス点眼() As String
            Get
                Return ResourceManager.GetString("オゼックス点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オゼノキサシン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オゼノキサシン() As String
            Get
                Return ResourceManager.GetString("オゼノキサシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オセファジン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オセファジン() As String
            Get
                Return ResourceManager.GetString("オセファジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オセルタミビル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オセルタミビル() As String
            Get
                Return ResourceManager.GetString("オセルタミビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オセルタミビルリン酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オセルタミビルリン酸塩() As String
            Get
                Return ResourceManager.GetString("オセルタミビルリン酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オゼンピック皮下注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オゼンピック皮下注() As String
            Get
                Return ResourceManager.GetString("オゼンピック皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オゾラリズマブ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オゾラリズマブ() As String
            Get
                Return ResourceManager.GetString("オゾラリズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オダイン三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オダイン三角() As String
            Get
                Return ResourceManager.GetString("オダイン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オタノール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オタノール() As String
            Get
                Return ResourceManager.GetString("オタノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オダノン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オダノン() As String
            Get
                Return ResourceManager.GetString("オダノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  おたふくかぜワクチン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property おたふくかぜワクチン() As String
            Get
                Return ResourceManager.GetString("おたふくかぜワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オツジトウ乙字湯 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オツジトウ乙字湯() As String
            Get
                Return ResourceManager.GetString("オツジトウ乙字湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オテズラ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オテズラ() As String
            Get
                Return ResourceManager.GetString("オテズラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オデビキシバット に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オデビキシバット() As String
            Get
                Return ResourceManager.GetString("オデビキシバット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オデフシィ配合 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オデフシィ配合() As String
            Get
                Return ResourceManager.GetString("オデフシィ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オドメール点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オドメール点眼() As String
            Get
                Return ResourceManager.GetString("オドメール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オドリック に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オドリック() As String
            Get
                Return ResourceManager.GetString("オドリック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オニバイド点滴静注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オニバイド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("オニバイド点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オノアクト点滴静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オノアクト点滴静注() As String
            Get
                Return ResourceManager.GetString("オノアクト点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オノン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オノン() As String
            Get
                Return ResourceManager.GetString("オノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オパイリン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オパイリン() As String
            Get
                Return ResourceManager.GetString("オパイリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オパフェルミン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オパフェルミン() As String
            Get
                Return ResourceManager.GetString("オパフェルミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オパプロスモン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オパプロスモン() As String
            Get
                Return ResourceManager.GetString("オパプロスモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オパルモン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オパルモン() As String
            Get
                Return ResourceManager.GetString("オパルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オピカポン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オピカポン() As String
            Get
                Return ResourceManager.GetString("オピカポン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オビザー静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オビザー静注() As String
            Get
                Return ResourceManager.GetString("オビザー静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オピセゾールＡ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オピセゾールＡ() As String
            Get
                Return ResourceManager.GetString("オピセゾールＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オピセゾールコデイン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オピセゾールコデイン() As String
            Get
                Return ResourceManager.GetString("オピセゾールコデイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オビソート注射用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オビソート注射用() As String
            Get
                Return ResourceManager.GetString("オビソート注射用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オビドレル皮下注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オビドレル皮下注() As String
            Get
                Return ResourceManager.GetString("オビドレル皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オビヌツズマブ三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オビヌツズマブ三角() As String
            Get
                Return ResourceManager.GetString("オビヌツズマブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オファコル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オファコル() As String
            Get
                Return ResourceManager.GetString("オファコル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オファツムマブ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オファツムマブ() As String
            Get
                Return ResourceManager.GetString("オファツムマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オプール点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オプール点眼() As String
            Get
                Return ResourceManager.GetString("オプール点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフェブ三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフェブ三角() As String
            Get
                Return ResourceManager.GetString("オフェブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフサチンクＴ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフサチンクＴ() As String
            Get
                Return ResourceManager.GetString("オフサチンクＴ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフサリンＰ点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフサリンＰ点眼() As String
            Get
                Return ResourceManager.GetString("オフサリンＰ点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフサロン点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフサロン点眼() As String
            Get
                Return ResourceManager.GetString("オフサロン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オプジーボ点滴静注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オプジーボ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("オプジーボ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オプスミット に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オプスミット() As String
            Get
                Return ResourceManager.GetString("オプスミット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オプソ内服液三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オプソ内服液三角() As String
            Get
                Return ResourceManager.GetString("オプソ内服液三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフタルギー点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフタルギー点眼() As String
            Get
                Return ResourceManager.GetString("オフタルギー点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフタルムＫ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフタルムＫ() As String
            Get
                Return ResourceManager.GetString("オフタルムＫ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフタルムＫ配合 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフタルムＫ配合() As String
            Get
                Return ResourceManager.GetString("オフタルムＫ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オプチラン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オプチラン() As String
            Get
                Return ResourceManager.GetString("オプチラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフテクター点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフテクター点眼() As String
            Get
                Return ResourceManager.GetString("オフテクター点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフビット に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフビット() As String
            Get
                Return ResourceManager.GetString("オフビット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オプフォルダ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オプフォルダ() As String
            Get
                Return ResourceManager.GetString("オプフォルダ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフミック点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフミック点眼() As String
            Get
                Return ResourceManager.GetString("オフミック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オブランゼ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オブランゼ() As String
            Get
                Return ResourceManager.GetString("オブランゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキサシン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキサシン() As String
            Get
                Return ResourceManager.GetString("オフロキサシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキサシン点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキサシン点眼() As String
            Get
                Return ResourceManager.GetString("オフロキサシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキサシン眼軟膏 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキサシン眼軟膏() As String
            Get
                Return ResourceManager.GetString("オフロキサシン眼軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキサシン耳科用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキサシン耳科用() As String
            Get
                Return ResourceManager.GetString("オフロキサシン耳科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキサット点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキサット点眼() As String
            Get
                Return ResourceManager.GetString("オフロキサット点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキシン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキシン() As String
            Get
                Return ResourceManager.GetString("オフロキシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキシン点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキシン点眼() As String
            Get
                Return ResourceManager.GetString("オフロキシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オフロキシン眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オフロキシン眼() As String
            Get
                Return ResourceManager.GetString("オフロキシン眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オペアミン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オペアミン() As String
            Get
                Return ResourceManager.GetString("オペアミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オペタール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オペタール() As String
            Get
                Return ResourceManager.GetString("オペタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オペプリム三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オペプリム三角() As String
            Get
                Return ResourceManager.GetString("オペプリム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オマリグリプチン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オマリグリプチン() As String
            Get
                Return ResourceManager.GetString("オマリグリプチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オマリズマブ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オマリズマブ() As String
            Get
                Return ResourceManager.GetString("オマリズマブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オマリズマブBS皮下注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オマリズマブBS皮下注() As String
            Get
                Return ResourceManager.GetString("オマリズマブBS皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オミデネパグイソプロピル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オミデネパグイソプロピル() As String
            Get
                Return ResourceManager.GetString("オミデネパグイソプロピル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オムジャラ三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オムジャラ三角() As String
            Get
                Return ResourceManager.GetString("オムジャラ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オムビタスビル水和物パリタプレビル水和物リトナビル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オムビタスビル水和物パリタプレビル水和物リトナビル() As String
            Get
                Return ResourceManager.GetString("オムビタスビル水和物パリタプレビル水和物リトナビル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメガ３脂肪酸エチル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメガ３脂肪酸エチル() As String
            Get
                Return ResourceManager.GetString("オメガ３脂肪酸エチル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメガシン点滴用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメガシン点滴用() As String
            Get
                Return ResourceManager.GetString("オメガシン点滴用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメプトロール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメプトロール() As String
            Get
                Return ResourceManager.GetString("オメプトロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメプラール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメプラール() As String
            Get
                Return ResourceManager.GetString("オメプラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメプラゾール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメプラゾール() As String
            Get
                Return ResourceManager.GetString("オメプラゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメプラゾール注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメプラゾール注() As String
            Get
                Return ResourceManager.GetString("オメプラゾール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメプラゾン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメプラゾン() As String
            Get
                Return ResourceManager.GetString("オメプラゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメプロトン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメプロトン() As String
            Get
                Return ResourceManager.GetString("オメプロトン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オメラップ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オメラップ() As String
            Get
                Return ResourceManager.GetString("オメラップ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラスポア に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラスポア() As String
            Get
                Return ResourceManager.GetString("オラスポア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラセフ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラセフ() As String
            Get
                Return ResourceManager.GetString("オラセフ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラデオ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラデオ() As String
            Get
                Return ResourceManager.GetString("オラデオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラドールトローチ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラドールトローチ() As String
            Get
                Return ResourceManager.GetString("オラドールトローチ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラパリブ三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラパリブ三角() As String
            Get
                Return ResourceManager.GetString("オラパリブ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラビ口腔用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラビ口腔用() As String
            Get
                Return ResourceManager.GetString("オラビ口腔用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オラペネム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オラペネム() As String
            Get
                Return ResourceManager.GetString("オラペネム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オランザピン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オランザピン() As String
            Get
                Return ResourceManager.GetString("オランザピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オリザチーム に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オリザチーム() As String
            Get
                Return ResourceManager.GetString("オリザチーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オリピス内服 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オリピス内服() As String
            Get
                Return ResourceManager.GetString("オリピス内服", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オリフェン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オリフェン() As String
            Get
                Return ResourceManager.GetString("オリフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オリプダーゼアルファ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オリプダーゼアルファ() As String
            Get
                Return ResourceManager.GetString("オリプダーゼアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オリベート に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オリベート() As String
            Get
                Return ResourceManager.GetString("オリベート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルガドロン注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルガドロン注() As String
            Get
                Return ResourceManager.GetString("オルガドロン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルガドロン点眼点耳点鼻 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルガドロン点眼点耳点鼻() As String
            Get
                Return ResourceManager.GetString("オルガドロン点眼点耳点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルカビット点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルカビット点眼() As String
            Get
                Return ResourceManager.GetString("オルカビット点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルガラン静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルガラン静注() As String
            Get
                Return ResourceManager.GetString("オルガラン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルカロール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルカロール() As String
            Get
                Return ResourceManager.GetString("オルカロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルケディア に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルケディア() As String
            Get
                Return ResourceManager.GetString("オルケディア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルセノン軟膏 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルセノン軟膏() As String
            Get
                Return ResourceManager.GetString("オルセノン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルダミン注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルダミン注() As String
            Get
                Return ResourceManager.GetString("オルダミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルヂス に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルヂス() As String
            Get
                Return ResourceManager.GetString("オルヂス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルツビーオ静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルツビーオ静注() As String
            Get
                Return ResourceManager.GetString("オルツビーオ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルテクサー口腔用軟膏 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルテクサー口腔用軟膏() As String
            Get
                Return ResourceManager.GetString("オルテクサー口腔用軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルドレブ点滴静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルドレブ点滴静注() As String
            Get
                Return ResourceManager.GetString("オルドレブ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルプリノン塩酸塩水和物 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルプリノン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("オルプリノン塩酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルプロリクス静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルプロリクス静注() As String
            Get
                Return ResourceManager.GetString("オルプロリクス静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルベスコインヘラー吸入用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルベスコインヘラー吸入用() As String
            Get
                Return ResourceManager.GetString("オルベスコインヘラー吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルミエント に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルミエント() As String
            Get
                Return ResourceManager.GetString("オルミエント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルメサルタン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルメサルタン() As String
            Get
                Return ResourceManager.GetString("オルメサルタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルメサルタンメドキソミル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルメサルタンメドキソミル() As String
            Get
                Return ResourceManager.GetString("オルメサルタンメドキソミル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルメサルタンメドキソミルアゼルニジピン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルメサルタンメドキソミルアゼルニジピン() As String
            Get
                Return ResourceManager.GetString("オルメサルタンメドキソミルアゼルニジピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルメテック に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルメテック() As String
            Get
                Return ResourceManager.GetString("オルメテック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オルル に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オルル() As String
            Get
                Return ResourceManager.GetString("オルル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オレンシア注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オレンシア注() As String
            Get
                Return ResourceManager.GetString("オレンシア注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オロサルジン に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オロサルジン() As String
            Get
                Return ResourceManager.GetString("オロサルジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オロナイン外用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オロナイン外用() As String
            Get
                Return ResourceManager.GetString("オロナイン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オロパタジン塩酸塩 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オロパタジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("オロパタジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オロパタジン点眼 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オロパタジン点眼() As String
            Get
                Return ResourceManager.GetString("オロパタジン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オロロックス内服 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オロロックス内服() As String
            Get
                Return ResourceManager.GetString("オロロックス内服", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンキャスパー点滴静注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンキャスパー点滴静注三角() As String
            Get
                Return ResourceManager.GetString("オンキャスパー点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オングリザ に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オングリザ() As String
            Get
                Return ResourceManager.GetString("オングリザ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンコビン注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンコビン注三角() As String
            Get
                Return ResourceManager.GetString("オンコビン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンジェンティス に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンジェンティス() As String
            Get
                Return ResourceManager.GetString("オンジェンティス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンジ遠志 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンジ遠志() As String
            Get
                Return ResourceManager.GetString("オンジ遠志", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンダンセトロン三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンダンセトロン三角() As String
            Get
                Return ResourceManager.GetString("オンダンセトロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンダンセトロン塩酸塩水和物三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンダンセトロン塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("オンダンセトロン塩酸塩水和物三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンダンセトロン注三角 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンダンセトロン注三角() As String
            Get
                Return ResourceManager.GetString("オンダンセトロン注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンデキサ静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンデキサ静注() As String
            Get
                Return ResourceManager.GetString("オンデキサ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンパットロ点滴静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンパットロ点滴静注() As String
            Get
                Return ResourceManager.GetString("オンパットロ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンフルール に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンフルール() As String
            Get
                Return ResourceManager.GetString("オンフルール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンブレス吸入用 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンブレス吸入用() As String
            Get
                Return ResourceManager.GetString("オンブレス吸入用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンボー注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンボー注() As String
            Get
                Return ResourceManager.GetString("オンボー注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  オンボー点滴静注 に類似したローカライズされた文字列を返します。
        '''</summary>
        Friend ReadOnly Property オンボー点滴静注() As String
            Get
                Return ResourceManager.GetString("オンボー点滴静注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
