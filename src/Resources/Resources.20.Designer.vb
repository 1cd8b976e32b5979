Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property サイコケイシカンキョウトウ柴胡桂枝乾姜湯() As String
            Get
                Return ResourceManager.GetString("サイコケイシカンキョウトウ柴胡桂枝乾姜湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイコケイシトウ柴胡桂枝湯() As String
            Get
                Return ResourceManager.GetString("サイコケイシトウ柴胡桂枝湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイコセイカントウ柴胡清肝湯() As String
            Get
                Return ResourceManager.GetString("サイコセイカントウ柴胡清肝湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイコ柴胡() As String
            Get
                Return ResourceManager.GetString("サイコ柴胡", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザイザル() As String
            Get
                Return ResourceManager.GetString("ザイザル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイシン細辛() As String
            Get
                Return ResourceManager.GetString("サイシン細辛", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイスタダン() As String
            Get
                Return ResourceManager.GetString("サイスタダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイゼン() As String
            Get
                Return ResourceManager.GetString("サイゼン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザイティガ三角() As String
            Get
                Return ResourceManager.GetString("ザイティガ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイトテック() As String
            Get
                Return ResourceManager.GetString("サイトテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイバインコ() As String
            Get
                Return ResourceManager.GetString("サイバインコ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイバネール() As String
            Get
                Return ResourceManager.GetString("サイバネール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイビスクディスポ関節注() As String
            Get
                Return ResourceManager.GetString("サイビスクディスポ関節注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイプレジン点眼() As String
            Get
                Return ResourceManager.GetString("サイプレジン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイプロール() As String
            Get
                Return ResourceManager.GetString("サイプロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイプロミン() As String
            Get
                Return ResourceManager.GetString("サイプロミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイベース() As String
            Get
                Return ResourceManager.GetString("サイベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイボクトウ柴朴湯() As String
            Get
                Return ResourceManager.GetString("サイボクトウ柴朴湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザイボックス() As String
            Get
                Return ResourceManager.GetString("ザイボックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザイボックス注() As String
            Get
                Return ResourceManager.GetString("ザイボックス注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイポリン() As String
            Get
                Return ResourceManager.GetString("サイポリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイモグロブリン点滴静注() As String
            Get
                Return ResourceManager.GetString("サイモグロブリン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイモチンＳ() As String
            Get
                Return ResourceManager.GetString("サイモチンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイラムザ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("サイラムザ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイレイトウ柴苓湯() As String
            Get
                Return ResourceManager.GetString("サイレイトウ柴苓湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイレース() As String
            Get
                Return ResourceManager.GetString("サイレース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイレース静注() As String
            Get
                Return ResourceManager.GetString("サイレース静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サイロフト() As String
            Get
                Return ResourceManager.GetString("サイロフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザイロリック() As String
            Get
                Return ResourceManager.GetString("ザイロリック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サインバルタ() As String
            Get
                Return ResourceManager.GetString("サインバルタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザガーロ() As String
            Get
                Return ResourceManager.GetString("ザガーロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サキオジール() As String
            Get
                Return ResourceManager.GetString("サキオジール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サキオジール三角() As String
            Get
                Return ResourceManager.GetString("サキオジール三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サキオン() As String
            Get
                Return ResourceManager.GetString("サキオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サキサグリプチン水和物() As String
            Get
                Return ResourceManager.GetString("サキサグリプチン水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サキナビルメシル酸塩() As String
            Get
                Return ResourceManager.GetString("サキナビルメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザクール() As String
            Get
                Return ResourceManager.GetString("ザクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サクコルチン配合() As String
            Get
                Return ResourceManager.GetString("サクコルチン配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サクビトリルバルサルタンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("サクビトリルバルサルタンナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サクベルコート() As String
            Get
                Return ResourceManager.GetString("サクベルコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザクラス配合() As String
            Get
                Return ResourceManager.GetString("ザクラス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サクロフト配合内用() As String
            Get
                Return ResourceManager.GetString("サクロフト配合内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サケカルシトニン() As String
            Get
                Return ResourceManager.GetString("サケカルシトニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サコール() As String
            Get
                Return ResourceManager.GetString("サコール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サシツズマブゴビテカン三角() As String
            Get
                Return ResourceManager.GetString("サシツズマブゴビテカン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジテン() As String
            Get
                Return ResourceManager.GetString("ザジテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジテン点眼() As String
            Get
                Return ResourceManager.GetString("ザジテン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジテン点鼻() As String
            Get
                Return ResourceManager.GetString("ザジテン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジトマ() As String
            Get
                Return ResourceManager.GetString("ザジトマ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジトマ点眼() As String
            Get
                Return ResourceManager.GetString("ザジトマ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジトマ点鼻() As String
            Get
                Return ResourceManager.GetString("ザジトマ点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジフェン() As String
            Get
                Return ResourceManager.GetString("ザジフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザジフェン点眼() As String
            Get
                Return ResourceManager.GetString("ザジフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザズベイ() As String
            Get
                Return ResourceManager.GetString("ザズベイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サタノロン() As String
            Get
                Return ResourceManager.GetString("サタノロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サチュロ() As String
            Get
                Return ResourceManager.GetString("サチュロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サテリット注入吸入用() As String
            Get
                Return ResourceManager.GetString("サテリット注入吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サデルガ() As String
            Get
                Return ResourceManager.GetString("サデルガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザトチテン() As String
            Get
                Return ResourceManager.GetString("ザトチテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザトフェロン() As String
            Get
                Return ResourceManager.GetString("ザトフェロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サトラリズマブ() As String
            Get
                Return ResourceManager.GetString("サトラリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザナミビル水和物() As String
            Get
                Return ResourceManager.GetString("ザナミビル水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サニアーゼ() As String
            Get
                Return ResourceManager.GetString("サニアーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サニアーゼ配合錠() As String
            Get
                Return ResourceManager.GetString("サニアーゼ配合錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サニルブジン() As String
            Get
                Return ResourceManager.GetString("サニルブジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザヌブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("ザヌブルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザノサー点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ザノサー点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サノテン() As String
            Get
                Return ResourceManager.GetString("サノテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サノレックス() As String
            Get
                Return ResourceManager.GetString("サノレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザバクサ配合点滴静注() As String
            Get
                Return ResourceManager.GetString("ザバクサ配合点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サビーン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("サビーン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サビスミンＳＲ() As String
            Get
                Return ResourceManager.GetString("サビスミンＳＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザビセフタ配合点滴静注() As String
            Get
                Return ResourceManager.GetString("ザビセフタ配合点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザファテック() As String
            Get
                Return ResourceManager.GetString("ザファテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サフィナミドメシル酸塩() As String
            Get
                Return ResourceManager.GetString("サフィナミドメシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サフィルジンＥＮ() As String
            Get
                Return ResourceManager.GetString("サフィルジンＥＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザフィルルカスト() As String
            Get
                Return ResourceManager.GetString("ザフィルルカスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サフネロー点滴静注() As String
            Get
                Return ResourceManager.GetString("サフネロー点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サフネロー皮下注() As String
            Get
                Return ResourceManager.GetString("サフネロー皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サブラッド() As String
            Get
                Return ResourceManager.GetString("サブラッド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サブリル() As String
            Get
                Return ResourceManager.GetString("サブリル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サプレスタ() As String
            Get
                Return ResourceManager.GetString("サプレスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サプロプテリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("サプロプテリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サペスロン() As String
            Get
                Return ResourceManager.GetString("サペスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザポメラン() As String
            Get
                Return ResourceManager.GetString("ザポメラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サムスカ() As String
            Get
                Return ResourceManager.GetString("サムスカ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サムタス点滴静注() As String
            Get
                Return ResourceManager.GetString("サムタス点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サムチレール() As String
            Get
                Return ResourceManager.GetString("サムチレール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サムナント() As String
            Get
                Return ResourceManager.GetString("サムナント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザメック() As String
            Get
                Return ResourceManager.GetString("ザメック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サモール() As String
            Get
                Return ResourceManager.GetString("サモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザラカム配合点眼() As String
            Get
                Return ResourceManager.GetString("ザラカム配合点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラザック配合顆粒() As String
            Get
                Return ResourceManager.GetString("サラザック配合顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラジェン() As String
            Get
                Return ResourceManager.GetString("サラジェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラシルト() As String
            Get
                Return ResourceManager.GetString("サラシルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラゾスルファピリジン() As String
            Get
                Return ResourceManager.GetString("サラゾスルファピリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラゾピリン() As String
            Get
                Return ResourceManager.GetString("サラゾピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラゾピリン坐剤() As String
            Get
                Return ResourceManager.GetString("サラゾピリン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラチン() As String
            Get
                Return ResourceManager.GetString("サラチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラファピノン() As String
            Get
                Return ResourceManager.GetString("サラファピノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サラヤ塩化ベンザルコニウム() As String
            Get
                Return ResourceManager.GetString("サラヤ塩化ベンザルコニウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリグレン() As String
            Get
                Return ResourceManager.GetString("サリグレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリチゾン() As String
            Get
                Return ResourceManager.GetString("サリチゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリチル酸Na静注() As String
            Get
                Return ResourceManager.GetString("サリチル酸Na静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリチル酸ナトリウムジブカイン注() As String
            Get
                Return ResourceManager.GetString("サリチル酸ナトリウムジブカイン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリチル酸ナトリウム静注() As String
            Get
                Return ResourceManager.GetString("サリチル酸ナトリウム静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリチル酸ワセリン() As String
            Get
                Return ResourceManager.GetString("サリチル酸ワセリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリチル酸絆創膏() As String
            Get
                Return ResourceManager.GetString("サリチル酸絆創膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリドマイド三角() As String
            Get
                Return ResourceManager.GetString("サリドマイド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリパラコデイン() As String
            Get
                Return ResourceManager.GetString("サリパラコデイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリパラ液() As String
            Get
                Return ResourceManager.GetString("サリパラ液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリベート() As String
            Get
                Return ResourceManager.GetString("サリベート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリペックス() As String
            Get
                Return ResourceManager.GetString("サリペックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリメチックＳ() As String
            Get
                Return ResourceManager.GetString("サリメチックＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サリルマブ() As String
            Get
                Return ResourceManager.GetString("サリルマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルグマリン吸入() As String
            Get
                Return ResourceManager.GetString("サルグマリン吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルグラモスチム() As String
            Get
                Return ResourceManager.GetString("サルグラモスチム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルコート() As String
            Get
                Return ResourceManager.GetString("サルコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルコニン() As String
            Get
                Return ResourceManager.GetString("ザルコニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルジメン() As String
            Get
                Return ResourceManager.GetString("サルジメン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルソロイチン静注() As String
            Get
                Return ResourceManager.GetString("ザルソロイチン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルタノールインヘラー() As String
            Get
                Return ResourceManager.GetString("サルタノールインヘラー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルチフェン点眼() As String
            Get
                Return ResourceManager.GetString("ザルチフェン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルチフェン点鼻() As String
            Get
                Return ResourceManager.GetString("ザルチフェン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルチロン注() As String
            Get
                Return ResourceManager.GetString("ザルチロン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルックスクリーム() As String
            Get
                Return ResourceManager.GetString("ザルックスクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルックス軟膏() As String
            Get
                Return ResourceManager.GetString("ザルックス軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルツクラール() As String
            Get
                Return ResourceManager.GetString("ザルツクラール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルティア() As String
            Get
                Return ResourceManager.GetString("ザルティア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルトフェン() As String
            Get
                Return ResourceManager.GetString("ザルトフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルトプロフェン() As String
            Get
                Return ResourceManager.GetString("ザルトプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザルトラップ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ザルトラップ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルナチン() As String
            Get
                Return ResourceManager.GetString("サルナチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルブタモール() As String
            Get
                Return ResourceManager.GetString("サルブタモール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルブタモール硫酸塩() As String
            Get
                Return ResourceManager.GetString("サルブタモール硫酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルプレップ配合内用() As String
            Get
                Return ResourceManager.GetString("サルプレップ配合内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルポグレラート塩酸塩() As String
            Get
                Return ResourceManager.GetString("サルポグレラート塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルメテロールキシナホ酸塩() As String
            Get
                Return ResourceManager.GetString("サルメテロールキシナホ酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルメテロールキシナホ酸塩フルチカゾンプロピオン酸エステル() As String
            Get
                Return ResourceManager.GetString("サルメテロールキシナホ酸塩フルチカゾンプロピオン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サルモシン() As String
            Get
                Return ResourceManager.GetString("サルモシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サレックス() As String
            Get
                Return ResourceManager.GetString("サレックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サレド三角() As String
            Get
                Return ResourceManager.GetString("サレド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サロベール() As String
            Get
                Return ResourceManager.GetString("サロベール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザロンチン() As String
            Get
                Return ResourceManager.GetString("ザロンチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワシリン() As String
            Get
                Return ResourceManager.GetString("サワシリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワタールＬＡ() As String
            Get
                Return ResourceManager.GetString("サワタールＬＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワダロン() As String
            Get
                Return ResourceManager.GetString("サワダロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワチーム() As String
            Get
                Return ResourceManager.GetString("サワチーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワチオン() As String
            Get
                Return ResourceManager.GetString("サワチオン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワテン() As String
            Get
                Return ResourceManager.GetString("サワテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サワドール() As String
            Get
                Return ResourceManager.GetString("サワドール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンオウシャシントウ三黄瀉心湯() As String
            Get
                Return ResourceManager.GetString("サンオウシャシントウ三黄瀉心湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンキノン() As String
            Get
                Return ResourceManager.GetString("サンキノン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンコバ点眼() As String
            Get
                Return ResourceManager.GetString("サンコバ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンザシ山査子() As String
            Get
                Return ResourceManager.GetString("サンザシ山査子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンシシ山梔子() As String
            Get
                Return ResourceManager.GetString("サンシシ山梔子", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンシュユ山茱萸() As String
            Get
                Return ResourceManager.GetString("サンシュユ山茱萸", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンショウ山椒() As String
            Get
                Return ResourceManager.GetString("サンショウ山椒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンソウニントウ酸棗仁湯() As String
            Get
                Return ResourceManager.GetString("サンソウニントウ酸棗仁湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンソウニン酸棗仁() As String
            Get
                Return ResourceManager.GetString("サンソウニン酸棗仁", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザンタック() As String
            Get
                Return ResourceManager.GetString("ザンタック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンチンク点眼() As String
            Get
                Return ResourceManager.GetString("サンチンク点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンディミュン() As String
            Get
                Return ResourceManager.GetString("サンディミュン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンディミュン点滴静注() As String
            Get
                Return ResourceManager.GetString("サンディミュン点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンテゾーン点眼() As String
            Get
                Return ResourceManager.GetString("サンテゾーン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンテゾーン眼軟膏() As String
            Get
                Return ResourceManager.GetString("サンテゾーン眼軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンドールＭＹ点眼() As String
            Get
                Return ResourceManager.GetString("サンドールＭＹ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンドールＰ点眼() As String
            Get
                Return ResourceManager.GetString("サンドールＰ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンドスタチン皮下注三角() As String
            Get
                Return ResourceManager.GetString("サンドスタチン皮下注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サントニン() As String
            Get
                Return ResourceManager.GetString("サントニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンナックス() As String
            Get
                Return ResourceManager.GetString("サンナックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンバゾン() As String
            Get
                Return ResourceManager.GetString("サンバゾン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ザンピーク() As String
            Get
                Return ResourceManager.GetString("ザンピーク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンピロ点眼() As String
            Get
                Return ResourceManager.GetString("サンピロ点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンブロール() As String
            Get
                Return ResourceManager.GetString("サンブロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンベタゾン眼耳鼻科用() As String
            Get
                Return ResourceManager.GetString("サンベタゾン眼耳鼻科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンペル() As String
            Get
                Return ResourceManager.GetString("サンペル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンメール内用() As String
            Get
                Return ResourceManager.GetString("サンメール内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンモツオウゴントウ三物黄芩湯() As String
            Get
                Return ResourceManager.GetString("サンモツオウゴントウ三物黄芩湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンヤク山薬() As String
            Get
                Return ResourceManager.GetString("サンヤク山薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンラビン点滴静注三角() As String
            Get
                Return ResourceManager.GetString("サンラビン点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンリズム() As String
            Get
                Return ResourceManager.GetString("サンリズム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンリズム注() As String
            Get
                Return ResourceManager.GetString("サンリズム注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property サンロキソ() As String
            Get
                Return ResourceManager.GetString("サンロキソ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアイナミックス() As String
            Get
                Return ResourceManager.GetString("ジアイナミックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアイナ配合() As String
            Get
                Return ResourceManager.GetString("ジアイナ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアグノグリーン注射用() As String
            Get
                Return ResourceManager.GetString("ジアグノグリーン注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアスターゼ() As String
            Get
                Return ResourceManager.GetString("ジアスターゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアゼパム() As String
            Get
                Return ResourceManager.GetString("ジアゼパム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアゼパム注射液() As String
            Get
                Return ResourceManager.GetString("ジアゼパム注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアセラＬ() As String
            Get
                Return ResourceManager.GetString("ジアセラＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアゾキシド() As String
            Get
                Return ResourceManager.GetString("ジアゾキシド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シアナマイド内用() As String
            Get
                Return ResourceManager.GetString("シアナマイド内用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シアナミド() As String
            Get
                Return ResourceManager.GetString("シアナミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアノイナミン() As String
            Get
                Return ResourceManager.GetString("ジアノイナミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シアノキット注() As String
            Get
                Return ResourceManager.GetString("シアノキット注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シアノコバラミン() As String
            Get
                Return ResourceManager.GetString("シアノコバラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シアノコバラミン点眼() As String
            Get
                Return ResourceManager.GetString("シアノコバラミン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアパックス() As String
            Get
                Return ResourceManager.GetString("ジアパックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジアフェニルスルホン() As String
            Get
                Return ResourceManager.GetString("ジアフェニルスルホン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シアリス() As String
            Get
                Return ResourceManager.GetString("シアリス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーエルセントリ() As String
            Get
                Return ResourceManager.GetString("シーエルセントリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シークナロン() As String
            Get
                Return ResourceManager.GetString("シークナロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーサール() As String
            Get
                Return ResourceManager.GetString("シーサール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーシーエル() As String
            Get
                Return ResourceManager.GetString("シーシーエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーヌン() As String
            Get
                Return ResourceManager.GetString("シーヌン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーパラ注() As String
            Get
                Return ResourceManager.GetString("シーパラ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーピー配合() As String
            Get
                Return ResourceManager.GetString("シーピー配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シーブリ吸入用() As String
            Get
                Return ResourceManager.GetString("シーブリ吸入用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジーラスタ皮下注() As String
            Get
                Return ResourceManager.GetString("ジーラスタ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジインコウカトウ滋陰降火湯() As String
            Get
                Return ResourceManager.GetString("ジインコウカトウ滋陰降火湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジインシホウトウ滋陰至宝湯() As String
            Get
                Return ResourceManager.GetString("ジインシホウトウ滋陰至宝湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジウテレン() As String
            Get
                Return ResourceManager.GetString("ジウテレン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シウンコウ紫雲膏() As String
            Get
                Return ResourceManager.GetString("シウンコウ紫雲膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェイゾロフト() As String
            Get
                Return ResourceManager.GetString("ジェイゾロフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェービックV() As String
            Get
                Return ResourceManager.GetString("ジェービックV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェセリ三角() As String
            Get
                Return ResourceManager.GetString("ジェセリ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジエチルカルバマジンクエン酸塩() As String
            Get
                Return ResourceManager.GetString("ジエチルカルバマジンクエン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シェトラゾーナ() As String
            Get
                Return ResourceManager.GetString("シェトラゾーナ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェニナック() As String
            Get
                Return ResourceManager.GetString("ジェニナック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジエノゲスト() As String
            Get
                Return ResourceManager.GetString("ジエノゲスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェノトロピン注() As String
            Get
                Return ResourceManager.GetString("ジェノトロピン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェブタナ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ジェブタナ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェミーナ配合() As String
            Get
                Return ResourceManager.GetString("ジェミーナ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジェムザール注三角() As String
            Get
                Return ResourceManager.GetString("ジェムザール注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジオウ地黄() As String
            Get
                Return ResourceManager.GetString("ジオウ地黄", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジオール() As String
            Get
                Return ResourceManager.GetString("ジオール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジオクチルソジウムスルホサクシネートカサンスラノール() As String
            Get
                Return ResourceManager.GetString("ジオクチルソジウムスルホサクシネートカサンスラノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジオクチルソジウムスルホサクシネート耳科用() As String
            Get
                Return ResourceManager.GetString("ジオクチルソジウムスルホサクシネート耳科用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シオスナール() As String
            Get
                Return ResourceManager.GetString("シオスナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property シオゾール注() As String
            Get
                Return ResourceManager.GetString("シオゾール注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ジオトリフ三角() As String
            Get
                Return ResourceManager.GetString("ジオトリフ三角", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
