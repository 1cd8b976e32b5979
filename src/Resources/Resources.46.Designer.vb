Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property 塩酸ジサイクロミン乾燥水酸化アルミニウム() As String
            Get
                Return ResourceManager.GetString("塩酸ジサイクロミン乾燥水酸化アルミニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ジセチアミン() As String
            Get
                Return ResourceManager.GetString("塩酸ジセチアミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸シナカルセト() As String
            Get
                Return ResourceManager.GetString("塩酸シナカルセト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸シナカルセト三角() As String
            Get
                Return ResourceManager.GetString("塩酸シナカルセト三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ジピベフリン() As String
            Get
                Return ResourceManager.GetString("塩酸ジピベフリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ジフェニドール() As String
            Get
                Return ResourceManager.GetString("塩酸ジフェニドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ジフェンヒドラミン() As String
            Get
                Return ResourceManager.GetString("塩酸ジフェンヒドラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸シプロフロキサシン() As String
            Get
                Return ResourceManager.GetString("塩酸シプロフロキサシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸シプロヘプタジン() As String
            Get
                Return ResourceManager.GetString("塩酸シプロヘプタジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ジラゼプ() As String
            Get
                Return ResourceManager.GetString("塩酸ジラゼプ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ジルチアゼム() As String
            Get
                Return ResourceManager.GetString("塩酸ジルチアゼム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸スルトプリド() As String
            Get
                Return ResourceManager.GetString("塩酸スルトプリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セチリジン() As String
            Get
                Return ResourceManager.GetString("塩酸セチリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セトラキサート() As String
            Get
                Return ResourceManager.GetString("塩酸セトラキサート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セビメリン水和物() As String
            Get
                Return ResourceManager.GetString("塩酸セビメリン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セフォチアムヘキセチル() As String
            Get
                Return ResourceManager.GetString("塩酸セフォチアムヘキセチル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セフカペンピボキシル() As String
            Get
                Return ResourceManager.GetString("塩酸セフカペンピボキシル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セフメノキシム() As String
            Get
                Return ResourceManager.GetString("塩酸セフメノキシム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セベラマー() As String
            Get
                Return ResourceManager.GetString("塩酸セベラマー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セリプロロール() As String
            Get
                Return ResourceManager.GetString("塩酸セリプロロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セルトラリン() As String
            Get
                Return ResourceManager.GetString("塩酸セルトラリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸セレギリン() As String
            Get
                Return ResourceManager.GetString("塩酸セレギリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ソタロール() As String
            Get
                Return ResourceManager.GetString("塩酸ソタロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸タムスロシン() As String
            Get
                Return ResourceManager.GetString("塩酸タムスロシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸タリペキソール() As String
            Get
                Return ResourceManager.GetString("塩酸タリペキソール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸チアプリド() As String
            Get
                Return ResourceManager.GetString("塩酸チアプリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸チアラミド() As String
            Get
                Return ResourceManager.GetString("塩酸チアラミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸チクロピジン() As String
            Get
                Return ResourceManager.GetString("塩酸チクロピジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸チザニジン() As String
            Get
                Return ResourceManager.GetString("塩酸チザニジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸チリソロール() As String
            Get
                Return ResourceManager.GetString("塩酸チリソロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テトラサイクリン() As String
            Get
                Return ResourceManager.GetString("塩酸テトラサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テトラヒドロゾリン() As String
            Get
                Return ResourceManager.GetString("塩酸テトラヒドロゾリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テトラヒドロゾリンプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("塩酸テトラヒドロゾリンプレドニゾロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸デメチルクロルテトラサイクリン() As String
            Get
                Return ResourceManager.GetString("塩酸デメチルクロルテトラサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テモカプリル() As String
            Get
                Return ResourceManager.GetString("塩酸テモカプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸デュロキセチン() As String
            Get
                Return ResourceManager.GetString("塩酸デュロキセチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テラゾシン() As String
            Get
                Return ResourceManager.GetString("塩酸テラゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸デラプリル() As String
            Get
                Return ResourceManager.GetString("塩酸デラプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テルビナフィン() As String
            Get
                Return ResourceManager.GetString("塩酸テルビナフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸テルビナフィンクリーム() As String
            Get
                Return ResourceManager.GetString("塩酸テルビナフィンクリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ドキシサイクリン() As String
            Get
                Return ResourceManager.GetString("塩酸ドキシサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ドスレピン() As String
            Get
                Return ResourceManager.GetString("塩酸ドスレピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ドネペジル() As String
            Get
                Return ResourceManager.GetString("塩酸ドネペジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トラゾドン() As String
            Get
                Return ResourceManager.GetString("塩酸トラゾドン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トラマゾリン() As String
            Get
                Return ResourceManager.GetString("塩酸トラマゾリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トラマドール() As String
            Get
                Return ResourceManager.GetString("塩酸トラマドール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トラマドールアセトアミノフェン() As String
            Get
                Return ResourceManager.GetString("塩酸トラマドールアセトアミノフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トラマドール三角() As String
            Get
                Return ResourceManager.GetString("塩酸トラマドール三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トリエンチン() As String
            Get
                Return ResourceManager.GetString("塩酸トリエンチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トリプロリジン() As String
            Get
                Return ResourceManager.GetString("塩酸トリプロリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トリヘキシフェニジル() As String
            Get
                Return ResourceManager.GetString("塩酸トリヘキシフェニジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トリメタジジン() As String
            Get
                Return ResourceManager.GetString("塩酸トリメタジジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トリメトキノール() As String
            Get
                Return ResourceManager.GetString("塩酸トリメトキノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ドルゾラミド() As String
            Get
                Return ResourceManager.GetString("塩酸ドルゾラミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ドルゾラミドマレイン酸チモロール() As String
            Get
                Return ResourceManager.GetString("塩酸ドルゾラミドマレイン酸チモロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トルペリゾン() As String
            Get
                Return ResourceManager.GetString("塩酸トルペリゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸トロピセトロン三角() As String
            Get
                Return ResourceManager.GetString("塩酸トロピセトロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ナルフラフィン() As String
            Get
                Return ResourceManager.GetString("塩酸ナルフラフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ニカルジピン() As String
            Get
                Return ResourceManager.GetString("塩酸ニカルジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ネチコナゾール() As String
            Get
                Return ResourceManager.GetString("塩酸ネチコナゾール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ノルトリプチリン() As String
            Get
                Return ResourceManager.GetString("塩酸ノルトリプチリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸バカンピシリン() As String
            Get
                Return ResourceManager.GetString("塩酸バカンピシリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸パパベリン() As String
            Get
                Return ResourceManager.GetString("塩酸パパベリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸バラシクロビル() As String
            Get
                Return ResourceManager.GetString("塩酸バラシクロビル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸バルデナフィル水和物() As String
            Get
                Return ResourceManager.GetString("塩酸バルデナフィル水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸バルニジピン() As String
            Get
                Return ResourceManager.GetString("塩酸バルニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸パロキセチン水和物() As String
            Get
                Return ResourceManager.GetString("塩酸パロキセチン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸バンコマイシン() As String
            Get
                Return ResourceManager.GetString("塩酸バンコマイシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピオグリタゾン() As String
            Get
                Return ResourceManager.GetString("塩酸ピオグリタゾン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピオグリタゾンアログリプチン安息香酸塩() As String
            Get
                Return ResourceManager.GetString("塩酸ピオグリタゾンアログリプチン安息香酸塩", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピオグリタゾングリメピリド() As String
            Get
                Return ResourceManager.GetString("塩酸ピオグリタゾングリメピリド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピオグリタゾン塩酸メトホルミン() As String
            Get
                Return ResourceManager.GetString("塩酸ピオグリタゾン塩酸メトホルミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ヒドララジン() As String
            Get
                Return ResourceManager.GetString("塩酸ヒドララジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ヒドロキシジン() As String
            Get
                Return ResourceManager.GetString("塩酸ヒドロキシジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピパンペロン() As String
            Get
                Return ResourceManager.GetString("塩酸ピパンペロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピブメシリナム() As String
            Get
                Return ResourceManager.GetString("塩酸ピブメシリナム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピペタナートアカメガシワエキス() As String
            Get
                Return ResourceManager.GetString("塩酸ピペタナートアカメガシワエキス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピペタナート複合剤() As String
            Get
                Return ResourceManager.GetString("塩酸ピペタナート複合剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピペリドレート() As String
            Get
                Return ResourceManager.GetString("塩酸ピペリドレート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピリドキシン() As String
            Get
                Return ResourceManager.GetString("塩酸ピリドキシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピルシカイニド() As String
            Get
                Return ResourceManager.GetString("塩酸ピルシカイニド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピルジカイニド() As String
            Get
                Return ResourceManager.GetString("塩酸ピルジカイニド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピルメノール() As String
            Get
                Return ResourceManager.GetString("塩酸ピルメノール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピレンゼピン() As String
            Get
                Return ResourceManager.GetString("塩酸ピレンゼピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピロカルピン() As String
            Get
                Return ResourceManager.GetString("塩酸ピロカルピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピロカルピン点眼() As String
            Get
                Return ResourceManager.GetString("塩酸ピロカルピン点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ピロヘプチン() As String
            Get
                Return ResourceManager.GetString("塩酸ピロヘプチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸フェキソフェナジン() As String
            Get
                Return ResourceManager.GetString("塩酸フェキソフェナジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸フェキソフェナジン塩酸プソイドエフェドリン() As String
            Get
                Return ResourceManager.GetString("塩酸フェキソフェナジン塩酸プソイドエフェドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸フェニレフリン() As String
            Get
                Return ResourceManager.GetString("塩酸フェニレフリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ブテナフィン() As String
            Get
                Return ResourceManager.GetString("塩酸ブテナフィン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ブナゾシン() As String
            Get
                Return ResourceManager.GetString("塩酸ブナゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ブフェトロール() As String
            Get
                Return ResourceManager.GetString("塩酸ブフェトロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ブプレノルフィン三角() As String
            Get
                Return ResourceManager.GetString("塩酸ブプレノルフィン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ブホルミン() As String
            Get
                Return ResourceManager.GetString("塩酸ブホルミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プラゾシン() As String
            Get
                Return ResourceManager.GetString("塩酸プラゾシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸フラボキサート() As String
            Get
                Return ResourceManager.GetString("塩酸フラボキサート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プラミペキソール水和物() As String
            Get
                Return ResourceManager.GetString("塩酸プラミペキソール水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸フルラゼパム() As String
            Get
                Return ResourceManager.GetString("塩酸フルラゼパム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プロカインアミド() As String
            Get
                Return ResourceManager.GetString("塩酸プロカインアミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プロカテロール() As String
            Get
                Return ResourceManager.GetString("塩酸プロカテロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プロカルバジン三角() As String
            Get
                Return ResourceManager.GetString("塩酸プロカルバジン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プロパフェノン() As String
            Get
                Return ResourceManager.GetString("塩酸プロパフェノン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プロピベリン() As String
            Get
                Return ResourceManager.GetString("塩酸プロピベリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸プロプラノロール() As String
            Get
                Return ResourceManager.GetString("塩酸プロプラノロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ブロムヘキシン() As String
            Get
                Return ResourceManager.GetString("塩酸ブロムヘキシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸フロロピパミド() As String
            Get
                Return ResourceManager.GetString("塩酸フロロピパミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベタキソロール() As String
            Get
                Return ResourceManager.GetString("塩酸ベタキソロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベナゼプリル() As String
            Get
                Return ResourceManager.GetString("塩酸ベナゼプリル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベニジピン() As String
            Get
                Return ResourceManager.GetString("塩酸ベニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベネキサートベータデクス() As String
            Get
                Return ResourceManager.GetString("塩酸ベネキサートベータデクス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベノキシネート点眼() As String
            Get
                Return ResourceManager.GetString("塩酸ベノキシネート点眼", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベバントロール() As String
            Get
                Return ResourceManager.GetString("塩酸ベバントロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベプリジル() As String
            Get
                Return ResourceManager.GetString("塩酸ベプリジル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ベラパミル() As String
            Get
                Return ResourceManager.GetString("塩酸ベラパミル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ペロスピロン水和物() As String
            Get
                Return ResourceManager.GetString("塩酸ペロスピロン水和物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ペンタゾシン三角() As String
            Get
                Return ResourceManager.GetString("塩酸ペンタゾシン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ホモクロルシクリジン() As String
            Get
                Return ResourceManager.GetString("塩酸ホモクロルシクリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸マザチコール() As String
            Get
                Return ResourceManager.GetString("塩酸マザチコール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸マニジピン() As String
            Get
                Return ResourceManager.GetString("塩酸マニジピン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸マプロチリン() As String
            Get
                Return ResourceManager.GetString("塩酸マプロチリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ミアンセリン() As String
            Get
                Return ResourceManager.GetString("塩酸ミアンセリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ミドドリン() As String
            Get
                Return ResourceManager.GetString("塩酸ミドドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ミノサイクリン() As String
            Get
                Return ResourceManager.GetString("塩酸ミノサイクリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ミルナシプラン() As String
            Get
                Return ResourceManager.GetString("塩酸ミルナシプラン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メキシレチン() As String
            Get
                Return ResourceManager.GetString("塩酸メキシレチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メクロフェノキサート() As String
            Get
                Return ResourceManager.GetString("塩酸メクロフェノキサート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メチキセン() As String
            Get
                Return ResourceManager.GetString("塩酸メチキセン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メチルエフェドリン() As String
            Get
                Return ResourceManager.GetString("塩酸メチルエフェドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メチルフェニデート() As String
            Get
                Return ResourceManager.GetString("塩酸メチルフェニデート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メトキシフェナミン() As String
            Get
                Return ResourceManager.GetString("塩酸メトキシフェナミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メトクロプラミド注() As String
            Get
                Return ResourceManager.GetString("塩酸メトクロプラミド注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メトホルミン() As String
            Get
                Return ResourceManager.GetString("塩酸メトホルミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メピバカイン注() As String
            Get
                Return ResourceManager.GetString("塩酸メピバカイン注", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メフロキン() As String
            Get
                Return ResourceManager.GetString("塩酸メフロキン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸メマンチン() As String
            Get
                Return ResourceManager.GetString("塩酸メマンチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸モキシフロキサシン() As String
            Get
                Return ResourceManager.GetString("塩酸モキシフロキサシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸モサプラミン() As String
            Get
                Return ResourceManager.GetString("塩酸モサプラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸モルヒネ三角() As String
            Get
                Return ResourceManager.GetString("塩酸モルヒネ三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ラニチジン() As String
            Get
                Return ResourceManager.GetString("塩酸ラニチジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ラベタロール() As String
            Get
                Return ResourceManager.GetString("塩酸ラベタロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ラモセトロン() As String
            Get
                Return ResourceManager.GetString("塩酸ラモセトロン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ラモセトロン三角() As String
            Get
                Return ResourceManager.GetString("塩酸ラモセトロン三角", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ラロキシフェン() As String
            Get
                Return ResourceManager.GetString("塩酸ラロキシフェン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸リトドリン() As String
            Get
                Return ResourceManager.GetString("塩酸リトドリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸リルマザホン() As String
            Get
                Return ResourceManager.GetString("塩酸リルマザホン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸リンコマイシン() As String
            Get
                Return ResourceManager.GetString("塩酸リンコマイシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸レボカバスチン() As String
            Get
                Return ResourceManager.GetString("塩酸レボカバスチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸レボセチリジン() As String
            Get
                Return ResourceManager.GetString("塩酸レボセチリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸レボブノロール() As String
            Get
                Return ResourceManager.GetString("塩酸レボブノロール", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ロキサチジンアセタート() As String
            Get
                Return ResourceManager.GetString("塩酸ロキサチジンアセタート", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ロフェプラミン() As String
            Get
                Return ResourceManager.GetString("塩酸ロフェプラミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ロペラミド() As String
            Get
                Return ResourceManager.GetString("塩酸ロペラミド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ロメフロキサシン() As String
            Get
                Return ResourceManager.GetString("塩酸ロメフロキサシン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 塩酸ロメリジン() As String
            Get
                Return ResourceManager.GetString("塩酸ロメリジン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大原胃腸薬() As String
            Get
                Return ResourceManager.GetString("大原胃腸薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大塚糖液() As String
            Get
                Return ResourceManager.GetString("大塚糖液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大建中湯ダイケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("大建中湯ダイケンチュウトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大承気湯ダイジョウキトウ() As String
            Get
                Return ResourceManager.GetString("大承気湯ダイジョウキトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大柴胡湯ダイサイコトウ() As String
            Get
                Return ResourceManager.GetString("大柴胡湯ダイサイコトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大柴胡湯去大黄ダイサイコトウキョダイオウ() As String
            Get
                Return ResourceManager.GetString("大柴胡湯去大黄ダイサイコトウキョダイオウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大棗タイソウ() As String
            Get
                Return ResourceManager.GetString("大棗タイソウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大腸菌死菌() As String
            Get
                Return ResourceManager.GetString("大腸菌死菌", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大防風湯ダイボウフウトウ() As String
            Get
                Return ResourceManager.GetString("大防風湯ダイボウフウトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大黄ダイオウ() As String
            Get
                Return ResourceManager.GetString("大黄ダイオウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大黄牡丹皮湯ダイオウボタンピトウ() As String
            Get
                Return ResourceManager.GetString("大黄牡丹皮湯ダイオウボタンピトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 大黄甘草湯ダイオウカンゾウトウ() As String
            Get
                Return ResourceManager.GetString("大黄甘草湯ダイオウカンゾウトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 天南星テンナンショウ() As String
            Get
                Return ResourceManager.GetString("天南星テンナンショウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 天然ケイ酸アルミニウム() As String
            Get
                Return ResourceManager.GetString("天然ケイ酸アルミニウム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 天門冬テンモンドウ() As String
            Get
                Return ResourceManager.GetString("天門冬テンモンドウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 天麻テンマ() As String
            Get
                Return ResourceManager.GetString("天麻テンマ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 女神散ニョシンサン() As String
            Get
                Return ResourceManager.GetString("女神散ニョシンサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 威霊仙イレイセン() As String
            Get
                Return ResourceManager.GetString("威霊仙イレイセン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 安中散アンチュウサン() As String
            Get
                Return ResourceManager.GetString("安中散アンチュウサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 安息香酸Naカフェイン() As String
            Get
                Return ResourceManager.GetString("安息香酸Naカフェイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 安息香酸アログリプチン() As String
            Get
                Return ResourceManager.GetString("安息香酸アログリプチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 安息香酸ナトリウムカフェイン() As String
            Get
                Return ResourceManager.GetString("安息香酸ナトリウムカフェイン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 安息香酸リザトリプタン() As String
            Get
                Return ResourceManager.GetString("安息香酸リザトリプタン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小半夏加茯苓湯ショウハンゲカブクリョウトウ() As String
            Get
                Return ResourceManager.GetString("小半夏加茯苓湯ショウハンゲカブクリョウトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小建中湯ショウケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("小建中湯ショウケンチュウトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小林糖液() As String
            Get
                Return ResourceManager.GetString("小林糖液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小柴胡湯ショウサイコトウ() As String
            Get
                Return ResourceManager.GetString("小柴胡湯ショウサイコトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小柴胡湯加桔梗石膏ショウサイコトウカキキョウセッコウ() As String
            Get
                Return ResourceManager.GetString("小柴胡湯加桔梗石膏ショウサイコトウカキキョウセッコウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小池笑気() As String
            Get
                Return ResourceManager.GetString("小池笑気", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 小青竜湯ショウセイリュウトウ() As String
            Get
                Return ResourceManager.GetString("小青竜湯ショウセイリュウトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 尿素() As String
            Get
                Return ResourceManager.GetString("尿素", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 尿素クリーム() As String
            Get
                Return ResourceManager.GetString("尿素クリーム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 山査子サンザシ() As String
            Get
                Return ResourceManager.GetString("山査子サンザシ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 山梔子サンシシ() As String
            Get
                Return ResourceManager.GetString("山梔子サンシシ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 山椒サンショウ() As String
            Get
                Return ResourceManager.GetString("山椒サンショウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 山茱萸サンシュユ() As String
            Get
                Return ResourceManager.GetString("山茱萸サンシュユ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 山薬サンヤク() As String
            Get
                Return ResourceManager.GetString("山薬サンヤク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 川芎センキュウ() As String
            Get
                Return ResourceManager.GetString("川芎センキュウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 川芎茶調散センキュウチャチョウサン() As String
            Get
                Return ResourceManager.GetString("川芎茶調散センキュウチャチョウサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 川骨センコツ() As String
            Get
                Return ResourceManager.GetString("川骨センコツ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 帯状疱疹ワクチン() As String
            Get
                Return ResourceManager.GetString("帯状疱疹ワクチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 帰脾湯キヒトウ() As String
            Get
                Return ResourceManager.GetString("帰脾湯キヒトウ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 平胃散ヘイイサン() As String
            Get
                Return ResourceManager.GetString("平胃散ヘイイサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 幼児用ＰＬ配合顆粒() As String
            Get
                Return ResourceManager.GetString("幼児用ＰＬ配合顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 幼牛血液抽出物() As String
            Get
                Return ResourceManager.GetString("幼牛血液抽出物", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 延胡索エンゴサク() As String
            Get
                Return ResourceManager.GetString("延胡索エンゴサク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 弱毒生インフルエンザウイルス() As String
            Get
                Return ResourceManager.GetString("弱毒生インフルエンザウイルス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property 強力アデロキシン末() As String
            Get
                Return ResourceManager.GetString("強力アデロキシン末", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
