Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property お薬事典2025説明書5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2025説明書5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property お薬事典2026説明書() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2026説明書", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property お薬事典2027説明書() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("お薬事典2027説明書", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property カージリン() As String
            Get
                Return ResourceManager.GetString("カージリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガーダシル水性懸濁筋注() As String
            Get
                Return ResourceManager.GetString("ガーダシル水性懸濁筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カーバグル() As String
            Get
                Return ResourceManager.GetString("カーバグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カーボスター透析剤() As String
            Get
                Return ResourceManager.GetString("カーボスター透析剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カーマスプラスター() As String
            Get
                Return ResourceManager.GetString("カーマスプラスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カームダン() As String
            Get
                Return ResourceManager.GetString("カームダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガーランド() As String
            Get
                Return ResourceManager.GetString("ガーランド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガイサール() As String
            Get
                Return ResourceManager.GetString("ガイサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイトリル三角() As String
            Get
                Return ResourceManager.GetString("カイトリル三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイトリル注三角() As String
            Get
                Return ResourceManager.GetString("カイトリル注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイトロン() As String
            Get
                Return ResourceManager.GetString("カイトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイノチームクリーム() As String
            Get
                Return ResourceManager.GetString("カイノチームクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイノチーム軟膏() As String
            Get
                Return ResourceManager.GetString("カイノチーム軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイプロリス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("カイプロリス点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイマックス() As String
            Get
                Return ResourceManager.GetString("カイマックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガイヨウ艾葉() As String
            Get
                Return ResourceManager.GetString("ガイヨウ艾葉", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガイレス() As String
            Get
                Return ResourceManager.GetString("ガイレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カイロック() As String
            Get
                Return ResourceManager.GetString("カイロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガウトマロン() As String
            Get
                Return ResourceManager.GetString("ガウトマロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カオルトーン() As String
            Get
                Return ResourceManager.GetString("カオルトーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カグダリン() As String
            Get
                Return ResourceManager.GetString("カグダリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カサールクリーム() As String
            Get
                Return ResourceManager.GetString("カサールクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガザイバ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ガザイバ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カサンミル() As String
            Get
                Return ResourceManager.GetString("カサンミル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カシュウ何首烏() As String
            Get
                Return ResourceManager.GetString("カシュウ何首烏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カシリビマブイムデビマブ() As String
            Get
                Return ResourceManager.GetString("カシリビマブイムデビマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カシワドール静注() As String
            Get
                Return ResourceManager.GetString("カシワドール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスイサン() As String
            Get
                Return ResourceManager.GetString("ガスイサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスえそ抗毒素() As String
            Get
                Return ResourceManager.GetString("ガスえそ抗毒素", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスオール() As String
            Get
                Return ResourceManager.GetString("ガスオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスコン() As String
            Get
                Return ResourceManager.GetString("ガスコン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスサール() As String
            Get
                Return ResourceManager.GetString("ガスサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスセプト() As String
            Get
                Return ResourceManager.GetString("ガスセプト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスター() As String
            Get
                Return ResourceManager.GetString("ガスター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスターＤ() As String
            Get
                Return ResourceManager.GetString("ガスターＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスター注() As String
            Get
                Return ResourceManager.GetString("ガスター注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスチーム() As String
            Get
                Return ResourceManager.GetString("ガスチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガステール() As String
            Get
                Return ResourceManager.GetString("ガステール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガストシオン() As String
            Get
                Return ResourceManager.GetString("ガストシオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスドック() As String
            Get
                Return ResourceManager.GetString("ガスドック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガストローム() As String
            Get
                Return ResourceManager.GetString("ガストローム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガストロゼピン() As String
            Get
                Return ResourceManager.GetString("ガストロゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガストロメット() As String
            Get
                Return ResourceManager.GetString("ガストロメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスペラジン() As String
            Get
                Return ResourceManager.GetString("ガスペラジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスポート() As String
            Get
                Return ResourceManager.GetString("ガスポート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カスポファンギン酢酸塩() As String
            Get
                Return ResourceManager.GetString("カスポファンギン酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カズマリン() As String
            Get
                Return ResourceManager.GetString("カズマリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カズミランＧ() As String
            Get
                Return ResourceManager.GetString("カズミランＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスメット() As String
            Get
                Return ResourceManager.GetString("ガスメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスモチン() As String
            Get
                Return ResourceManager.GetString("ガスモチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスリック() As String
            Get
                Return ResourceManager.GetString("ガスリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスロイル() As String
            Get
                Return ResourceManager.GetString("ガスロイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガスロンＮ() As String
            Get
                Return ResourceManager.GetString("ガスロンＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カゼイ菌() As String
            Get
                Return ResourceManager.GetString("カゼイ菌", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カセルミン() As String
            Get
                Return ResourceManager.GetString("カセルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カソデックス三角() As String
            Get
                Return ResourceManager.GetString("カソデックス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カタクロット注射液() As String
            Get
                Return ResourceManager.GetString("カタクロット注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カタプレス() As String
            Get
                Return ResourceManager.GetString("カタプレス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カタリンＫ点眼用() As String
            Get
                Return ResourceManager.GetString("カタリンＫ点眼用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カタリン点眼用() As String
            Get
                Return ResourceManager.GetString("カタリン点眼用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガタンプル() As String
            Get
                Return ResourceManager.GetString("ガタンプル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カチーフＮ() As String
            Get
                Return ResourceManager.GetString("カチーフＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガチフロキサシン水和物() As String
            Get
                Return ResourceManager.GetString("ガチフロキサシン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガチフロ点眼() As String
            Get
                Return ResourceManager.GetString("ガチフロ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カチレット() As String
            Get
                Return ResourceManager.GetString("カチレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カッコンカジュツブトウ葛根加朮附湯() As String
            Get
                Return ResourceManager.GetString("カッコンカジュツブトウ葛根加朮附湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カッコントウカセンキュウシンイ葛根湯加川芎辛夷() As String
            Get
                Return ResourceManager.GetString("カッコントウカセンキュウシンイ葛根湯加川芎辛夷", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カッコントウ葛根湯() As String
            Get
                Return ResourceManager.GetString("カッコントウ葛根湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カッコン葛根() As String
            Get
                Return ResourceManager.GetString("カッコン葛根", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カッセキ滑石() As String
            Get
                Return ResourceManager.GetString("カッセキ滑石", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カディアン三角() As String
            Get
                Return ResourceManager.GetString("カディアン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カデチア配合() As String
            Get
                Return ResourceManager.GetString("カデチア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カデックス() As String
            Get
                Return ResourceManager.GetString("カデックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カテノミン() As String
            Get
                Return ResourceManager.GetString("カテノミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カテハット() As String
            Get
                Return ResourceManager.GetString("カテハット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カデメシン() As String
            Get
                Return ResourceManager.GetString("カデメシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カデュエット配合() As String
            Get
                Return ResourceManager.GetString("カデュエット配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガドクアトラン水和物() As String
            Get
                Return ResourceManager.GetString("ガドクアトラン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カドサイラ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("カドサイラ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カトナプロン() As String
            Get
                Return ResourceManager.GetString("カトナプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カトプロン() As String
            Get
                Return ResourceManager.GetString("カトプロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カトラジール() As String
            Get
                Return ResourceManager.GetString("カトラジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カトリデカコグ() As String
            Get
                Return ResourceManager.GetString("カトリデカコグ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カトレップ() As String
            Get
                Return ResourceManager.GetString("カトレップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カトレップパップ() As String
            Get
                Return ResourceManager.GetString("カトレップパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナキヌマブ() As String
            Get
                Return ResourceManager.GetString("カナキヌマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナグリフロジン水和物() As String
            Get
                Return ResourceManager.GetString("カナグリフロジン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナグル() As String
            Get
                Return ResourceManager.GetString("カナグル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガナトン() As String
            Get
                Return ResourceManager.GetString("ガナトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナマイシン() As String
            Get
                Return ResourceManager.GetString("カナマイシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナマイシン一硫酸塩() As String
            Get
                Return ResourceManager.GetString("カナマイシン一硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナマイシン硫酸塩注() As String
            Get
                Return ResourceManager.GetString("カナマイシン硫酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カナリア配合() As String
            Get
                Return ResourceManager.GetString("カナリア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガニレスト皮下注() As String
            Get
                Return ResourceManager.GetString("ガニレスト皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガニレリクス酢酸塩() As String
            Get
                Return ResourceManager.GetString("ガニレリクス酢酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カヌマ点滴静注() As String
            Get
                Return ResourceManager.GetString("カヌマ点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カバサール() As String
            Get
                Return ResourceManager.GetString("カバサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カバジタキセルアセトン付加物三角() As String
            Get
                Return ResourceManager.GetString("カバジタキセルアセトン付加物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガバペン() As String
            Get
                Return ResourceManager.GetString("ガバペン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガバペンチン() As String
            Get
                Return ResourceManager.GetString("ガバペンチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガバペンチンエナカルビル() As String
            Get
                Return ResourceManager.GetString("ガバペンチンエナカルビル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カビゲイル注() As String
            Get
                Return ResourceManager.GetString("カビゲイル注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カピステン筋注() As String
            Get
                Return ResourceManager.GetString("カピステン筋注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カピバセルチブ三角() As String
            Get
                Return ResourceManager.GetString("カピバセルチブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カフェイン() As String
            Get
                Return ResourceManager.GetString("カフェイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カフェイン水和物() As String
            Get
                Return ResourceManager.GetString("カフェイン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カフコデＮ配合() As String
            Get
                Return ResourceManager.GetString("カフコデＮ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプシール() As String
            Get
                Return ResourceManager.GetString("カプシール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプセーフ() As String
            Get
                Return ResourceManager.GetString("カプセーフ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプテレノール() As String
            Get
                Return ResourceManager.GetString("カプテレノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプトプリル() As String
            Get
                Return ResourceManager.GetString("カプトプリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプトリル() As String
            Get
                Return ResourceManager.GetString("カプトリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプトリルR() As String
            Get
                Return ResourceManager.GetString("カプトリルR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプトルナ() As String
            Get
                Return ResourceManager.GetString("カプトルナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプマチニブ塩酸塩水和物三角() As String
            Get
                Return ResourceManager.GetString("カプマチニブ塩酸塩水和物三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプラシズマブ() As String
            Get
                Return ResourceManager.GetString("カプラシズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カブリビ注() As String
            Get
                Return ResourceManager.GetString("カブリビ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カプレルサ三角() As String
            Get
                Return ResourceManager.GetString("カプレルサ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガベキサートメシル酸塩注() As String
            Get
                Return ResourceManager.GetString("ガベキサートメシル酸塩注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カペシタビン三角() As String
            Get
                Return ResourceManager.GetString("カペシタビン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カベルゴリン() As String
            Get
                Return ResourceManager.GetString("カベルゴリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カボザンチニブリンゴ酸塩三角() As String
            Get
                Return ResourceManager.GetString("カボザンチニブリンゴ酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カボテグラビルナトリウム() As String
            Get
                Return ResourceManager.GetString("カボテグラビルナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カポテック() As String
            Get
                Return ResourceManager.GetString("カポテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カボメティクス三角() As String
            Get
                Return ResourceManager.GetString("カボメティクス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カミキヒトウ加味帰脾湯() As String
            Get
                Return ResourceManager.GetString("カミキヒトウ加味帰脾湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カミショウヨウサン加味逍遙散() As String
            Get
                Return ResourceManager.GetString("カミショウヨウサン加味逍遙散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カムザイオス() As String
            Get
                Return ResourceManager.GetString("カムザイオス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カムシア配合() As String
            Get
                Return ResourceManager.GetString("カムシア配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カムリード() As String
            Get
                Return ResourceManager.GetString("カムリード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カムリトン() As String
            Get
                Return ResourceManager.GetString("カムリトン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カモエント() As String
            Get
                Return ResourceManager.GetString("カモエント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カモスタール() As String
            Get
                Return ResourceManager.GetString("カモスタール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カモスタットメシル酸塩() As String
            Get
                Return ResourceManager.GetString("カモスタットメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カモステート() As String
            Get
                Return ResourceManager.GetString("カモステート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カモストン() As String
            Get
                Return ResourceManager.GetString("カモストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カモタット() As String
            Get
                Return ResourceManager.GetString("カモタット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガモファー() As String
            Get
                Return ResourceManager.GetString("ガモファー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カラシミーゼ() As String
            Get
                Return ResourceManager.GetString("カラシミーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガラダシマブ() As String
            Get
                Return ResourceManager.GetString("ガラダシマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガラフォルド() As String
            Get
                Return ResourceManager.GetString("ガラフォルド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カラミン() As String
            Get
                Return ResourceManager.GetString("カラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カラミンローション() As String
            Get
                Return ResourceManager.GetString("カラミンローション", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガランターゼ() As String
            Get
                Return ResourceManager.GetString("ガランターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガランタミン() As String
            Get
                Return ResourceManager.GetString("ガランタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガランタミン臭化水素酸塩() As String
            Get
                Return ResourceManager.GetString("ガランタミン臭化水素酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガリアファーム68Ge68Gaジェネレータ三角() As String
            Get
                Return ResourceManager.GetString("ガリアファーム68Ge68Gaジェネレータ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリアント() As String
            Get
                Return ResourceManager.GetString("カリアント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリーユニ点眼() As String
            Get
                Return ResourceManager.GetString("カリーユニ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリエード() As String
            Get
                Return ResourceManager.GetString("カリエード", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリクレイン() As String
            Get
                Return ResourceManager.GetString("カリクレイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリクロモン() As String
            Get
                Return ResourceManager.GetString("カリクロモン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリジノゲナーゼ() As String
            Get
                Return ResourceManager.GetString("カリジノゲナーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリセラム() As String
            Get
                Return ResourceManager.GetString("カリセラム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリセラムＮａ() As String
            Get
                Return ResourceManager.GetString("カリセラムＮａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリメート() As String
            Get
                Return ResourceManager.GetString("カリメート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カリレチンＳ() As String
            Get
                Return ResourceManager.GetString("カリレチンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルエット() As String
            Get
                Return ResourceManager.GetString("カルエット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガルカネズマブ() As String
            Get
                Return ResourceManager.GetString("ガルカネズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルグート() As String
            Get
                Return ResourceManager.GetString("カルグート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルグルミン酸() As String
            Get
                Return ResourceManager.GetString("カルグルミン酸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルケンス三角() As String
            Get
                Return ResourceManager.GetString("カルケンス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルコーパ配合() As String
            Get
                Return ResourceManager.GetString("カルコーパ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルジール() As String
            Get
                Return ResourceManager.GetString("カルジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルジオルフトＬ() As String
            Get
                Return ResourceManager.GetString("カルジオルフトＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシオロール() As String
            Get
                Return ResourceManager.GetString("カルシオロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシタミン() As String
            Get
                Return ResourceManager.GetString("カルシタミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシタロール() As String
            Get
                Return ResourceManager.GetString("カルシタロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシトラン注() As String
            Get
                Return ResourceManager.GetString("カルシトラン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシトリオール() As String
            Get
                Return ResourceManager.GetString("カルシトリオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシトリオール静注() As String
            Get
                Return ResourceManager.GetString("カルシトリオール静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシポトリオール() As String
            Get
                Return ResourceManager.GetString("カルシポトリオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルシポトリオール水和物ベタメタゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("カルシポトリオール水和物ベタメタゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ガルスルファーゼ() As String
            Get
                Return ResourceManager.GetString("ガルスルファーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルスロット() As String
            Get
                Return ResourceManager.GetString("カルスロット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルセド注三角() As String
            Get
                Return ResourceManager.GetString("カルセド注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルソント() As String
            Get
                Return ResourceManager.GetString("カルソント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルタゴン() As String
            Get
                Return ResourceManager.GetString("カルタゴン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルタゾン() As String
            Get
                Return ResourceManager.GetString("カルタゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルタレチン() As String
            Get
                Return ResourceManager.GetString("カルタレチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルタン() As String
            Get
                Return ResourceManager.GetString("カルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルチコール末() As String
            Get
                Return ResourceManager.GetString("カルチコール末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルチコール注() As String
            Get
                Return ResourceManager.GetString("カルチコール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルテオロール塩酸塩() As String
            Get
                Return ResourceManager.GetString("カルテオロール塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルテオロール塩酸塩点眼() As String
            Get
                Return ResourceManager.GetString("カルテオロール塩酸塩点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルテオロール点眼() As String
            Get
                Return ResourceManager.GetString("カルテオロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルデナリン() As String
            Get
                Return ResourceManager.GetString("カルデナリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルデミン() As String
            Get
                Return ResourceManager.GetString("カルデミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルテロール() As String
            Get
                Return ResourceManager.GetString("カルテロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルトール() As String
            Get
                Return ResourceManager.GetString("カルトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルドナン() As String
            Get
                Return ResourceManager.GetString("カルドナン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルトラン() As String
            Get
                Return ResourceManager.GetString("カルトラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルナクリン() As String
            Get
                Return ResourceManager.GetString("カルナクリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルナコール() As String
            Get
                Return ResourceManager.GetString("カルナコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルナタールＴＰ() As String
            Get
                Return ResourceManager.GetString("カルナタールＴＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルニアチン() As String
            Get
                Return ResourceManager.GetString("カルニアチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルネート() As String
            Get
                Return ResourceManager.GetString("カルネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルノノン() As String
            Get
                Return ResourceManager.GetString("カルノノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルノマチン() As String
            Get
                Return ResourceManager.GetString("カルノマチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバジャスト() As String
            Get
                Return ResourceManager.GetString("カルバジャスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバジン() As String
            Get
                Return ResourceManager.GetString("カルバジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバゾクロムスルホン酸Ｎａ() As String
            Get
                Return ResourceManager.GetString("カルバゾクロムスルホン酸Ｎａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバゾクロムスルホン酸Ｎａ静注() As String
            Get
                Return ResourceManager.GetString("カルバゾクロムスルホン酸Ｎａ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバゾクロムスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("カルバゾクロムスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバゾクロムスルホン酸ナトリウム静注() As String
            Get
                Return ResourceManager.GetString("カルバゾクロムスルホン酸ナトリウム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバドゲン() As String
            Get
                Return ResourceManager.GetString("カルバドゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバマゼピン() As String
            Get
                Return ResourceManager.GetString("カルバマゼピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバミン酸クロルフェネシン() As String
            Get
                Return ResourceManager.GetString("カルバミン酸クロルフェネシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルバン() As String
            Get
                Return ResourceManager.GetString("カルバン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルビキノン() As String
            Get
                Return ResourceManager.GetString("カルビキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルビスケン() As String
            Get
                Return ResourceManager.GetString("カルビスケン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルピプラミン() As String
            Get
                Return ResourceManager.GetString("カルピプラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルピプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("カルピプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルフィーナ() As String
            Get
                Return ResourceManager.GetString("カルフィーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルフィルゾミブ三角() As String
            Get
                Return ResourceManager.GetString("カルフィルゾミブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルフェニール() As String
            Get
                Return ResourceManager.GetString("カルフェニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルブタン() As String
            Get
                Return ResourceManager.GetString("カルブタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルプラニン外用液() As String
            Get
                Return ResourceManager.GetString("カルプラニン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルブロック() As String
            Get
                Return ResourceManager.GetString("カルブロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルプロニウム塩化物() As String
            Get
                Return ResourceManager.GetString("カルプロニウム塩化物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルベジロール() As String
            Get
                Return ResourceManager.GetString("カルベジロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルベニン点滴用() As String
            Get
                Return ResourceManager.GetString("カルベニン点滴用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルペリチド() As String
            Get
                Return ResourceManager.GetString("カルペリチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルボカイン注() As String
            Get
                Return ResourceManager.GetString("カルボカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property カルボキシマルトース第二鉄() As String
            Get
                Return ResourceManager.GetString("カルボキシマルトース第二鉄", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
