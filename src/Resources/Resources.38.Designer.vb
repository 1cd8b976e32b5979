Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        
        '''<summary>
        '''  ボアラクリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボアラクリーム() As String
            Get
                Return ResourceManager.GetString("ボアラクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボアラ軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボアラ軟膏() As String
            Get
                Return ResourceManager.GetString("ボアラ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボイダン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボイダン() As String
            Get
                Return ResourceManager.GetString("ボイダン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボイデヤ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボイデヤ() As String
            Get
                Return ResourceManager.GetString("ボイデヤ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボインリール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボインリール() As String
            Get
                Return ResourceManager.GetString("ボインリール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボウイオウギトウ防已黄耆湯 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボウイオウギトウ防已黄耆湯() As String
            Get
                Return ResourceManager.GetString("ボウイオウギトウ防已黄耆湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボウイ防己 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボウイ防己() As String
            Get
                Return ResourceManager.GetString("ボウイ防己", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボウフウツウセイサン防風通聖散 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボウフウツウセイサン防風通聖散() As String
            Get
                Return ResourceManager.GetString("ボウフウツウセイサン防風通聖散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボウフウ防風 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボウフウ防風() As String
            Get
                Return ResourceManager.GetString("ボウフウ防風", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホエスミン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホエスミン() As String
            Get
                Return ResourceManager.GetString("ホエスミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホエミゲル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホエミゲル() As String
            Get
                Return ResourceManager.GetString("ホエミゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポエルテン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポエルテン() As String
            Get
                Return ResourceManager.GetString("ポエルテン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポートラーザ点滴静注三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポートラーザ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ポートラーザ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホーネル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホーネル() As String
            Get
                Return ResourceManager.GetString("ホーネル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホーリット に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホーリット() As String
            Get
                Return ResourceManager.GetString("ホーリット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホーリン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホーリン() As String
            Get
                Return ResourceManager.GetString("ホーリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホーリンＶ膣錠 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホーリンＶ膣錠() As String
            Get
                Return ResourceManager.GetString("ホーリンＶ膣錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボカブリア に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボカブリア() As String
            Get
                Return ResourceManager.GetString("ボカブリア", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボキシロン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボキシロン() As String
            Get
                Return ResourceManager.GetString("ボキシロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボグシール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボグシール() As String
            Get
                Return ResourceManager.GetString("ボグシール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホグス配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホグス配合() As String
            Get
                Return ResourceManager.GetString("ホグス配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボクソク樸樕 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボクソク樸樕() As String
            Get
                Return ResourceManager.GetString("ボクソク樸樕", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホクナリン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホクナリン() As String
            Get
                Return ResourceManager.GetString("ホクナリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボグリダーゼ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボグリダーゼ() As String
            Get
                Return ResourceManager.GetString("ボグリダーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボグリボース に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボグリボース() As String
            Get
                Return ResourceManager.GetString("ボグリボース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボクロスポリン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボクロスポリン() As String
            Get
                Return ResourceManager.GetString("ボクロスポリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポサコナゾール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポサコナゾール() As String
            Get
                Return ResourceManager.GetString("ポサコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポサコナゾール三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポサコナゾール三角() As String
            Get
                Return ResourceManager.GetString("ポサコナゾール三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボシュリフ三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボシュリフ三角() As String
            Get
                Return ResourceManager.GetString("ボシュリフ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスアプレピタント点滴静注三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスアプレピタント点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ホスアプレピタント点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスアンプレナビルカルシウム水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスアンプレナビルカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("ホスアンプレナビルカルシウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポスカール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポスカール() As String
            Get
                Return ResourceManager.GetString("ポスカール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスカルネットナトリウム水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスカルネットナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ホスカルネットナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスタマチニブナトリウム水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスタマチニブナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("ホスタマチニブナトリウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボスチニブ水和物三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボスチニブ水和物三角() As String
            Get
                Return ResourceManager.GetString("ボスチニブ水和物三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポスチニン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポスチニン() As String
            Get
                Return ResourceManager.GetString("ポスチニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポステリザンＦ坐薬 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポステリザンＦ坐薬() As String
            Get
                Return ResourceManager.GetString("ポステリザンＦ坐薬", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポステリザン軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポステリザン軟膏() As String
            Get
                Return ResourceManager.GetString("ポステリザン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホストイン静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホストイン静注() As String
            Get
                Return ResourceManager.GetString("ホストイン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスネツピタント三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスネツピタント三角() As String
            Get
                Return ResourceManager.GetString("ホスネツピタント三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスフェニトインナトリウム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスフェニトインナトリウム() As String
            Get
                Return ResourceManager.GetString("ホスフェニトインナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスフルコナゾール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスフルコナゾール() As String
            Get
                Return ResourceManager.GetString("ホスフルコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスポール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスポール() As String
            Get
                Return ResourceManager.GetString("ホスポール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホマイシン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホマイシン() As String
            Get
                Return ResourceManager.GetString("ホスホマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホマイシンNa静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホマイシンNa静注() As String
            Get
                Return ResourceManager.GetString("ホスホマイシンNa静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホマイシンカルシウム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホマイシンカルシウム() As String
            Get
                Return ResourceManager.GetString("ホスホマイシンカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホマイシンカルシウム水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホマイシンカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("ホスホマイシンカルシウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホマイシンナトリウム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホマイシンナトリウム() As String
            Get
                Return ResourceManager.GetString("ホスホマイシンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホマイシンナトリウム静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホマイシンナトリウム静注() As String
            Get
                Return ResourceManager.GetString("ホスホマイシンナトリウム静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスホミン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスホミン() As String
            Get
                Return ResourceManager.GetString("ホスホミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスマイ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスマイ() As String
            Get
                Return ResourceManager.GetString("ホスマイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスマリン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスマリン() As String
            Get
                Return ResourceManager.GetString("ホスマリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスミシン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスミシン() As String
            Get
                Return ResourceManager.GetString("ホスミシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスミシンＳ耳科用 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスミシンＳ耳科用() As String
            Get
                Return ResourceManager.GetString("ホスミシンＳ耳科用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスミシンS静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスミシンS静注() As String
            Get
                Return ResourceManager.GetString("ホスミシンS静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボスミン外用 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボスミン外用() As String
            Get
                Return ResourceManager.GetString("ボスミン外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボスミン注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボスミン注() As String
            Get
                Return ResourceManager.GetString("ボスミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスラビン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスラビン() As String
            Get
                Return ResourceManager.GetString("ホスラビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスラブコナゾールＬリシンエタノール付加物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスラブコナゾールＬリシンエタノール付加物() As String
            Get
                Return ResourceManager.GetString("ホスラブコナゾールＬリシンエタノール付加物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスリボン配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスリボン配合() As String
            Get
                Return ResourceManager.GetString("ホスリボン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスレノール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスレノール() As String
            Get
                Return ResourceManager.GetString("ホスレノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホスレボドパホスカルビドパ皮下注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホスレボドパホスカルビドパ皮下注() As String
            Get
                Return ResourceManager.GetString("ホスレボドパホスカルビドパ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポスロットルＳ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポスロットルＳ() As String
            Get
                Return ResourceManager.GetString("ポスロットルＳ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボセンタン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボセンタン() As String
            Get
                Return ResourceManager.GetString("ボセンタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボセンタン水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボセンタン水和物() As String
            Get
                Return ResourceManager.GetString("ボセンタン水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホソイドン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホソイドン() As String
            Get
                Return ResourceManager.GetString("ホソイドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボソリチド に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボソリチド() As String
            Get
                Return ResourceManager.GetString("ボソリチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボタンピ牡丹皮 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボタンピ牡丹皮() As String
            Get
                Return ResourceManager.GetString("ボタンピ牡丹皮", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボチシート に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボチシート() As String
            Get
                Return ResourceManager.GetString("ボチシート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホチュウエッキトウ補中益気湯 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホチュウエッキトウ補中益気湯() As String
            Get
                Return ResourceManager.GetString("ホチュウエッキトウ補中益気湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボックスゾゴ皮下注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボックスゾゴ皮下注() As String
            Get
                Return ResourceManager.GetString("ボックスゾゴ皮下注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポテリジオ点滴静注三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポテリジオ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ポテリジオ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボトックスビスタ注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボトックスビスタ注() As String
            Get
                Return ResourceManager.GetString("ボトックスビスタ注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボトックス注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボトックス注() As String
            Get
                Return ResourceManager.GetString("ボトックス注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポドニンＳ配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポドニンＳ配合() As String
            Get
                Return ResourceManager.GetString("ポドニンＳ配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポトレンド配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポトレンド配合() As String
            Get
                Return ResourceManager.GetString("ポトレンド配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポナチニブ塩酸塩三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポナチニブ塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ポナチニブ塩酸塩三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボナフェック に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボナフェック() As String
            Get
                Return ResourceManager.GetString("ボナフェック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボナフェック点眼 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボナフェック点眼() As String
            Get
                Return ResourceManager.GetString("ボナフェック点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポナペルト に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポナペルト() As String
            Get
                Return ResourceManager.GetString("ポナペルト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボナロン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボナロン() As String
            Get
                Return ResourceManager.GetString("ボナロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボナロン点滴静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボナロン点滴静注() As String
            Get
                Return ResourceManager.GetString("ボナロン点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボニコグアルファ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボニコグアルファ() As String
            Get
                Return ResourceManager.GetString("ボニコグアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボノサップパック に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボノサップパック() As String
            Get
                Return ResourceManager.GetString("ボノサップパック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボノテオ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボノテオ() As String
            Get
                Return ResourceManager.GetString("ボノテオ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボノピオンパック に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボノピオンパック() As String
            Get
                Return ResourceManager.GetString("ボノピオンパック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポノフェン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポノフェン() As String
            Get
                Return ResourceManager.GetString("ポノフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボノプラザンフマル酸塩 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボノプラザンフマル酸塩() As String
            Get
                Return ResourceManager.GetString("ボノプラザンフマル酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポビドリンパスタ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポビドリンパスタ() As String
            Get
                Return ResourceManager.GetString("ポビドリンパスタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポビドンヨード に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポビドンヨード() As String
            Get
                Return ResourceManager.GetString("ポビドンヨード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポビドンヨードガーグル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポビドンヨードガーグル() As String
            Get
                Return ResourceManager.GetString("ポビドンヨードガーグル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポピヨード に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポピヨード() As String
            Get
                Return ResourceManager.GetString("ポピヨード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポピヨードガーグル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポピヨードガーグル() As String
            Get
                Return ResourceManager.GetString("ポピヨードガーグル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポピヨドン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポピヨドン() As String
            Get
                Return ResourceManager.GetString("ポピヨドン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポピヨドンガーグル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポピヨドンガーグル() As String
            Get
                Return ResourceManager.GetString("ポピヨドンガーグル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポピロンガーグル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポピロンガーグル() As String
            Get
                Return ResourceManager.GetString("ポピロンガーグル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポプスカイン注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポプスカイン注() As String
            Get
                Return ResourceManager.GetString("ポプスカイン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホフバン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホフバン() As String
            Get
                Return ResourceManager.GetString("ホフバン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホマライト に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホマライト() As String
            Get
                Return ResourceManager.GetString("ホマライト", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポマリスト三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポマリスト三角() As String
            Get
                Return ResourceManager.GetString("ポマリスト三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポマリドミド三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポマリドミド三角() As String
            Get
                Return ResourceManager.GetString("ポマリドミド三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホミカエキス に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホミカエキス() As String
            Get
                Return ResourceManager.GetString("ホミカエキス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポムビリティ点滴静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポムビリティ点滴静注() As String
            Get
                Return ResourceManager.GetString("ポムビリティ点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホメピゾール点滴静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホメピゾール点滴静注() As String
            Get
                Return ResourceManager.GetString("ホメピゾール点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホモクリシン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホモクリシン() As String
            Get
                Return ResourceManager.GetString("ホモクリシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホモクロミン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホモクロミン() As String
            Get
                Return ResourceManager.GetString("ホモクロミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホモクロルシクリジン塩酸塩 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホモクロルシクリジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ホモクロルシクリジン塩酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポモドンガーグル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポモドンガーグル() As String
            Get
                Return ResourceManager.GetString("ポモドンガーグル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラーリン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラーリン() As String
            Get
                Return ResourceManager.GetString("ポラーリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポライビー点滴静注三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポライビー点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ポライビー点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラキス に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラキス() As String
            Get
                Return ResourceManager.GetString("ポラキス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボラザＧ坐剤 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボラザＧ坐剤() As String
            Get
                Return ResourceManager.GetString("ボラザＧ坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボラザＧ軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボラザＧ軟膏() As String
            Get
                Return ResourceManager.GetString("ボラザＧ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラジット に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラジット() As String
            Get
                Return ResourceManager.GetString("ポラジット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボラシデニブクエン酸水和物三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボラシデニブクエン酸水和物三角() As String
            Get
                Return ResourceManager.GetString("ボラシデニブクエン酸水和物三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラチール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラチール() As String
            Get
                Return ResourceManager.GetString("ポラチール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラツズマブベドチン三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラツズマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("ポラツズマブベドチン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボラニゴ三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボラニゴ三角() As String
            Get
                Return ResourceManager.GetString("ボラニゴ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラブチン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラブチン() As String
            Get
                Return ResourceManager.GetString("ポラブチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポラプレジンク に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポラプレジンク() As String
            Get
                Return ResourceManager.GetString("ポラプレジンク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボラボミン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボラボミン() As String
            Get
                Return ResourceManager.GetString("ボラボミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボラボラン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボラボラン() As String
            Get
                Return ResourceManager.GetString("ボラボラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポララミン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポララミン() As String
            Get
                Return ResourceManager.GetString("ポララミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポララミン注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポララミン注() As String
            Get
                Return ResourceManager.GetString("ポララミン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリエンホスファチジルコリン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリエンホスファチジルコリン() As String
            Get
                Return ResourceManager.GetString("ポリエンホスファチジルコリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリオワクチン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリオワクチン() As String
            Get
                Return ResourceManager.GetString("ポリオワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリカルボフィルＣａ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリカルボフィルＣａ() As String
            Get
                Return ResourceManager.GetString("ポリカルボフィルＣａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリカルボフィルカルシウム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリカルボフィルカルシウム() As String
            Get
                Return ResourceManager.GetString("ポリカルボフィルカルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボリコナゾール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボリコナゾール() As String
            Get
                Return ResourceManager.GetString("ボリコナゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリシラール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリシラール() As String
            Get
                Return ResourceManager.GetString("ポリシラール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリシロ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリシロ() As String
            Get
                Return ResourceManager.GetString("ポリシロ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリスチレンスルホン酸Ｃａ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリスチレンスルホン酸Ｃａ() As String
            Get
                Return ResourceManager.GetString("ポリスチレンスルホン酸Ｃａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリスチレンスルホン酸Ｎａ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリスチレンスルホン酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("ポリスチレンスルホン酸Ｎａ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリスチレンスルホン酸カルシウム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリスチレンスルホン酸カルシウム() As String
            Get
                Return ResourceManager.GetString("ポリスチレンスルホン酸カルシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリスチレンスルホン酸ナトリウム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリスチレンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("ポリスチレンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホリゾン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホリゾン() As String
            Get
                Return ResourceManager.GetString("ホリゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホリゾン注射液 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホリゾン注射液() As String
            Get
                Return ResourceManager.GetString("ホリゾン注射液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリトーゼ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリトーゼ() As String
            Get
                Return ResourceManager.GetString("ポリトーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリドカスクレロール注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリドカスクレロール注() As String
            Get
                Return ResourceManager.GetString("ポリドカスクレロール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリドカノール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリドカノール() As String
            Get
                Return ResourceManager.GetString("ポリドカノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホリトロピンアルファ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホリトロピンアルファ() As String
            Get
                Return ResourceManager.GetString("ホリトロピンアルファ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホリトロピンデルタ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホリトロピンデルタ() As String
            Get
                Return ResourceManager.GetString("ホリトロピンデルタ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホリナートカルシウム三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホリナートカルシウム三角() As String
            Get
                Return ResourceManager.GetString("ホリナートカルシウム三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホリナート三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホリナート三角() As String
            Get
                Return ResourceManager.GetString("ホリナート三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボリノスタット三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボリノスタット三角() As String
            Get
                Return ResourceManager.GetString("ボリノスタット三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリフル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリフル() As String
            Get
                Return ResourceManager.GetString("ポリフル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリペプタイド に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリペプタイド() As String
            Get
                Return ResourceManager.GetString("ポリペプタイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリミキシンＢ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリミキシンＢ() As String
            Get
                Return ResourceManager.GetString("ポリミキシンＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポリミキシンＢ硫酸塩 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポリミキシンＢ硫酸塩() As String
            Get
                Return ResourceManager.GetString("ポリミキシンＢ硫酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルズィ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルズィ() As String
            Get
                Return ResourceManager.GetString("ボルズィ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホルダゾール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホルダゾール() As String
            Get
                Return ResourceManager.GetString("ホルダゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルタレン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルタレン() As String
            Get
                Return ResourceManager.GetString("ボルタレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルタレンＳＲ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルタレンＳＲ() As String
            Get
                Return ResourceManager.GetString("ボルタレンＳＲ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルタレンゲル に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルタレンゲル() As String
            Get
                Return ResourceManager.GetString("ボルタレンゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルタレンサポ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルタレンサポ() As String
            Get
                Return ResourceManager.GetString("ボルタレンサポ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルタレンテープ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルタレンテープ() As String
            Get
                Return ResourceManager.GetString("ボルタレンテープ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルタレンローション に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルタレンローション() As String
            Get
                Return ResourceManager.GetString("ボルタレンローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルチオキセチン臭化水素酸塩 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルチオキセチン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("ボルチオキセチン臭化水素酸塩", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルテゾミブ注三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルテゾミブ注三角() As String
            Get
                Return ResourceManager.GetString("ボルテゾミブ注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルトミー配合錠 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルトミー配合錠() As String
            Get
                Return ResourceManager.GetString("ボルトミー配合錠", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポルトラック に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポルトラック() As String
            Get
                Return ResourceManager.GetString("ポルトラック", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルノレキサント水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルノレキサント水和物() As String
            Get
                Return ResourceManager.GetString("ボルノレキサント水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルビサール注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルビサール注() As String
            Get
                Return ResourceManager.GetString("ボルビサール注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルビット に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルビット() As String
            Get
                Return ResourceManager.GetString("ボルビット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポルボノール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポルボノール() As String
            Get
                Return ResourceManager.GetString("ポルボノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボルマゲン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボルマゲン() As String
            Get
                Return ResourceManager.GetString("ボルマゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホルミトール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホルミトール() As String
            Get
                Return ResourceManager.GetString("ホルミトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ホルモテロールフマル酸塩水和物 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("ホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボレイ牡蛎 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボレイ牡蛎() As String
            Get
                Return ResourceManager.GetString("ボレイ牡蛎", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボレークリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボレークリーム() As String
            Get
                Return ResourceManager.GetString("ボレークリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボレースプレー に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボレースプレー() As String
            Get
                Return ResourceManager.GetString("ボレースプレー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボレー外用液 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボレー外用液() As String
            Get
                Return ResourceManager.GetString("ボレー外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポロセーブ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポロセーブ() As String
            Get
                Return ResourceManager.GetString("ポロセーブ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボロファラン三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボロファラン三角() As String
            Get
                Return ResourceManager.GetString("ボロファラン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンアルファクリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンアルファクリーム() As String
            Get
                Return ResourceManager.GetString("ボンアルファクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンアルファハイローション に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンアルファハイローション() As String
            Get
                Return ResourceManager.GetString("ボンアルファハイローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンアルファハイ軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンアルファハイ軟膏() As String
            Get
                Return ResourceManager.GetString("ボンアルファハイ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンアルファローション に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンアルファローション() As String
            Get
                Return ResourceManager.GetString("ボンアルファローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンアルファ軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンアルファ軟膏() As String
            Get
                Return ResourceManager.GetString("ボンアルファ軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンゾール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンゾール() As String
            Get
                Return ResourceManager.GetString("ボンゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ポンタール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ポンタール() As String
            Get
                Return ResourceManager.GetString("ポンタール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンビバ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンビバ() As String
            Get
                Return ResourceManager.GetString("ボンビバ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンビバ静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンビバ静注() As String
            Get
                Return ResourceManager.GetString("ボンビバ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンフェナック坐剤 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンフェナック坐剤() As String
            Get
                Return ResourceManager.GetString("ボンフェナック坐剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ボンベンディ静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property ボンベンディ静注() As String
            Get
                Return ResourceManager.GetString("ボンベンディ静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーカイン注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーカイン注() As String
            Get
                Return ResourceManager.GetString("マーカイン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーグレイド に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーグレイド() As String
            Get
                Return ResourceManager.GetString("マーグレイド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーゲノール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーゲノール() As String
            Get
                Return ResourceManager.GetString("マーゲノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーズレン配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーズレン配合() As String
            Get
                Return ResourceManager.GetString("マーズレン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーデュオックス軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーデュオックス軟膏() As String
            Get
                Return ResourceManager.GetString("マーデュオックス軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーベロン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーベロン() As String
            Get
                Return ResourceManager.GetString("マーベロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーヨン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーヨン() As String
            Get
                Return ResourceManager.GetString("マーヨン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーレッジ懸濁用配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーレッジ懸濁用配合() As String
            Get
                Return ResourceManager.GetString("マーレッジ懸濁用配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マーロックス懸濁用配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マーロックス懸濁用配合() As String
            Get
                Return ResourceManager.GetString("マーロックス懸濁用配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイアロンクリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイアロンクリーム() As String
            Get
                Return ResourceManager.GetString("マイアロンクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイアロンローション に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイアロンローション() As String
            Get
                Return ResourceManager.GetString("マイアロンローション", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイアロン軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイアロン軟膏() As String
            Get
                Return ResourceManager.GetString("マイアロン軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイオザイム点滴静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイオザイム点滴静注() As String
            Get
                Return ResourceManager.GetString("マイオザイム点滴静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイカサール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイカサール() As String
            Get
                Return ResourceManager.GetString("マイカサール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイコスポールクリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイコスポールクリーム() As String
            Get
                Return ResourceManager.GetString("マイコスポールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイコスポール外用液 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイコスポール外用液() As String
            Get
                Return ResourceManager.GetString("マイコスポール外用液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイコゾールクリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイコゾールクリーム() As String
            Get
                Return ResourceManager.GetString("マイコゾールクリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイザークリーム に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイザークリーム() As String
            Get
                Return ResourceManager.GetString("マイザークリーム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイザー軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイザー軟膏() As String
            Get
                Return ResourceManager.GetString("マイザー軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイスタン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイスタン() As String
            Get
                Return ResourceManager.GetString("マイスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイスリー に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイスリー() As String
            Get
                Return ResourceManager.GetString("マイスリー", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイセラ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイセラ() As String
            Get
                Return ResourceManager.GetString("マイセラ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイテラーゼ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイテラーゼ() As String
            Get
                Return ResourceManager.GetString("マイテラーゼ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイトジン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイトジン() As String
            Get
                Return ResourceManager.GetString("マイトジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイトマイシンC に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイトマイシンC() As String
            Get
                Return ResourceManager.GetString("マイトマイシンC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイトマイシン注用三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイトマイシン注用三角() As String
            Get
                Return ResourceManager.GetString("マイトマイシン注用三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイトマイシン眼科外用 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイトマイシン眼科外用() As String
            Get
                Return ResourceManager.GetString("マイトマイシン眼科外用", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイバスタン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイバスタン() As String
            Get
                Return ResourceManager.GetString("マイバスタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイピリン点眼 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイピリン点眼() As String
            Get
                Return ResourceManager.GetString("マイピリン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイリー点鼻 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイリー点鼻() As String
            Get
                Return ResourceManager.GetString("マイリー点鼻", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイロターグ点滴静注三角 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイロターグ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("マイロターグ点滴静注三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マイロニン に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マイロニン() As String
            Get
                Return ResourceManager.GetString("マイロニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マインベース に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マインベース() As String
            Get
                Return ResourceManager.GetString("マインベース", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マヴィレット配合 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マヴィレット配合() As String
            Get
                Return ResourceManager.GetString("マヴィレット配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マオウトウ麻黄湯 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マオウトウ麻黄湯() As String
            Get
                Return ResourceManager.GetString("マオウトウ麻黄湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マオウブシサイシントウ麻黄附子細辛湯 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マオウブシサイシントウ麻黄附子細辛湯() As String
            Get
                Return ResourceManager.GetString("マオウブシサイシントウ麻黄附子細辛湯", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マオウ麻黄 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マオウ麻黄() As String
            Get
                Return ResourceManager.GetString("マオウ麻黄", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マオリード に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マオリード() As String
            Get
                Return ResourceManager.GetString("マオリード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マカシーＡ に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マカシーＡ() As String
            Get
                Return ResourceManager.GetString("マカシーＡ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マキサカルシトール に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マキサカルシトール() As String
            Get
                Return ResourceManager.GetString("マキサカルシトール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マキサカルシトール軟膏 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マキサカルシトール軟膏() As String
            Get
                Return ResourceManager.GetString("マキサカルシトール軟膏", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  マキサカルシトール静注 に類似した型付きのローカリズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property マキサカルシトール静注() As String
            Get
                Return ResourceManager.GetString("マキサカルシトール静注", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
