Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized string similar to マキシデックス懸濁性点眼.
        '''</summary>
        Friend ReadOnly Property マキシデックス懸濁性点眼() As String
            Get
                Return ResourceManager.GetString("マキシデックス懸濁性点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マキョウカンセキトウ麻杏甘石湯.
        '''</summary>
        Friend ReadOnly Property マキョウカンセキトウ麻杏甘石湯() As String
            Get
                Return ResourceManager.GetString("マキョウカンセキトウ麻杏甘石湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マキョウヨクカントウ麻杏薏甘湯.
        '''</summary>
        Friend ReadOnly Property マキョウヨクカントウ麻杏薏甘湯() As String
            Get
                Return ResourceManager.GetString("マキョウヨクカントウ麻杏薏甘湯", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マグコロール.
        '''</summary>
        Friend ReadOnly Property マグコロール() As String
            Get
                Return ResourceManager.GetString("マグコロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マクサルト.
        '''</summary>
        Friend ReadOnly Property マクサルト() As String
            Get
                Return ResourceManager.GetString("マクサルト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マグセント注.
        '''</summary>
        Friend ReadOnly Property マグセント注() As String
            Get
                Return ResourceManager.GetString("マグセント注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マグテクトＵ.
        '''</summary>
        Friend ReadOnly Property マグテクトＵ() As String
            Get
                Return ResourceManager.GetString("マグテクトＵ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マグテクト配合内服.
        '''</summary>
        Friend ReadOnly Property マグテクト配合内服() As String
            Get
                Return ResourceManager.GetString("マグテクト配合内服", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マグミット.
        '''</summary>
        Friend ReadOnly Property マグミット() As String
            Get
                Return ResourceManager.GetString("マグミット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マグラックス.
        '''</summary>
        Friend ReadOnly Property マグラックス() As String
            Get
                Return ResourceManager.GetString("マグラックス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マクロゴール４０００.
        '''</summary>
        Friend ReadOnly Property マクロゴール４０００() As String
            Get
                Return ResourceManager.GetString("マクロゴール４０００", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マゴチフェン.
        '''</summary>
        Friend ReadOnly Property マゴチフェン() As String
            Get
                Return ResourceManager.GetString("マゴチフェン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マゴチフェン点眼.
        '''</summary>
        Friend ReadOnly Property マゴチフェン点眼() As String
            Get
                Return ResourceManager.GetString("マゴチフェン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マゴチフェン点鼻.
        '''</summary>
        Friend ReadOnly Property マゴチフェン点鼻() As String
            Get
                Return ResourceManager.GetString("マゴチフェン点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マゴチミン.
        '''</summary>
        Friend ReadOnly Property マゴチミン() As String
            Get
                Return ResourceManager.GetString("マゴチミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マゴチラスト.
        '''</summary>
        Friend ReadOnly Property マゴチラスト() As String
            Get
                Return ResourceManager.GetString("マゴチラスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マゴチロン.
        '''</summary>
        Friend ReadOnly Property マゴチロン() As String
            Get
                Return ResourceManager.GetString("マゴチロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マザチコール塩酸塩水和物.
        '''</summary>
        Friend ReadOnly Property マザチコール塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("マザチコール塩酸塩水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マサトン.
        '''</summary>
        Friend ReadOnly Property マサトン() As String
            Get
                Return ResourceManager.GetString("マサトン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マシテンタン.
        '''</summary>
        Friend ReadOnly Property マシテンタン() As String
            Get
                Return ResourceManager.GetString("マシテンタン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マシテンタンタダラフィル.
        '''</summary>
        Friend ReadOnly Property マシテンタンタダラフィル() As String
            Get
                Return ResourceManager.GetString("マシテンタンタダラフィル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マシニンガン麻子仁丸.
        '''</summary>
        Friend ReadOnly Property マシニンガン麻子仁丸() As String
            Get
                Return ResourceManager.GetString("マシニンガン麻子仁丸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マシニン麻子仁.
        '''</summary>
        Friend ReadOnly Property マシニン麻子仁() As String
            Get
                Return ResourceManager.GetString("マシニン麻子仁", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マジンドール.
        '''</summary>
        Friend ReadOnly Property マジンドール() As String
            Get
                Return ResourceManager.GetString("マジンドール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マスーレッド.
        '''</summary>
        Friend ReadOnly Property マスーレッド() As String
            Get
                Return ResourceManager.GetString("マスーレッド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マストリック.
        '''</summary>
        Friend ReadOnly Property マストリック() As String
            Get
                Return ResourceManager.GetString("マストリック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マスブロン注.
        '''</summary>
        Friend ReadOnly Property マスブロン注() As String
            Get
                Return ResourceManager.GetString("マスブロン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マスレチン.
        '''</summary>
        Friend ReadOnly Property マスレチン() As String
            Get
                Return ResourceManager.GetString("マスレチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マズレニンガーグル.
        '''</summary>
        Friend ReadOnly Property マズレニンガーグル() As String
            Get
                Return ResourceManager.GetString("マズレニンガーグル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マックターゼ.
        '''</summary>
        Friend ReadOnly Property マックターゼ() As String
            Get
                Return ResourceManager.GetString("マックターゼ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マックターゼ配合錠.
        '''</summary>
        Friend ReadOnly Property マックターゼ配合錠() As String
            Get
                Return ResourceManager.GetString("マックターゼ配合錠", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マックメット懸濁用配合.
        '''</summary>
        Friend ReadOnly Property マックメット懸濁用配合() As String
            Get
                Return ResourceManager.GetString("マックメット懸濁用配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マドカロン.
        '''</summary>
        Friend ReadOnly Property マドカロン() As String
            Get
                Return ResourceManager.GetString("マドカロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マドパー配合.
        '''</summary>
        Friend ReadOnly Property マドパー配合() As String
            Get
                Return ResourceManager.GetString("マドパー配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マナミンＧＡ配合.
        '''</summary>
        Friend ReadOnly Property マナミンＧＡ配合() As String
            Get
                Return ResourceManager.GetString("マナミンＧＡ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マナミンＴＭ散.
        '''</summary>
        Friend ReadOnly Property マナミンＴＭ散() As String
            Get
                Return ResourceManager.GetString("マナミンＴＭ散", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マニカロット.
        '''</summary>
        Friend ReadOnly Property マニカロット() As String
            Get
                Return ResourceManager.GetString("マニカロット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マニジップ.
        '''</summary>
        Friend ReadOnly Property マニジップ() As String
            Get
                Return ResourceManager.GetString("マニジップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マニジピン塩酸塩.
        '''</summary>
        Friend ReadOnly Property マニジピン塩酸塩() As String
            Get
                Return ResourceManager.GetString("マニジピン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マニジロット.
        '''</summary>
        Friend ReadOnly Property マニジロット() As String
            Get
                Return ResourceManager.GetString("マニジロット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マバカムテン.
        '''</summary>
        Friend ReadOnly Property マバカムテン() As String
            Get
                Return ResourceManager.GetString("マバカムテン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マハディクリーム.
        '''</summary>
        Friend ReadOnly Property マハディクリーム() As String
            Get
                Return ResourceManager.GetString("マハディクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マハディ外用液.
        '''</summary>
        Friend ReadOnly Property マハディ外用液() As String
            Get
                Return ResourceManager.GetString("マハディ外用液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マハディ軟膏.
        '''</summary>
        Friend ReadOnly Property マハディ軟膏() As String
            Get
                Return ResourceManager.GetString("マハディ軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マブキャンパス点滴静注三角.
        '''</summary>
        Friend ReadOnly Property マブキャンパス点滴静注三角() As String
            Get
                Return ResourceManager.GetString("マブキャンパス点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マブリン三角.
        '''</summary>
        Friend ReadOnly Property マブリン三角() As String
            Get
                Return ResourceManager.GetString("マブリン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マプロチリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property マプロチリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("マプロチリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マプロミール.
        '''</summary>
        Friend ReadOnly Property マプロミール() As String
            Get
                Return ResourceManager.GetString("マプロミール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to まむし抗毒素.
        '''</summary>
        Friend ReadOnly Property まむし抗毒素() As String
            Get
                Return ResourceManager.GetString("まむし抗毒素", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マラビロク.
        '''</summary>
        Friend ReadOnly Property マラビロク() As String
            Get
                Return ResourceManager.GetString("マラビロク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マラリキシバット塩化物.
        '''</summary>
        Friend ReadOnly Property マラリキシバット塩化物() As String
            Get
                Return ResourceManager.GetString("マラリキシバット塩化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マラロン配合.
        '''</summary>
        Friend ReadOnly Property マラロン配合() As String
            Get
                Return ResourceManager.GetString("マラロン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マリオットン点眼.
        '''</summary>
        Friend ReadOnly Property マリオットン点眼() As String
            Get
                Return ResourceManager.GetString("マリオットン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マリキナ配合顆粒.
        '''</summary>
        Friend ReadOnly Property マリキナ配合顆粒() As String
            Get
                Return ResourceManager.GetString("マリキナ配合顆粒", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マリゼブ.
        '''</summary>
        Friend ReadOnly Property マリゼブ() As String
            Get
                Return ResourceManager.GetString("マリゼブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マリバビル.
        '''</summary>
        Friend ReadOnly Property マリバビル() As String
            Get
                Return ResourceManager.GetString("マリバビル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マリレオンＮ.
        '''</summary>
        Friend ReadOnly Property マリレオンＮ() As String
            Get
                Return ResourceManager.GetString("マリレオンＮ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マリンゾールクリーム.
        '''</summary>
        Friend ReadOnly Property マリンゾールクリーム() As String
            Get
                Return ResourceManager.GetString("マリンゾールクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルイシラクトミン.
        '''</summary>
        Friend ReadOnly Property マルイシラクトミン() As String
            Get
                Return ResourceManager.GetString("マルイシラクトミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルスタシマブ.
        '''</summary>
        Friend ReadOnly Property マルスタシマブ() As String
            Get
                Return ResourceManager.GetString("マルスタシマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルスチン.
        '''</summary>
        Friend ReadOnly Property マルスチン() As String
            Get
                Return ResourceManager.GetString("マルスチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルタミン注.
        '''</summary>
        Friend ReadOnly Property マルタミン注() As String
            Get
                Return ResourceManager.GetString("マルタミン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルチネス.
        '''</summary>
        Friend ReadOnly Property マルチネス() As String
            Get
                Return ResourceManager.GetString("マルチネス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルツエキス.
        '''</summary>
        Friend ReadOnly Property マルツエキス() As String
            Get
                Return ResourceManager.GetString("マルツエキス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルツエキス分包.
        '''</summary>
        Friend ReadOnly Property マルツエキス分包() As String
            Get
                Return ResourceManager.GetString("マルツエキス分包", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルトース水和物.
        '''</summary>
        Friend ReadOnly Property マルトース水和物() As String
            Get
                Return ResourceManager.GetString("マルトース水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルトス輸液.
        '''</summary>
        Friend ReadOnly Property マルトス輸液() As String
            Get
                Return ResourceManager.GetString("マルトス輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルファ配合.
        '''</summary>
        Friend ReadOnly Property マルファ配合() As String
            Get
                Return ResourceManager.GetString("マルファ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マルペリス懸濁内服用.
        '''</summary>
        Friend ReadOnly Property マルペリス懸濁内服用() As String
            Get
                Return ResourceManager.GetString("マルペリス懸濁内服用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸イルソグラジン.
        '''</summary>
        Friend ReadOnly Property マレイン酸イルソグラジン() As String
            Get
                Return ResourceManager.GetString("マレイン酸イルソグラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸インダカテロール.
        '''</summary>
        Friend ReadOnly Property マレイン酸インダカテロール() As String
            Get
                Return ResourceManager.GetString("マレイン酸インダカテロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸インダカテロールグリコピロニウム臭化物.
        '''</summary>
        Friend ReadOnly Property マレイン酸インダカテロールグリコピロニウム臭化物() As String
            Get
                Return ResourceManager.GetString("マレイン酸インダカテロールグリコピロニウム臭化物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸エナラプリル.
        '''</summary>
        Friend ReadOnly Property マレイン酸エナラプリル() As String
            Get
                Return ResourceManager.GetString("マレイン酸エナラプリル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸クロルフェニラミン.
        '''</summary>
        Friend ReadOnly Property マレイン酸クロルフェニラミン() As String
            Get
                Return ResourceManager.GetString("マレイン酸クロルフェニラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸セチプチリン.
        '''</summary>
        Friend ReadOnly Property マレイン酸セチプチリン() As String
            Get
                Return ResourceManager.GetString("マレイン酸セチプチリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸チモロール.
        '''</summary>
        Friend ReadOnly Property マレイン酸チモロール() As String
            Get
                Return ResourceManager.GetString("マレイン酸チモロール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸チモロールタフルプロスト.
        '''</summary>
        Friend ReadOnly Property マレイン酸チモロールタフルプロスト() As String
            Get
                Return ResourceManager.GetString("マレイン酸チモロールタフルプロスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸チモロールタフルプロストブリンゾラミド.
        '''</summary>
        Friend ReadOnly Property マレイン酸チモロールタフルプロストブリンゾラミド() As String
            Get
                Return ResourceManager.GetString("マレイン酸チモロールタフルプロストブリンゾラミド", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸トリフロペラジン.
        '''</summary>
        Friend ReadOnly Property マレイン酸トリフロペラジン() As String
            Get
                Return ResourceManager.GetString("マレイン酸トリフロペラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸トリミプラミン.
        '''</summary>
        Friend ReadOnly Property マレイン酸トリミプラミン() As String
            Get
                Return ResourceManager.GetString("マレイン酸トリミプラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸トリメブチン.
        '''</summary>
        Friend ReadOnly Property マレイン酸トリメブチン() As String
            Get
                Return ResourceManager.GetString("マレイン酸トリメブチン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸フルボキサミン.
        '''</summary>
        Friend ReadOnly Property マレイン酸フルボキサミン() As String
            Get
                Return ResourceManager.GetString("マレイン酸フルボキサミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸プログルメタシン.
        '''</summary>
        Friend ReadOnly Property マレイン酸プログルメタシン() As String
            Get
                Return ResourceManager.GetString("マレイン酸プログルメタシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸プロクロルペラジン.
        '''</summary>
        Friend ReadOnly Property マレイン酸プロクロルペラジン() As String
            Get
                Return ResourceManager.GetString("マレイン酸プロクロルペラジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸メチルエルゴメトリン.
        '''</summary>
        Friend ReadOnly Property マレイン酸メチルエルゴメトリン() As String
            Get
                Return ResourceManager.GetString("マレイン酸メチルエルゴメトリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレイン酸レボメプロマジン.
        '''</summary>
        Friend ReadOnly Property マレイン酸レボメプロマジン() As String
            Get
                Return ResourceManager.GetString("マレイン酸レボメプロマジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレラミン.
        '''</summary>
        Friend ReadOnly Property マレラミン() As String
            Get
                Return ResourceManager.GetString("マレラミン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マレルミンＦ.
        '''</summary>
        Friend ReadOnly Property マレルミンＦ() As String
            Get
                Return ResourceManager.GetString("マレルミンＦ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マロゲン.
        '''</summary>
        Friend ReadOnly Property マロゲン() As String
            Get
                Return ResourceManager.GetString("マロゲン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マロチラート.
        '''</summary>
        Friend ReadOnly Property マロチラート() As String
            Get
                Return ResourceManager.GetString("マロチラート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マロメール点眼.
        '''</summary>
        Friend ReadOnly Property マロメール点眼() As String
            Get
                Return ResourceManager.GetString("マロメール点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マンジャロ皮下注アテオス.
        '''</summary>
        Friend ReadOnly Property マンジャロ皮下注アテオス() As String
            Get
                Return ResourceManager.GetString("マンジャロ皮下注アテオス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マンニットT注.
        '''</summary>
        Friend ReadOnly Property マンニットT注() As String
            Get
                Return ResourceManager.GetString("マンニットT注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マンニットールS注射液.
        '''</summary>
        Friend ReadOnly Property マンニットールS注射液() As String
            Get
                Return ResourceManager.GetString("マンニットールS注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to マンニットール注射液.
        '''</summary>
        Friend ReadOnly Property マンニットール注射液() As String
            Get
                Return ResourceManager.GetString("マンニットール注射液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミアンセリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property ミアンセリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ミアンセリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミールビック.
        '''</summary>
        Friend ReadOnly Property ミールビック() As String
            Get
                Return ResourceManager.GetString("ミールビック", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミールビックⅡ.
        '''</summary>
        Friend ReadOnly Property ミールビックⅡ() As String
            Get
                Return ResourceManager.GetString("ミールビックⅡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオカーム.
        '''</summary>
        Friend ReadOnly Property ミオカーム() As String
            Get
                Return ResourceManager.GetString("ミオカーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオカルジー.
        '''</summary>
        Friend ReadOnly Property ミオカルジー() As String
            Get
                Return ResourceManager.GetString("ミオカルジー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオコールスプレー.
        '''</summary>
        Friend ReadOnly Property ミオコールスプレー() As String
            Get
                Return ResourceManager.GetString("ミオコールスプレー", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオナール.
        '''</summary>
        Friend ReadOnly Property ミオナール() As String
            Get
                Return ResourceManager.GetString("ミオナール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオナゼリン.
        '''</summary>
        Friend ReadOnly Property ミオナゼリン() As String
            Get
                Return ResourceManager.GetString("ミオナゼリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオナベース.
        '''</summary>
        Friend ReadOnly Property ミオナベース() As String
            Get
                Return ResourceManager.GetString("ミオナベース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオピン点眼.
        '''</summary>
        Friend ReadOnly Property ミオピン点眼() As String
            Get
                Return ResourceManager.GetString("ミオピン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオペリゾン.
        '''</summary>
        Friend ReadOnly Property ミオペリゾン() As String
            Get
                Return ResourceManager.GetString("ミオペリゾン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミオリラーク.
        '''</summary>
        Friend ReadOnly Property ミオリラーク() As String
            Get
                Return ResourceManager.GetString("ミオリラーク", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミガーラスタット塩酸塩.
        '''</summary>
        Friend ReadOnly Property ミガーラスタット塩酸塩() As String
            Get
                Return ResourceManager.GetString("ミガーラスタット塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカトリオ配合.
        '''</summary>
        Friend ReadOnly Property ミカトリオ配合() As String
            Get
                Return ResourceManager.GetString("ミカトリオ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカファンギンNa点滴静注.
        '''</summary>
        Friend ReadOnly Property ミカファンギンNa点滴静注() As String
            Get
                Return ResourceManager.GetString("ミカファンギンNa点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカファンギンナトリウム点滴静注.
        '''</summary>
        Friend ReadOnly Property ミカファンギンナトリウム点滴静注() As String
            Get
                Return ResourceManager.GetString("ミカファンギンナトリウム点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカムロ配合.
        '''</summary>
        Friend ReadOnly Property ミカムロ配合() As String
            Get
                Return ResourceManager.GetString("ミカムロ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカメタンクリーム.
        '''</summary>
        Friend ReadOnly Property ミカメタンクリーム() As String
            Get
                Return ResourceManager.GetString("ミカメタンクリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカメタン坐剤.
        '''</summary>
        Friend ReadOnly Property ミカメタン坐剤() As String
            Get
                Return ResourceManager.GetString("ミカメタン坐剤", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミカルディス.
        '''</summary>
        Friend ReadOnly Property ミカルディス() As String
            Get
                Return ResourceManager.GetString("ミカルディス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミキシッド輸液.
        '''</summary>
        Friend ReadOnly Property ミキシッド輸液() As String
            Get
                Return ResourceManager.GetString("ミキシッド輸液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミグシス.
        '''</summary>
        Friend ReadOnly Property ミグシス() As String
            Get
                Return ResourceManager.GetString("ミグシス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミクトノーム.
        '''</summary>
        Friend ReadOnly Property ミクトノーム() As String
            Get
                Return ResourceManager.GetString("ミクトノーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミグリステン.
        '''</summary>
        Friend ReadOnly Property ミグリステン() As String
            Get
                Return ResourceManager.GetString("ミグリステン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミグリトール.
        '''</summary>
        Friend ReadOnly Property ミグリトール() As String
            Get
                Return ResourceManager.GetString("ミグリトール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミグルスタット.
        '''</summary>
        Friend ReadOnly Property ミグルスタット() As String
            Get
                Return ResourceManager.GetString("ミグルスタット", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミグレニン.
        '''</summary>
        Friend ReadOnly Property ミグレニン() As String
            Get
                Return ResourceManager.GetString("ミグレニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミケラン.
        '''</summary>
        Friend ReadOnly Property ミケラン() As String
            Get
                Return ResourceManager.GetString("ミケラン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミケランLA.
        '''</summary>
        Friend ReadOnly Property ミケランLA() As String
            Get
                Return ResourceManager.GetString("ミケランLA", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミケラン点眼.
        '''</summary>
        Friend ReadOnly Property ミケラン点眼() As String
            Get
                Return ResourceManager.GetString("ミケラン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミケルナ配合点眼.
        '''</summary>
        Friend ReadOnly Property ミケルナ配合点眼() As String
            Get
                Return ResourceManager.GetString("ミケルナ配合点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミコシスト.
        '''</summary>
        Friend ReadOnly Property ミコシスト() As String
            Get
                Return ResourceManager.GetString("ミコシスト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミコナゾール.
        '''</summary>
        Friend ReadOnly Property ミコナゾール() As String
            Get
                Return ResourceManager.GetString("ミコナゾール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミコナゾール硝酸塩クリーム.
        '''</summary>
        Friend ReadOnly Property ミコナゾール硝酸塩クリーム() As String
            Get
                Return ResourceManager.GetString("ミコナゾール硝酸塩クリーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミコフェノール酸モフェチル.
        '''</summary>
        Friend ReadOnly Property ミコフェノール酸モフェチル() As String
            Get
                Return ResourceManager.GetString("ミコフェノール酸モフェチル", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミコブティン.
        '''</summary>
        Friend ReadOnly Property ミコブティン() As String
            Get
                Return ResourceManager.GetString("ミコブティン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミコンビ配合.
        '''</summary>
        Friend ReadOnly Property ミコンビ配合() As String
            Get
                Return ResourceManager.GetString("ミコンビ配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミゼロン配合.
        '''</summary>
        Friend ReadOnly Property ミゼロン配合() As String
            Get
                Return ResourceManager.GetString("ミゼロン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミソプロストール.
        '''</summary>
        Friend ReadOnly Property ミソプロストール() As String
            Get
                Return ResourceManager.GetString("ミソプロストール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミゾリビン.
        '''</summary>
        Friend ReadOnly Property ミゾリビン() As String
            Get
                Return ResourceManager.GetString("ミゾリビン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミダゾラム.
        '''</summary>
        Friend ReadOnly Property ミダゾラム() As String
            Get
                Return ResourceManager.GetString("ミダゾラム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミダゾラム注.
        '''</summary>
        Friend ReadOnly Property ミダゾラム注() As String
            Get
                Return ResourceManager.GetString("ミダゾラム注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタチーム.
        '''</summary>
        Friend ReadOnly Property ミタチーム() As String
            Get
                Return ResourceManager.GetString("ミタチーム", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタトニン.
        '''</summary>
        Friend ReadOnly Property ミタトニン() As String
            Get
                Return ResourceManager.GetString("ミタトニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタトニン点眼.
        '''</summary>
        Friend ReadOnly Property ミタトニン点眼() As String
            Get
                Return ResourceManager.GetString("ミタトニン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタピラリン.
        '''</summary>
        Friend ReadOnly Property ミタピラリン() As String
            Get
                Return ResourceManager.GetString("ミタピラリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミダフレッサ静注.
        '''</summary>
        Friend ReadOnly Property ミダフレッサ静注() As String
            Get
                Return ResourceManager.GetString("ミダフレッサ静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタポップ.
        '''</summary>
        Friend ReadOnly Property ミタポップ() As String
            Get
                Return ResourceManager.GetString("ミタポップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタヤク点眼.
        '''</summary>
        Friend ReadOnly Property ミタヤク点眼() As String
            Get
                Return ResourceManager.GetString("ミタヤク点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタヤク点鼻.
        '''</summary>
        Friend ReadOnly Property ミタヤク点鼻() As String
            Get
                Return ResourceManager.GetString("ミタヤク点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミタンＢ２.
        '''</summary>
        Friend ReadOnly Property ミタンＢ２() As String
            Get
                Return ResourceManager.GetString("ミタンＢ２", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミチーガ皮下注.
        '''</summary>
        Friend ReadOnly Property ミチーガ皮下注() As String
            Get
                Return ResourceManager.GetString("ミチーガ皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミチグリニドＣａ.
        '''</summary>
        Friend ReadOnly Property ミチグリニドＣａ() As String
            Get
                Return ResourceManager.GetString("ミチグリニドＣａ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミチグリニドカルシウム水和物.
        '''</summary>
        Friend ReadOnly Property ミチグリニドカルシウム水和物() As String
            Get
                Return ResourceManager.GetString("ミチグリニドカルシウム水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミチグリニドカルシウム水和物ボグリボース.
        '''</summary>
        Friend ReadOnly Property ミチグリニドカルシウム水和物ボグリボース() As String
            Get
                Return ResourceManager.GetString("ミチグリニドカルシウム水和物ボグリボース", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミッドペリック腹膜透析液.
        '''</summary>
        Friend ReadOnly Property ミッドペリック腹膜透析液() As String
            Get
                Return ResourceManager.GetString("ミッドペリック腹膜透析液", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミティキュアダニ舌下.
        '''</summary>
        Friend ReadOnly Property ミティキュアダニ舌下() As String
            Get
                Return ResourceManager.GetString("ミティキュアダニ舌下", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミデナールＬ.
        '''</summary>
        Friend ReadOnly Property ミデナールＬ() As String
            Get
                Return ResourceManager.GetString("ミデナールＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミトキサントロン塩酸塩三角.
        '''</summary>
        Friend ReadOnly Property ミトキサントロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("ミトキサントロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミトタン三角.
        '''</summary>
        Friend ReadOnly Property ミトタン三角() As String
            Get
                Return ResourceManager.GetString("ミトタン三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミドドリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property ミドドリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ミドドリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミドリン点眼.
        '''</summary>
        Friend ReadOnly Property ミドリン点眼() As String
            Get
                Return ResourceManager.GetString("ミドリン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミドレフリンＰ点眼.
        '''</summary>
        Friend ReadOnly Property ミドレフリンＰ点眼() As String
            Get
                Return ResourceManager.GetString("ミドレフリンＰ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミニトロテープ.
        '''</summary>
        Friend ReadOnly Property ミニトロテープ() As String
            Get
                Return ResourceManager.GetString("ミニトロテープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミニプラノール.
        '''</summary>
        Friend ReadOnly Property ミニプラノール() As String
            Get
                Return ResourceManager.GetString("ミニプラノール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミニプレス.
        '''</summary>
        Friend ReadOnly Property ミニプレス() As String
            Get
                Return ResourceManager.GetString("ミニプレス", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミニリンメルト.
        '''</summary>
        Friend ReadOnly Property ミニリンメルト() As String
            Get
                Return ResourceManager.GetString("ミニリンメルト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミネブロ.
        '''</summary>
        Friend ReadOnly Property ミネブロ() As String
            Get
                Return ResourceManager.GetString("ミネブロ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノアレ.
        '''</summary>
        Friend ReadOnly Property ミノアレ() As String
            Get
                Return ResourceManager.GetString("ミノアレ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノサイクリン塩酸塩.
        '''</summary>
        Friend ReadOnly Property ミノサイクリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ミノサイクリン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノサイクリン塩酸塩歯科用軟膏.
        '''</summary>
        Friend ReadOnly Property ミノサイクリン塩酸塩歯科用軟膏() As String
            Get
                Return ResourceManager.GetString("ミノサイクリン塩酸塩歯科用軟膏", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノサイクリン塩酸塩点滴静注.
        '''</summary>
        Friend ReadOnly Property ミノサイクリン塩酸塩点滴静注() As String
            Get
                Return ResourceManager.GetString("ミノサイクリン塩酸塩点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノトーワ.
        '''</summary>
        Friend ReadOnly Property ミノトーワ() As String
            Get
                Return ResourceManager.GetString("ミノトーワ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノドロン酸.
        '''</summary>
        Friend ReadOnly Property ミノドロン酸() As String
            Get
                Return ResourceManager.GetString("ミノドロン酸", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノドロン酸水和物.
        '''</summary>
        Friend ReadOnly Property ミノドロン酸水和物() As String
            Get
                Return ResourceManager.GetString("ミノドロン酸水和物", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノペン.
        '''</summary>
        Friend ReadOnly Property ミノペン() As String
            Get
                Return ResourceManager.GetString("ミノペン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノマイシン.
        '''</summary>
        Friend ReadOnly Property ミノマイシン() As String
            Get
                Return ResourceManager.GetString("ミノマイシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミノマイシン点滴静注.
        '''</summary>
        Friend ReadOnly Property ミノマイシン点滴静注() As String
            Get
                Return ResourceManager.GetString("ミノマイシン点滴静注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミフェプリストンミソプロストール.
        '''</summary>
        Friend ReadOnly Property ミフェプリストンミソプロストール() As String
            Get
                Return ResourceManager.GetString("ミフェプリストンミソプロストール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミムリット皮下注.
        '''</summary>
        Friend ReadOnly Property ミムリット皮下注() As String
            Get
                Return ResourceManager.GetString("ミムリット皮下注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミヤＢＭ.
        '''</summary>
        Friend ReadOnly Property ミヤＢＭ() As String
            Get
                Return ResourceManager.GetString("ミヤＢＭ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミラクリッド注.
        '''</summary>
        Friend ReadOnly Property ミラクリッド注() As String
            Get
                Return ResourceManager.GetString("ミラクリッド注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミラドール.
        '''</summary>
        Friend ReadOnly Property ミラドール() As String
            Get
                Return ResourceManager.GetString("ミラドール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミラベグロン.
        '''</summary>
        Friend ReadOnly Property ミラベグロン() As String
            Get
                Return ResourceManager.GetString("ミラベグロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミラペックスＬＡ.
        '''</summary>
        Friend ReadOnly Property ミラペックスＬＡ() As String
            Get
                Return ResourceManager.GetString("ミラペックスＬＡ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリカレット点鼻.
        '''</summary>
        Friend ReadOnly Property ミリカレット点鼻() As String
            Get
                Return ResourceManager.GetString("ミリカレット点鼻", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリキズマブ.
        '''</summary>
        Friend ReadOnly Property ミリキズマブ() As String
            Get
                Return ResourceManager.GetString("ミリキズマブ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリステープ.
        '''</summary>
        Friend ReadOnly Property ミリステープ() As String
            Get
                Return ResourceManager.GetString("ミリステープ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリスロール注.
        '''</summary>
        Friend ReadOnly Property ミリスロール注() As String
            Get
                Return ResourceManager.GetString("ミリスロール注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリダシン.
        '''</summary>
        Friend ReadOnly Property ミリダシン() As String
            Get
                Return ResourceManager.GetString("ミリダシン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリプラチン水和物三角.
        '''</summary>
        Friend ReadOnly Property ミリプラチン水和物三角() As String
            Get
                Return ResourceManager.GetString("ミリプラチン水和物三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミリプラ動注三角.
        '''</summary>
        Friend ReadOnly Property ミリプラ動注三角() As String
            Get
                Return ResourceManager.GetString("ミリプラ動注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルサート冷シップ.
        '''</summary>
        Friend ReadOnly Property ミルサート冷シップ() As String
            Get
                Return ResourceManager.GetString("ミルサート冷シップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルサート温シップ.
        '''</summary>
        Friend ReadOnly Property ミルサート温シップ() As String
            Get
                Return ResourceManager.GetString("ミルサート温シップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルセラ注.
        '''</summary>
        Friend ReadOnly Property ミルセラ注() As String
            Get
                Return ResourceManager.GetString("ミルセラ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルタザピン.
        '''</summary>
        Friend ReadOnly Property ミルタザピン() As String
            Get
                Return ResourceManager.GetString("ミルタザピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルタックスパップ.
        '''</summary>
        Friend ReadOnly Property ミルタックスパップ() As String
            Get
                Return ResourceManager.GetString("ミルタックスパップ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルドベート.
        '''</summary>
        Friend ReadOnly Property ミルドベート() As String
            Get
                Return ResourceManager.GetString("ミルドベート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルナシプラン塩酸塩.
        '''</summary>
        Friend ReadOnly Property ミルナシプラン塩酸塩() As String
            Get
                Return ResourceManager.GetString("ミルナシプラン塩酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルファジン.
        '''</summary>
        Friend ReadOnly Property ミルファジン() As String
            Get
                Return ResourceManager.GetString("ミルファジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルマグ.
        '''</summary>
        Friend ReadOnly Property ミルマグ() As String
            Get
                Return ResourceManager.GetString("ミルマグ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルラクト.
        '''</summary>
        Friend ReadOnly Property ミルラクト() As String
            Get
                Return ResourceManager.GetString("ミルラクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルリーラ注.
        '''</summary>
        Friend ReadOnly Property ミルリーラ注() As String
            Get
                Return ResourceManager.GetString("ミルリーラ注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミルリノン注.
        '''</summary>
        Friend ReadOnly Property ミルリノン注() As String
            Get
                Return ResourceManager.GetString("ミルリノン注", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミレーナ.
        '''</summary>
        Friend ReadOnly Property ミレーナ() As String
            Get
                Return ResourceManager.GetString("ミレーナ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミロガバリンベシル酸塩.
        '''</summary>
        Friend ReadOnly Property ミロガバリンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("ミロガバリンベシル酸塩", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミロピン.
        '''</summary>
        Friend ReadOnly Property ミロピン() As String
            Get
                Return ResourceManager.GetString("ミロピン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミロベクト.
        '''</summary>
        Friend ReadOnly Property ミロベクト() As String
            Get
                Return ResourceManager.GetString("ミロベクト", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミロル点眼.
        '''</summary>
        Friend ReadOnly Property ミロル点眼() As String
            Get
                Return ResourceManager.GetString("ミロル点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミンクリア内用.
        '''</summary>
        Friend ReadOnly Property ミンクリア内用() As String
            Get
                Return ResourceManager.GetString("ミンクリア内用", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミンザイン.
        '''</summary>
        Friend ReadOnly Property ミンザイン() As String
            Get
                Return ResourceManager.GetString("ミンザイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ミンジュビ点滴静注三角.
        '''</summary>
        Friend ReadOnly Property ミンジュビ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("ミンジュビ点滴静注三角", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムイロジン.
        '''</summary>
        Friend ReadOnly Property ムイロジン() As String
            Get
                Return ResourceManager.GetString("ムイロジン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムービニン.
        '''</summary>
        Friend ReadOnly Property ムービニン() As String
            Get
                Return ResourceManager.GetString("ムービニン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコアストマリ.
        '''</summary>
        Friend ReadOnly Property ムコアストマリ() As String
            Get
                Return ResourceManager.GetString("ムコアストマリ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコキール.
        '''</summary>
        Friend ReadOnly Property ムコキール() As String
            Get
                Return ResourceManager.GetString("ムコキール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコサール.
        '''</summary>
        Friend ReadOnly Property ムコサール() As String
            Get
                Return ResourceManager.GetString("ムコサール", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコスタ.
        '''</summary>
        Friend ReadOnly Property ムコスタ() As String
            Get
                Return ResourceManager.GetString("ムコスタ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコスタ点眼.
        '''</summary>
        Friend ReadOnly Property ムコスタ点眼() As String
            Get
                Return ResourceManager.GetString("ムコスタ点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコセラムＬ.
        '''</summary>
        Friend ReadOnly Property ムコセラムＬ() As String
            Get
                Return ResourceManager.GetString("ムコセラムＬ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコゾーム点眼.
        '''</summary>
        Friend ReadOnly Property ムコゾーム点眼() As String
            Get
                Return ResourceManager.GetString("ムコゾーム点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコゾール点眼.
        '''</summary>
        Friend ReadOnly Property ムコゾール点眼() As String
            Get
                Return ResourceManager.GetString("ムコゾール点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコソルバン.
        '''</summary>
        Friend ReadOnly Property ムコソルバン() As String
            Get
                Return ResourceManager.GetString("ムコソルバン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコソレート.
        '''</summary>
        Friend ReadOnly Property ムコソレート() As String
            Get
                Return ResourceManager.GetString("ムコソレート", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコダイン.
        '''</summary>
        Friend ReadOnly Property ムコダイン() As String
            Get
                Return ResourceManager.GetString("ムコダイン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコチオ.
        '''</summary>
        Friend ReadOnly Property ムコチオ() As String
            Get
                Return ResourceManager.GetString("ムコチオ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコティア点眼.
        '''</summary>
        Friend ReadOnly Property ムコティア点眼() As String
            Get
                Return ResourceManager.GetString("ムコティア点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコトロン.
        '''</summary>
        Friend ReadOnly Property ムコトロン() As String
            Get
                Return ResourceManager.GetString("ムコトロン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコファジン点眼.
        '''</summary>
        Friend ReadOnly Property ムコファジン点眼() As String
            Get
                Return ResourceManager.GetString("ムコファジン点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコフィリン吸入.
        '''</summary>
        Friend ReadOnly Property ムコフィリン吸入() As String
            Get
                Return ResourceManager.GetString("ムコフィリン吸入", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコブリン.
        '''</summary>
        Friend ReadOnly Property ムコブリン() As String
            Get
                Return ResourceManager.GetString("ムコブリン", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコブロチン配合.
        '''</summary>
        Friend ReadOnly Property ムコブロチン配合() As String
            Get
                Return ResourceManager.GetString("ムコブロチン配合", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムコロイド点眼.
        '''</summary>
        Friend ReadOnly Property ムコロイド点眼() As String
            Get
                Return ResourceManager.GetString("ムコロイド点眼", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ムスカルム.
        '''</summary>
        Friend ReadOnly Property ムスカルム() As String
            Get
                Return ResourceManager.GetString("ムスカルム", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
