Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to フルオシノニド.
        '''</summary>
        Friend ReadOnly Property フルオシノニド() As String
            Get
                Return ResourceManager.GetString("フルオシノニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオシノニドクリーム.
        '''</summary>
        Friend ReadOnly Property フルオシノニドクリーム() As String
            Get
                Return ResourceManager.GetString("フルオシノニドクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオシノニド軟膏.
        '''</summary>
        Friend ReadOnly Property フルオシノニド軟膏() As String
            Get
                Return ResourceManager.GetString("フルオシノニド軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオシノロンアセトニド.
        '''</summary>
        Friend ReadOnly Property フルオシノロンアセトニド() As String
            Get
                Return ResourceManager.GetString("フルオシノロンアセトニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオシノロンアセトニドフラジオマイシン硫酸塩.
        '''</summary>
        Friend ReadOnly Property フルオシノロンアセトニドフラジオマイシン硫酸塩() As String
            Get
                Return ResourceManager.GetString("フルオシノロンアセトニドフラジオマイシン硫酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオメソロン点眼.
        '''</summary>
        Friend ReadOnly Property フルオメソロン点眼() As String
            Get
                Return ResourceManager.GetString("フルオメソロン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオロウラシル注三角.
        '''</summary>
        Friend ReadOnly Property フルオロウラシル注三角() As String
            Get
                Return ResourceManager.GetString("フルオロウラシル注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオロメトロン.
        '''</summary>
        Friend ReadOnly Property フルオロメトロン() As String
            Get
                Return ResourceManager.GetString("フルオロメトロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルオロメトロン点眼.
        '''</summary>
        Friend ReadOnly Property フルオロメトロン点眼() As String
            Get
                Return ResourceManager.GetString("フルオロメトロン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルカジール.
        '''</summary>
        Friend ReadOnly Property フルカジール() As String
            Get
                Return ResourceManager.GetString("フルカジール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルカム.
        '''</summary>
        Friend ReadOnly Property フルカム() As String
            Get
                Return ResourceManager.GetString("フルカム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルカリック輸液.
        '''</summary>
        Friend ReadOnly Property フルカリック輸液() As String
            Get
                Return ResourceManager.GetString("フルカリック輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブルキンザ三角.
        '''</summary>
        Friend ReadOnly Property ブルキンザ三角() As String
            Get
                Return ResourceManager.GetString("ブルキンザ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルキンチニブ三角.
        '''</summary>
        Friend ReadOnly Property フルキンチニブ三角() As String
            Get
                Return ResourceManager.GetString("フルキンチニブ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルクトン注.
        '''</summary>
        Friend ReadOnly Property フルクトン注() As String
            Get
                Return ResourceManager.GetString("フルクトン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコートＦ軟膏.
        '''</summary>
        Friend ReadOnly Property フルコートＦ軟膏() As String
            Get
                Return ResourceManager.GetString("フルコートＦ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコートクリーム.
        '''</summary>
        Friend ReadOnly Property フルコートクリーム() As String
            Get
                Return ResourceManager.GetString("フルコートクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコートスプレー.
        '''</summary>
        Friend ReadOnly Property フルコートスプレー() As String
            Get
                Return ResourceManager.GetString("フルコートスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコート外用液.
        '''</summary>
        Friend ReadOnly Property フルコート外用液() As String
            Get
                Return ResourceManager.GetString("フルコート外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコート軟膏.
        '''</summary>
        Friend ReadOnly Property フルコート軟膏() As String
            Get
                Return ResourceManager.GetString("フルコート軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコナール.
        '''</summary>
        Friend ReadOnly Property フルコナール() As String
            Get
                Return ResourceManager.GetString("フルコナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコナゾール.
        '''</summary>
        Friend ReadOnly Property フルコナゾール() As String
            Get
                Return ResourceManager.GetString("フルコナゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコナゾール静注.
        '''</summary>
        Friend ReadOnly Property フルコナゾール静注() As String
            Get
                Return ResourceManager.GetString("フルコナゾール静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコナゾン.
        '''</summary>
        Friend ReadOnly Property フルコナゾン() As String
            Get
                Return ResourceManager.GetString("フルコナゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルコナメルク.
        '''</summary>
        Friend ReadOnly Property フルコナメルク() As String
            Get
                Return ResourceManager.GetString("フルコナメルク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルジアゼパム.
        '''</summary>
        Friend ReadOnly Property フルジアゼパム() As String
            Get
                Return ResourceManager.GetString("フルジアゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルシクロビン.
        '''</summary>
        Friend ReadOnly Property フルシクロビン() As String
            Get
                Return ResourceManager.GetString("フルシクロビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルジサール.
        '''</summary>
        Friend ReadOnly Property フルジサール() As String
            Get
                Return ResourceManager.GetString("フルジサール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルシトシン.
        '''</summary>
        Friend ReadOnly Property フルシトシン() As String
            Get
                Return ResourceManager.GetString("フルシトシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルスタン.
        '''</summary>
        Friend ReadOnly Property フルスタン() As String
            Get
                Return ResourceManager.GetString("フルスタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルスマリンＡ.
        '''</summary>
        Friend ReadOnly Property プルスマリンＡ() As String
            Get
                Return ResourceManager.GetString("プルスマリンＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルスルチアミン.
        '''</summary>
        Friend ReadOnly Property フルスルチアミン() As String
            Get
                Return ResourceManager.GetString("フルスルチアミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルスルチアミン塩酸塩.
        '''</summary>
        Friend ReadOnly Property フルスルチアミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("フルスルチアミン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルスルチアミン注.
        '''</summary>
        Friend ReadOnly Property フルスルチアミン注() As String
            Get
                Return ResourceManager.GetString("フルスルチアミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルゼニド.
        '''</summary>
        Friend ReadOnly Property プルゼニド() As String
            Get
                Return ResourceManager.GetString("プルゼニド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルタイドエアゾール吸入用.
        '''</summary>
        Friend ReadOnly Property フルタイドエアゾール吸入用() As String
            Get
                Return ResourceManager.GetString("フルタイドエアゾール吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルタイドディスカス.
        '''</summary>
        Friend ReadOnly Property フルタイドディスカス() As String
            Get
                Return ResourceManager.GetString("フルタイドディスカス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルタイドロタディスク.
        '''</summary>
        Friend ReadOnly Property フルタイドロタディスク() As String
            Get
                Return ResourceManager.GetString("フルタイドロタディスク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルタゾラム.
        '''</summary>
        Friend ReadOnly Property フルタゾラム() As String
            Get
                Return ResourceManager.GetString("フルタゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルタミド三角.
        '''</summary>
        Friend ReadOnly Property フルタミド三角() As String
            Get
                Return ResourceManager.GetString("フルタミド三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルタメルク三角.
        '''</summary>
        Friend ReadOnly Property フルタメルク三角() As String
            Get
                Return ResourceManager.GetString("フルタメルク三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルダラビンリン酸エステル三角.
        '''</summary>
        Friend ReadOnly Property フルダラビンリン酸エステル三角() As String
            Get
                Return ResourceManager.GetString("フルダラビンリン酸エステル三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルダラ三角.
        '''</summary>
        Friend ReadOnly Property フルダラ三角() As String
            Get
                Return ResourceManager.GetString("フルダラ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルダラ静注用三角.
        '''</summary>
        Friend ReadOnly Property フルダラ静注用三角() As String
            Get
                Return ResourceManager.GetString("フルダラ静注用三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカゾンフランカルボン酸エステル.
        '''</summary>
        Friend ReadOnly Property フルチカゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("フルチカゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカゾンフランカルボン酸エステルウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩.
        '''</summary>
        Friend ReadOnly Property フルチカゾンフランカルボン酸エステルウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩() As String
            Get
                Return ResourceManager.GetString("フルチカゾンフランカルボン酸エステルウメクリジニウム臭化物ビランテロールトリフェニル酢酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカゾンプロピオン酸エステル.
        '''</summary>
        Friend ReadOnly Property フルチカゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("フルチカゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカゾンプロピオン酸エステルホルモテロールフマル酸塩水和物.
        '''</summary>
        Friend ReadOnly Property フルチカゾンプロピオン酸エステルホルモテロールフマル酸塩水和物() As String
            Get
                Return ResourceManager.GetString("フルチカゾンプロピオン酸エステルホルモテロールフマル酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカゾンプロピオン酸エステル点鼻.
        '''</summary>
        Friend ReadOnly Property フルチカゾンプロピオン酸エステル点鼻() As String
            Get
                Return ResourceManager.GetString("フルチカゾンプロピオン酸エステル点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカゾン点鼻.
        '''</summary>
        Friend ReadOnly Property フルチカゾン点鼻() As String
            Get
                Return ResourceManager.GetString("フルチカゾン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルチカノーズ点鼻.
        '''</summary>
        Friend ReadOnly Property フルチカノーズ点鼻() As String
            Get
                Return ResourceManager.GetString("フルチカノーズ点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルツロン三角.
        '''</summary>
        Friend ReadOnly Property フルツロン三角() As String
            Get
                Return ResourceManager.GetString("フルツロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルティフォームエアゾール吸入用.
        '''</summary>
        Friend ReadOnly Property フルティフォームエアゾール吸入用() As String
            Get
                Return ResourceManager.GetString("フルティフォームエアゾール吸入用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルデカシン筋注.
        '''</summary>
        Friend ReadOnly Property フルデカシン筋注() As String
            Get
                Return ResourceManager.GetString("フルデカシン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルテメタモル.
        '''</summary>
        Friend ReadOnly Property フルテメタモル() As String
            Get
                Return ResourceManager.GetString("フルテメタモル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルトプラゼパム.
        '''</summary>
        Friend ReadOnly Property フルトプラゼパム() As String
            Get
                Return ResourceManager.GetString("フルトプラゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルトラース.
        '''</summary>
        Friend ReadOnly Property フルトラース() As String
            Get
                Return ResourceManager.GetString("フルトラース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルトリア.
        '''</summary>
        Friend ReadOnly Property フルトリア() As String
            Get
                Return ResourceManager.GetString("フルトリア", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルドロキシコルチド.
        '''</summary>
        Friend ReadOnly Property フルドロキシコルチド() As String
            Get
                Return ResourceManager.GetString("フルドロキシコルチド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルドロコルチゾン酢酸エステル.
        '''</summary>
        Friend ReadOnly Property フルドロコルチゾン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("フルドロコルチゾン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルナーゼ点鼻.
        '''</summary>
        Friend ReadOnly Property フルナーゼ点鼻() As String
            Get
                Return ResourceManager.GetString("フルナーゼ点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルナート.
        '''</summary>
        Friend ReadOnly Property フルナート() As String
            Get
                Return ResourceManager.GetString("フルナート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルナクリーム.
        '''</summary>
        Friend ReadOnly Property プルナクリーム() As String
            Get
                Return ResourceManager.GetString("プルナクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルナローション.
        '''</summary>
        Friend ReadOnly Property プルナローション() As String
            Get
                Return ResourceManager.GetString("プルナローション", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルニトラゼパム.
        '''</summary>
        Friend ReadOnly Property フルニトラゼパム() As String
            Get
                Return ResourceManager.GetString("フルニトラゼパム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルノサイド.
        '''</summary>
        Friend ReadOnly Property プルノサイド() As String
            Get
                Return ResourceManager.GetString("プルノサイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルバスタチン.
        '''</summary>
        Friend ReadOnly Property フルバスタチン() As String
            Get
                Return ResourceManager.GetString("フルバスタチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルバスタチンナトリウム.
        '''</summary>
        Friend ReadOnly Property フルバスタチンナトリウム() As String
            Get
                Return ResourceManager.GetString("フルバスタチンナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルフェナジン.
        '''</summary>
        Friend ReadOnly Property フルフェナジン() As String
            Get
                Return ResourceManager.GetString("フルフェナジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルフェナジンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property フルフェナジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("フルフェナジンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルフェナム酸アルミニウム.
        '''</summary>
        Friend ReadOnly Property フルフェナム酸アルミニウム() As String
            Get
                Return ResourceManager.GetString("フルフェナム酸アルミニウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブルフェン.
        '''</summary>
        Friend ReadOnly Property ブルフェン() As String
            Get
                Return ResourceManager.GetString("ブルフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルベアンコーワ.
        '''</summary>
        Friend ReadOnly Property フルベアンコーワ() As String
            Get
                Return ResourceManager.GetString("フルベアンコーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルベストラント三角.
        '''</summary>
        Friend ReadOnly Property フルベストラント三角() As String
            Get
                Return ResourceManager.GetString("フルベストラント三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルペン.
        '''</summary>
        Friend ReadOnly Property フルペン() As String
            Get
                Return ResourceManager.GetString("フルペン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルボキサミンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property フルボキサミンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("フルボキサミンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルポロン.
        '''</summary>
        Friend ReadOnly Property フルポロン() As String
            Get
                Return ResourceManager.GetString("フルポロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルマゼニル.
        '''</summary>
        Friend ReadOnly Property フルマゼニル() As String
            Get
                Return ResourceManager.GetString("フルマゼニル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルマリン静注.
        '''</summary>
        Friend ReadOnly Property フルマリン静注() As String
            Get
                Return ResourceManager.GetString("フルマリン静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルミスト点鼻液.
        '''</summary>
        Friend ReadOnly Property フルミスト点鼻液() As String
            Get
                Return ResourceManager.GetString("フルミスト点鼻液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルミノール.
        '''</summary>
        Friend ReadOnly Property フルミノール() As String
            Get
                Return ResourceManager.GetString("フルミノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルメジン.
        '''</summary>
        Friend ReadOnly Property フルメジン() As String
            Get
                Return ResourceManager.GetString("フルメジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルメジン糖衣.
        '''</summary>
        Friend ReadOnly Property フルメジン糖衣() As String
            Get
                Return ResourceManager.GetString("フルメジン糖衣", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルメタ.
        '''</summary>
        Friend ReadOnly Property フルメタ() As String
            Get
                Return ResourceManager.GetString("フルメタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルメトロン点眼.
        '''</summary>
        Friend ReadOnly Property フルメトロン点眼() As String
            Get
                Return ResourceManager.GetString("フルメトロン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルモザイル吸入.
        '''</summary>
        Friend ReadOnly Property プルモザイル吸入() As String
            Get
                Return ResourceManager.GetString("プルモザイル吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルラゼパム塩酸塩.
        '''</summary>
        Friend ReadOnly Property フルラゼパム塩酸塩() As String
            Get
                Return ResourceManager.GetString("フルラゼパム塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プルリフロキサシン.
        '''</summary>
        Friend ReadOnly Property プルリフロキサシン() As String
            Get
                Return ResourceManager.GetString("プルリフロキサシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルルバンパップ.
        '''</summary>
        Friend ReadOnly Property フルルバンパップ() As String
            Get
                Return ResourceManager.GetString("フルルバンパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルルビプロフェン.
        '''</summary>
        Friend ReadOnly Property フルルビプロフェン() As String
            Get
                Return ResourceManager.GetString("フルルビプロフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルルビプロフェンアキセチル.
        '''</summary>
        Friend ReadOnly Property フルルビプロフェンアキセチル() As String
            Get
                Return ResourceManager.GetString("フルルビプロフェンアキセチル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルルビプロフェンテープ.
        '''</summary>
        Friend ReadOnly Property フルルビプロフェンテープ() As String
            Get
                Return ResourceManager.GetString("フルルビプロフェンテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルルミン.
        '''</summary>
        Friend ReadOnly Property フルルミン() As String
            Get
                Return ResourceManager.GetString("フルルミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フルレール.
        '''</summary>
        Friend ReadOnly Property フルレール() As String
            Get
                Return ResourceManager.GetString("フルレール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレアミンP注.
        '''</summary>
        Friend ReadOnly Property プレアミンP注() As String
            Get
                Return ResourceManager.GetString("プレアミンP注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレアリン.
        '''</summary>
        Friend ReadOnly Property ブレアリン() As String
            Get
                Return ResourceManager.GetString("ブレアリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレアルピン.
        '''</summary>
        Friend ReadOnly Property プレアルピン() As String
            Get
                Return ResourceManager.GetString("プレアルピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレーザベス.
        '''</summary>
        Friend ReadOnly Property ブレーザベス() As String
            Get
                Return ResourceManager.GetString("ブレーザベス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレオＳ軟膏三角.
        '''</summary>
        Friend ReadOnly Property ブレオＳ軟膏三角() As String
            Get
                Return ResourceManager.GetString("ブレオＳ軟膏三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレオマイシン硫酸塩三角.
        '''</summary>
        Friend ReadOnly Property ブレオマイシン硫酸塩三角() As String
            Get
                Return ResourceManager.GetString("ブレオマイシン硫酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレオ注三角.
        '''</summary>
        Friend ReadOnly Property ブレオ注三角() As String
            Get
                Return ResourceManager.GetString("ブレオ注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレカイニド酢酸塩.
        '''</summary>
        Friend ReadOnly Property フレカイニド酢酸塩() As String
            Get
                Return ResourceManager.GetString("フレカイニド酢酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレガバリン.
        '''</summary>
        Friend ReadOnly Property プレガバリン() As String
            Get
                Return ResourceManager.GetString("プレガバリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレクスピプラゾール.
        '''</summary>
        Friend ReadOnly Property ブレクスピプラゾール() As String
            Get
                Return ResourceManager.GetString("ブレクスピプラゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレグナンジオール.
        '''</summary>
        Friend ReadOnly Property プレグナンジオール() As String
            Get
                Return ResourceManager.GetString("プレグナンジオール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレグランディン.
        '''</summary>
        Friend ReadOnly Property プレグランディン() As String
            Get
                Return ResourceManager.GetString("プレグランディン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレクルス.
        '''</summary>
        Friend ReadOnly Property ブレクルス() As String
            Get
                Return ResourceManager.GetString("ブレクルス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレコート.
        '''</summary>
        Friend ReadOnly Property プレコート() As String
            Get
                Return ResourceManager.GetString("プレコート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレザニール.
        '''</summary>
        Friend ReadOnly Property フレザニール() As String
            Get
                Return ResourceManager.GetString("フレザニール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレジコビックス配合.
        '''</summary>
        Friend ReadOnly Property プレジコビックス配合() As String
            Get
                Return ResourceManager.GetString("プレジコビックス配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレシン.
        '''</summary>
        Friend ReadOnly Property ブレシン() As String
            Get
                Return ResourceManager.GetString("ブレシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレスタゾール.
        '''</summary>
        Friend ReadOnly Property プレスタゾール() As String
            Get
                Return ResourceManager.GetString("プレスタゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレストル.
        '''</summary>
        Friend ReadOnly Property フレストル() As String
            Get
                Return ResourceManager.GetString("フレストル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレストロン.
        '''</summary>
        Friend ReadOnly Property プレストロン() As String
            Get
                Return ResourceManager.GetString("プレストロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレストロン三角.
        '''</summary>
        Friend ReadOnly Property プレストロン三角() As String
            Get
                Return ResourceManager.GetString("プレストロン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレスフォール.
        '''</summary>
        Friend ReadOnly Property プレスフォール() As String
            Get
                Return ResourceManager.GetString("プレスフォール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレスミンS注.
        '''</summary>
        Friend ReadOnly Property フレスミンS注() As String
            Get
                Return ResourceManager.GetString("フレスミンS注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレセデックス静注液.
        '''</summary>
        Friend ReadOnly Property プレセデックス静注液() As String
            Get
                Return ResourceManager.GetString("プレセデックス静注液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレタール.
        '''</summary>
        Friend ReadOnly Property プレタール() As String
            Get
                Return ResourceManager.GetString("プレタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレタスミン.
        '''</summary>
        Friend ReadOnly Property プレタスミン() As String
            Get
                Return ResourceManager.GetString("プレタスミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレックス.
        '''</summary>
        Friend ReadOnly Property フレックス() As String
            Get
                Return ResourceManager.GetString("フレックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレディニン.
        '''</summary>
        Friend ReadOnly Property ブレディニン() As String
            Get
                Return ResourceManager.GetString("ブレディニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロン.
        '''</summary>
        Friend ReadOnly Property プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("プレドニゾロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロンクリーム.
        '''</summary>
        Friend ReadOnly Property プレドニゾロンクリーム() As String
            Get
                Return ResourceManager.GetString("プレドニゾロンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロンコハク酸エステルナトリウム.
        '''</summary>
        Friend ReadOnly Property プレドニゾロンコハク酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("プレドニゾロンコハク酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロンファルネシル酸エステル.
        '''</summary>
        Friend ReadOnly Property プレドニゾロンファルネシル酸エステル() As String
            Get
                Return ResourceManager.GetString("プレドニゾロンファルネシル酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロンリン酸エステルナトリウム.
        '''</summary>
        Friend ReadOnly Property プレドニゾロンリン酸エステルナトリウム() As String
            Get
                Return ResourceManager.GetString("プレドニゾロンリン酸エステルナトリウム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロン吉草酸エステル酢酸エステル.
        '''</summary>
        Friend ReadOnly Property プレドニゾロン吉草酸エステル酢酸エステル() As String
            Get
                Return ResourceManager.GetString("プレドニゾロン吉草酸エステル酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロン吉草酸エステル酢酸エステル軟膏.
        '''</summary>
        Friend ReadOnly Property プレドニゾロン吉草酸エステル酢酸エステル軟膏() As String
            Get
                Return ResourceManager.GetString("プレドニゾロン吉草酸エステル酢酸エステル軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロン軟膏.
        '''</summary>
        Friend ReadOnly Property プレドニゾロン軟膏() As String
            Get
                Return ResourceManager.GetString("プレドニゾロン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロン酢酸エステル.
        '''</summary>
        Friend ReadOnly Property プレドニゾロン酢酸エステル() As String
            Get
                Return ResourceManager.GetString("プレドニゾロン酢酸エステル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニゾロン酢酸エステル眼軟膏.
        '''</summary>
        Friend ReadOnly Property プレドニゾロン酢酸エステル眼軟膏() As String
            Get
                Return ResourceManager.GetString("プレドニゾロン酢酸エステル眼軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニン.
        '''</summary>
        Friend ReadOnly Property プレドニン() As String
            Get
                Return ResourceManager.GetString("プレドニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニン眼.
        '''</summary>
        Friend ReadOnly Property プレドニン眼() As String
            Get
                Return ResourceManager.GetString("プレドニン眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドニン眼軟膏.
        '''</summary>
        Friend ReadOnly Property プレドニン眼軟膏() As String
            Get
                Return ResourceManager.GetString("プレドニン眼軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドネマ注腸.
        '''</summary>
        Friend ReadOnly Property プレドネマ注腸() As String
            Get
                Return ResourceManager.GetString("プレドネマ注腸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドハン.
        '''</summary>
        Friend ReadOnly Property プレドハン() As String
            Get
                Return ResourceManager.GetString("プレドハン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレトモール.
        '''</summary>
        Friend ReadOnly Property プレトモール() As String
            Get
                Return ResourceManager.GetString("プレトモール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレドリック.
        '''</summary>
        Friend ReadOnly Property プレドリック() As String
            Get
                Return ResourceManager.GetString("プレドリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレニード.
        '''</summary>
        Friend ReadOnly Property フレニード() As String
            Get
                Return ResourceManager.GetString("フレニード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレバイミス.
        '''</summary>
        Friend ReadOnly Property プレバイミス() As String
            Get
                Return ResourceManager.GetString("プレバイミス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレバイミス点滴静注.
        '''</summary>
        Friend ReadOnly Property プレバイミス点滴静注() As String
            Get
                Return ResourceManager.GetString("プレバイミス点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレビタS注.
        '''</summary>
        Friend ReadOnly Property プレビタS注() As String
            Get
                Return ResourceManager.GetString("プレビタS注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレビブロック注.
        '''</summary>
        Friend ReadOnly Property ブレビブロック注() As String
            Get
                Return ResourceManager.GetString("ブレビブロック注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレベナー13水性懸濁注.
        '''</summary>
        Friend ReadOnly Property プレベナー13水性懸濁注() As String
            Get
                Return ResourceManager.GetString("プレベナー13水性懸濁注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレベナー20水性懸濁注.
        '''</summary>
        Friend ReadOnly Property プレベナー20水性懸濁注() As String
            Get
                Return ResourceManager.GetString("プレベナー20水性懸濁注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレポダイン.
        '''</summary>
        Friend ReadOnly Property プレポダイン() As String
            Get
                Return ResourceManager.GetString("プレポダイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレマネズマブ.
        '''</summary>
        Friend ReadOnly Property フレマネズマブ() As String
            Get
                Return ResourceManager.GetString("フレマネズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレマラート.
        '''</summary>
        Friend ReadOnly Property ブレマラート() As String
            Get
                Return ResourceManager.GetString("ブレマラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレマリン.
        '''</summary>
        Friend ReadOnly Property プレマリン() As String
            Get
                Return ResourceManager.GetString("プレマリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレミネント配合.
        '''</summary>
        Friend ReadOnly Property プレミネント配合() As String
            Get
                Return ResourceManager.GetString("プレミネント配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フレムフィリン.
        '''</summary>
        Friend ReadOnly Property フレムフィリン() As String
            Get
                Return ResourceManager.GetString("フレムフィリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレラジン.
        '''</summary>
        Friend ReadOnly Property プレラジン() As String
            Get
                Return ResourceManager.GetString("プレラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレラン.
        '''</summary>
        Friend ReadOnly Property プレラン() As String
            Get
                Return ResourceManager.GetString("プレラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレリキサホル.
        '''</summary>
        Friend ReadOnly Property プレリキサホル() As String
            Get
                Return ResourceManager.GetString("プレリキサホル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレロン.
        '''</summary>
        Friend ReadOnly Property プレロン() As String
            Get
                Return ResourceManager.GetString("プレロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブレンツキシマブベドチン三角.
        '''</summary>
        Friend ReadOnly Property ブレンツキシマブベドチン三角() As String
            Get
                Return ResourceManager.GetString("ブレンツキシマブベドチン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プレント.
        '''</summary>
        Friend ReadOnly Property プレント() As String
            Get
                Return ResourceManager.GetString("プレント", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロアリシン.
        '''</summary>
        Friend ReadOnly Property プロアリシン() As String
            Get
                Return ResourceManager.GetString("プロアリシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロイメンド点滴静注三角.
        '''</summary>
        Friend ReadOnly Property プロイメンド点滴静注三角() As String
            Get
                Return ResourceManager.GetString("プロイメンド点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロウペス膣用.
        '''</summary>
        Friend ReadOnly Property プロウペス膣用() As String
            Get
                Return ResourceManager.GetString("プロウペス膣用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロエスタ三角.
        '''</summary>
        Friend ReadOnly Property プロエスタ三角() As String
            Get
                Return ResourceManager.GetString("プロエスタ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブローミィ.
        '''</summary>
        Friend ReadOnly Property ブローミィ() As String
            Get
                Return ResourceManager.GetString("ブローミィ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカインアミド塩酸塩.
        '''</summary>
        Friend ReadOnly Property プロカインアミド塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロカインアミド塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカイン塩酸塩注.
        '''</summary>
        Friend ReadOnly Property プロカイン塩酸塩注() As String
            Get
                Return ResourceManager.GetString("プロカイン塩酸塩注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカテロール塩酸塩.
        '''</summary>
        Friend ReadOnly Property プロカテロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("プロカテロール塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカテロール塩酸塩水和物.
        '''</summary>
        Friend ReadOnly Property プロカテロール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("プロカテロール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカニン注.
        '''</summary>
        Friend ReadOnly Property プロカニン注() As String
            Get
                Return ResourceManager.GetString("プロカニン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカプチン.
        '''</summary>
        Friend ReadOnly Property プロカプチン() As String
            Get
                Return ResourceManager.GetString("プロカプチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロカルバジン塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property プロカルバジン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("プロカルバジン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フロキシール.
        '''</summary>
        Friend ReadOnly Property フロキシール() As String
            Get
                Return ResourceManager.GetString("フロキシール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロキシフィリン.
        '''</summary>
        Friend ReadOnly Property プロキシフィリン() As String
            Get
                Return ResourceManager.GetString("プロキシフィリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロギノンデポー筋注.
        '''</summary>
        Friend ReadOnly Property プロギノンデポー筋注() As String
            Get
                Return ResourceManager.GetString("プロギノンデポー筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブロキレート点眼.
        '''</summary>
        Friend ReadOnly Property ブロキレート点眼() As String
            Get
                Return ResourceManager.GetString("ブロキレート点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フロキン.
        '''</summary>
        Friend ReadOnly Property フロキン() As String
            Get
                Return ResourceManager.GetString("フロキン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プログット.
        '''</summary>
        Friend ReadOnly Property プログット() As String
            Get
                Return ResourceManager.GetString("プログット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロクトセディル.
        '''</summary>
        Friend ReadOnly Property プロクトセディル() As String
            Get
                Return ResourceManager.GetString("プロクトセディル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロクトセディル坐薬.
        '''</summary>
        Friend ReadOnly Property プロクトセディル坐薬() As String
            Get
                Return ResourceManager.GetString("プロクトセディル坐薬", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロクトセディル軟膏.
        '''</summary>
        Friend ReadOnly Property プロクトセディル軟膏() As String
            Get
                Return ResourceManager.GetString("プロクトセディル軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プログラフ.
        '''</summary>
        Friend ReadOnly Property プログラフ() As String
            Get
                Return ResourceManager.GetString("プログラフ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブロクリンＬ.
        '''</summary>
        Friend ReadOnly Property ブロクリンＬ() As String
            Get
                Return ResourceManager.GetString("ブロクリンＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プログルミド.
        '''</summary>
        Friend ReadOnly Property プログルミド() As String
            Get
                Return ResourceManager.GetString("プログルミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プログルメタシンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property プログルメタシンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("プログルメタシンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロクレイン.
        '''</summary>
        Friend ReadOnly Property プロクレイン() As String
            Get
                Return ResourceManager.GetString("プロクレイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロクロルペラジン.
        '''</summary>
        Friend ReadOnly Property プロクロルペラジン() As String
            Get
                Return ResourceManager.GetString("プロクロルペラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロクロルペラジンマレイン酸塩.
        '''</summary>
        Friend ReadOnly Property プロクロルペラジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("プロクロルペラジンマレイン酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲステロン.
        '''</summary>
        Friend ReadOnly Property プロゲステロン() As String
            Get
                Return ResourceManager.GetString("プロゲステロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲステロン筋注.
        '''</summary>
        Friend ReadOnly Property プロゲステロン筋注() As String
            Get
                Return ResourceManager.GetString("プロゲステロン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲストン.
        '''</summary>
        Friend ReadOnly Property プロゲストン() As String
            Get
                Return ResourceManager.GetString("プロゲストン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲストン２００三角.
        '''</summary>
        Friend ReadOnly Property プロゲストン２００三角() As String
            Get
                Return ResourceManager.GetString("プロゲストン２００三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲストンデポー筋注.
        '''</summary>
        Friend ReadOnly Property プロゲストンデポー筋注() As String
            Get
                Return ResourceManager.GetString("プロゲストンデポー筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲデポー筋注.
        '''</summary>
        Friend ReadOnly Property プロゲデポー筋注() As String
            Get
                Return ResourceManager.GetString("プロゲデポー筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゲホルモン筋注.
        '''</summary>
        Friend ReadOnly Property プロゲホルモン筋注() As String
            Get
                Return ResourceManager.GetString("プロゲホルモン筋注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロゴーギュ.
        '''</summary>
        Friend ReadOnly Property プロゴーギュ() As String
            Get
                Return ResourceManager.GetString("プロゴーギュ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロコサイド.
        '''</summary>
        Friend ReadOnly Property プロコサイド() As String
            Get
                Return ResourceManager.GetString("プロコサイド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロサイリン.
        '''</summary>
        Friend ReadOnly Property プロサイリン() As String
            Get
                Return ResourceManager.GetString("プロサイリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロジフ静注.
        '''</summary>
        Friend ReadOnly Property プロジフ静注() As String
            Get
                Return ResourceManager.GetString("プロジフ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フロジン外用液.
        '''</summary>
        Friend ReadOnly Property フロジン外用液() As String
            Get
                Return ResourceManager.GetString("フロジン外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスエード.
        '''</summary>
        Friend ReadOnly Property プロスエード() As String
            Get
                Return ResourceManager.GetString("プロスエード", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブロスターＭ.
        '''</summary>
        Friend ReadOnly Property ブロスターＭ() As String
            Get
                Return ResourceManager.GetString("ブロスターＭ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタール.
        '''</summary>
        Friend ReadOnly Property プロスタール() As String
            Get
                Return ResourceManager.GetString("プロスタール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタールＬ三角.
        '''</summary>
        Friend ReadOnly Property プロスタールＬ三角() As String
            Get
                Return ResourceManager.GetString("プロスタールＬ三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタール三角.
        '''</summary>
        Friend ReadOnly Property プロスタール三角() As String
            Get
                Return ResourceManager.GetString("プロスタール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタグランジンＥ２.
        '''</summary>
        Friend ReadOnly Property プロスタグランジンＥ２() As String
            Get
                Return ResourceManager.GetString("プロスタグランジンＥ２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタット.
        '''</summary>
        Friend ReadOnly Property プロスタット() As String
            Get
                Return ResourceManager.GetString("プロスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタット三角.
        '''</summary>
        Friend ReadOnly Property プロスタット三角() As String
            Get
                Return ResourceManager.GetString("プロスタット三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタリン.
        '''</summary>
        Friend ReadOnly Property プロスタリン() As String
            Get
                Return ResourceManager.GetString("プロスタリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタルモンＥ.
        '''</summary>
        Friend ReadOnly Property プロスタルモンＥ() As String
            Get
                Return ResourceManager.GetString("プロスタルモンＥ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタルモンF注.
        '''</summary>
        Friend ReadOnly Property プロスタルモンF注() As String
            Get
                Return ResourceManager.GetString("プロスタルモンF注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタンディン注.
        '''</summary>
        Friend ReadOnly Property プロスタンディン注() As String
            Get
                Return ResourceManager.GetString("プロスタンディン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスタンディン軟膏.
        '''</summary>
        Friend ReadOnly Property プロスタンディン軟膏() As String
            Get
                Return ResourceManager.GetString("プロスタンディン軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスナー.
        '''</summary>
        Friend ReadOnly Property プロスナー() As String
            Get
                Return ResourceManager.GetString("プロスナー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスペリン.
        '''</summary>
        Friend ReadOnly Property プロスペリン() As String
            Get
                Return ResourceManager.GetString("プロスペリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブロスマブ.
        '''</summary>
        Friend ReadOnly Property ブロスマブ() As String
            Get
                Return ResourceManager.GetString("ブロスマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロスルチアミン.
        '''</summary>
        Friend ReadOnly Property プロスルチアミン() As String
            Get
                Return ResourceManager.GetString("プロスルチアミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロセキソール三角.
        '''</summary>
        Friend ReadOnly Property プロセキソール三角() As String
            Get
                Return ResourceManager.GetString("プロセキソール三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フロセミド.
        '''</summary>
        Friend ReadOnly Property フロセミド() As String
            Get
                Return ResourceManager.GetString("フロセミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フロセミド注.
        '''</summary>
        Friend ReadOnly Property フロセミド注() As String
            Get
                Return ResourceManager.GetString("フロセミド注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブロゾーム.
        '''</summary>
        Friend ReadOnly Property ブロゾーム() As String
            Get
                Return ResourceManager.GetString("ブロゾーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロターゲン.
        '''</summary>
        Friend ReadOnly Property プロターゲン() As String
            Get
                Return ResourceManager.GetString("プロターゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to フロダーム.
        '''</summary>
        Friend ReadOnly Property フロダーム() As String
            Get
                Return ResourceManager.GetString("フロダーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロタノールL注.
        '''</summary>
        Friend ReadOnly Property プロタノールL注() As String
            Get
                Return ResourceManager.GetString("プロタノールL注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロタノールＳ.
        '''</summary>
        Friend ReadOnly Property プロタノールＳ() As String
            Get
                Return ResourceManager.GetString("プロタノールＳ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロタミン硫酸塩静注.
        '''</summary>
        Friend ReadOnly Property プロタミン硫酸塩静注() As String
            Get
                Return ResourceManager.GetString("プロタミン硫酸塩静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ブロダルマブ.
        '''</summary>
        Friend ReadOnly Property ブロダルマブ() As String
            Get
                Return ResourceManager.GetString("ブロダルマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロチアデン.
        '''</summary>
        Friend ReadOnly Property プロチアデン() As String
            Get
                Return ResourceManager.GetString("プロチアデン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to プロチカゾン点鼻.
        '''</summary>
        Friend ReadOnly Property プロチカゾン点鼻() As String
            Get
                Return ResourceManager.GetString("プロチカゾン点鼻", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
