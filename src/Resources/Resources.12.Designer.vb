Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property イソコナゾール硝酸塩() As String
            Get
                Return ResourceManager.GetString("イソコナゾール硝酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソコナゾール硝酸塩膣錠() As String
            Get
                Return ResourceManager.GetString("イソコナゾール硝酸塩膣錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソコロナールＲ() As String
            Get
                Return ResourceManager.GetString("イソコロナールＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソジン() As String
            Get
                Return ResourceManager.GetString("イソジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソジンシュガーパスタ() As String
            Get
                Return ResourceManager.GetString("イソジンシュガーパスタ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソゾール注射用() As String
            Get
                Return ResourceManager.GetString("イソゾール注射用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソソルビド() As String
            Get
                Return ResourceManager.GetString("イソソルビド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソニアジド() As String
            Get
                Return ResourceManager.GetString("イソニアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソニアジドメタンスルホン酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("イソニアジドメタンスルホン酸ナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソニトール() As String
            Get
                Return ResourceManager.GetString("イソニトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソパールＰ配合() As String
            Get
                Return ResourceManager.GetString("イソパールＰ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソバイド() As String
            Get
                Return ResourceManager.GetString("イソバイド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソピットテープ() As String
            Get
                Return ResourceManager.GetString("イソピットテープ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソプリノシン() As String
            Get
                Return ResourceManager.GetString("イソプリノシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソフルラン吸入麻酔液() As String
            Get
                Return ResourceManager.GetString("イソフルラン吸入麻酔液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソプレナリン塩酸塩() As String
            Get
                Return ResourceManager.GetString("イソプレナリン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソプロピルアンチピリン() As String
            Get
                Return ResourceManager.GetString("イソプロピルアンチピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソプロピルウノプロストン() As String
            Get
                Return ResourceManager.GetString("イソプロピルウノプロストン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソプロピルウノプロストン点眼() As String
            Get
                Return ResourceManager.GetString("イソプロピルウノプロストン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソミタール原末() As String
            Get
                Return ResourceManager.GetString("イソミタール原末", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イソメニール() As String
            Get
                Return ResourceManager.GetString("イソメニール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イダマイシン静注三角() As String
            Get
                Return ResourceManager.GetString("イダマイシン静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イダルシズマブ() As String
            Get
                Return ResourceManager.GetString("イダルシズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イダルビシン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("イダルビシン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イテオパン() As String
            Get
                Return ResourceManager.GetString("イテオパン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イデュルスルファーゼ() As String
            Get
                Return ResourceManager.GetString("イデュルスルファーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イデュルスルファーゼベータ() As String
            Get
                Return ResourceManager.GetString("イデュルスルファーゼベータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イデルビオン静注() As String
            Get
                Return ResourceManager.GetString("イデルビオン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イドビンソ配合() As String
            Get
                Return ResourceManager.GetString("イドビンソ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトプリド塩酸塩() As String
            Get
                Return ResourceManager.GetString("イトプリド塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イドメシンコーワクリーム() As String
            Get
                Return ResourceManager.GetString("イドメシンコーワクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イドメシンコーワゲル() As String
            Get
                Return ResourceManager.GetString("イドメシンコーワゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イドメシンコーワゾル() As String
            Get
                Return ResourceManager.GetString("イドメシンコーワゾル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イドメシンコーワパップ() As String
            Get
                Return ResourceManager.GetString("イドメシンコーワパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトメット() As String
            Get
                Return ResourceManager.GetString("イトメット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトラート() As String
            Get
                Return ResourceManager.GetString("イトラート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトラコナゾール() As String
            Get
                Return ResourceManager.GetString("イトラコナゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトリゾール() As String
            Get
                Return ResourceManager.GetString("イトリゾール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトレリン点鼻() As String
            Get
                Return ResourceManager.GetString("イトレリン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イトロン() As String
            Get
                Return ResourceManager.GetString("イトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イナビル吸入() As String
            Get
                Return ResourceManager.GetString("イナビル吸入", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イニシンク配合() As String
            Get
                Return ResourceManager.GetString("イニシンク配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イヌリード注() As String
            Get
                Return ResourceManager.GetString("イヌリード注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イヌリン() As String
            Get
                Return ResourceManager.GetString("イヌリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イネビリズマブ() As String
            Get
                Return ResourceManager.GetString("イネビリズマブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノオター() As String
            Get
                Return ResourceManager.GetString("イノオター", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノキテン() As String
            Get
                Return ResourceManager.GetString("イノキテン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノシトールヘキサニコチネート() As String
            Get
                Return ResourceManager.GetString("イノシトールヘキサニコチネート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノシンプラノベクス() As String
            Get
                Return ResourceManager.GetString("イノシンプラノベクス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノソリッド配合経腸用() As String
            Get
                Return ResourceManager.GetString("イノソリッド配合経腸用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノツズマブオゾガマイシン三角() As String
            Get
                Return ResourceManager.GetString("イノツズマブオゾガマイシン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノバン注() As String
            Get
                Return ResourceManager.GetString("イノバン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノベロン() As String
            Get
                Return ResourceManager.GetString("イノベロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノマール() As String
            Get
                Return ResourceManager.GetString("イノマール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノラス() As String
            Get
                Return ResourceManager.GetString("イノラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノリン() As String
            Get
                Return ResourceManager.GetString("イノリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イノレット() As String
            Get
                Return ResourceManager.GetString("イノレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イバナシン() As String
            Get
                Return ResourceManager.GetString("イバナシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イバブラジン塩酸塩() As String
            Get
                Return ResourceManager.GetString("イバブラジン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イバンドロン酸ナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("イバンドロン酸ナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イバンドロン酸静注() As String
            Get
                Return ResourceManager.GetString("イバンドロン酸静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イピノテック() As String
            Get
                Return ResourceManager.GetString("イピノテック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イピリムマブ三角() As String
            Get
                Return ResourceManager.GetString("イピリムマブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イフェクサーSR() As String
            Get
                Return ResourceManager.GetString("イフェクサーSR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イフェンプロジル酒石酸塩() As String
            Get
                Return ResourceManager.GetString("イフェンプロジル酒石酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブグリース皮下注() As String
            Get
                Return ResourceManager.GetString("イブグリース皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブジラスト() As String
            Get
                Return ResourceManager.GetString("イブジラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イプタコパン塩酸塩水和物() As String
            Get
                Return ResourceManager.GetString("イプタコパン塩酸塩水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブトロジー() As String
            Get
                Return ResourceManager.GetString("イブトロジー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブプロフェン() As String
            Get
                Return ResourceManager.GetString("イブプロフェン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブプロフェンLリシン() As String
            Get
                Return ResourceManager.GetString("イブプロフェンLリシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブプロフェンピコノール() As String
            Get
                Return ResourceManager.GetString("イブプロフェンピコノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イプラグリフロジンＬプロリン() As String
            Get
                Return ResourceManager.GetString("イプラグリフロジンＬプロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イフラジン点眼() As String
            Get
                Return ResourceManager.GetString("イフラジン点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イプラトロピウム臭化物水和物() As String
            Get
                Return ResourceManager.GetString("イプラトロピウム臭化物水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブランス三角() As String
            Get
                Return ResourceManager.GetString("イブランス三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブリーフ静注() As String
            Get
                Return ResourceManager.GetString("イブリーフ静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブリツモマブチウキセタン三角() As String
            Get
                Return ResourceManager.GetString("イブリツモマブチウキセタン三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イプリプラスト() As String
            Get
                Return ResourceManager.GetString("イプリプラスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イプリフラボン() As String
            Get
                Return ResourceManager.GetString("イプリフラボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブルチニブ三角() As String
            Get
                Return ResourceManager.GetString("イブルチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イブロノール() As String
            Get
                Return ResourceManager.GetString("イブロノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イベニティ皮下注() As String
            Get
                Return ResourceManager.GetString("イベニティ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イベルメクチン() As String
            Get
                Return ResourceManager.GetString("イベルメクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イボシデニブ三角() As String
            Get
                Return ResourceManager.GetString("イボシデニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イホスファミド三角() As String
            Get
                Return ResourceManager.GetString("イホスファミド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イマチニブメシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("イマチニブメシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イマチニブ三角() As String
            Get
                Return ResourceManager.GetString("イマチニブ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミキモド() As String
            Get
                Return ResourceManager.GetString("イミキモド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミグラン() As String
            Get
                Return ResourceManager.GetString("イミグラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミグランキット皮下注() As String
            Get
                Return ResourceManager.GetString("イミグランキット皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミグラン点鼻() As String
            Get
                Return ResourceManager.GetString("イミグラン点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミグルセラーゼ() As String
            Get
                Return ResourceManager.GetString("イミグルセラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミダフェナシン() As String
            Get
                Return ResourceManager.GetString("イミダフェナシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミダプリル塩酸塩() As String
            Get
                Return ResourceManager.GetString("イミダプリル塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミドール糖衣() As String
            Get
                Return ResourceManager.GetString("イミドール糖衣", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミフィンジ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("イミフィンジ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミプラミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("イミプラミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミペネム水和物シラスタチンナトリウム() As String
            Get
                Return ResourceManager.GetString("イミペネム水和物シラスタチンナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イミペネム水和物レレバクタム水和物() As String
            Get
                Return ResourceManager.GetString("イミペネム水和物レレバクタム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムセラ() As String
            Get
                Return ResourceManager.GetString("イムセラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムデトラ点滴静注三角() As String
            Get
                Return ResourceManager.GetString("イムデトラ点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムネース注三角() As String
            Get
                Return ResourceManager.GetString("イムネース注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムノブラダー膀注用三角() As String
            Get
                Return ResourceManager.GetString("イムノブラダー膀注用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムノマックスγ三角() As String
            Get
                Return ResourceManager.GetString("イムノマックスγ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムブルビカ三角() As String
            Get
                Return ResourceManager.GetString("イムブルビカ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムラン() As String
            Get
                Return ResourceManager.GetString("イムラン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムルネストラントトシル酸塩三角() As String
            Get
                Return ResourceManager.GetString("イムルネストラントトシル酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イムルリオ三角() As String
            Get
                Return ResourceManager.GetString("イムルリオ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イメグリミン塩酸塩() As String
            Get
                Return ResourceManager.GetString("イメグリミン塩酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イメンド三角() As String
            Get
                Return ResourceManager.GetString("イメンド三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イモバックスポリオ皮下注() As String
            Get
                Return ResourceManager.GetString("イモバックスポリオ皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イラリス皮下注() As String
            Get
                Return ResourceManager.GetString("イラリス皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イリコロンＭ配合() As String
            Get
                Return ResourceManager.GetString("イリコロンＭ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イリナトロン() As String
            Get
                Return ResourceManager.GetString("イリナトロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イリノテカン塩酸塩点滴静注三角() As String
            Get
                Return ResourceManager.GetString("イリノテカン塩酸塩点滴静注三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イリボー() As String
            Get
                Return ResourceManager.GetString("イリボー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イリヤキン() As String
            Get
                Return ResourceManager.GetString("イリヤキン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルアミクス配合() As String
            Get
                Return ResourceManager.GetString("イルアミクス配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルガス() As String
            Get
                Return ResourceManager.GetString("イルガス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルソグラジンマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("イルソグラジンマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルトラ配合() As String
            Get
                Return ResourceManager.GetString("イルトラ配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルベサルタン() As String
            Get
                Return ResourceManager.GetString("イルベサルタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルベサルタンアムロジピンベシル酸塩() As String
            Get
                Return ResourceManager.GetString("イルベサルタンアムロジピンベシル酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルベサルタントリクロルメチアジド() As String
            Get
                Return ResourceManager.GetString("イルベサルタントリクロルメチアジド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルベサルタンベシル酸アムロジピン() As String
            Get
                Return ResourceManager.GetString("イルベサルタンベシル酸アムロジピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルベタン() As String
            Get
                Return ResourceManager.GetString("イルベタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イルミア皮下注() As String
            Get
                Return ResourceManager.GetString("イルミア皮下注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イレイセン威霊仙() As String
            Get
                Return ResourceManager.GetString("イレイセン威霊仙", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イレイトウ胃苓湯() As String
            Get
                Return ResourceManager.GetString("イレイトウ胃苓湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イレッサ三角() As String
            Get
                Return ResourceManager.GetString("イレッサ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イロクテイト静注() As String
            Get
                Return ResourceManager.GetString("イロクテイト静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イロプロスト() As String
            Get
                Return ResourceManager.GetString("イロプロスト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イワザック() As String
            Get
                Return ResourceManager.GetString("イワザック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イワデクト外用配合() As String
            Get
                Return ResourceManager.GetString("イワデクト外用配合", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イワトミド() As String
            Get
                Return ResourceManager.GetString("イワトミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インヴェガ() As String
            Get
                Return ResourceManager.GetString("インヴェガ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インカルボン() As String
            Get
                Return ResourceManager.GetString("インカルボン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インクリシランナトリウム() As String
            Get
                Return ResourceManager.GetString("インクリシランナトリウム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インクレミン() As String
            Get
                Return ResourceManager.GetString("インクレミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インコボツリヌストキシンA() As String
            Get
                Return ResourceManager.GetString("インコボツリヌストキシンA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インサイドパップ() As String
            Get
                Return ResourceManager.GetString("インサイドパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インジゴカルミン注() As String
            Get
                Return ResourceManager.GetString("インジゴカルミン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インジセトロン塩酸塩三角() As String
            Get
                Return ResourceManager.GetString("インジセトロン塩酸塩三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インジナビル硫酸塩エタノール付加物() As String
            Get
                Return ResourceManager.GetString("インジナビル硫酸塩エタノール付加物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリン() As String
            Get
                Return ResourceManager.GetString("インスリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンアスパルト注() As String
            Get
                Return ResourceManager.GetString("インスリンアスパルト注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンイコデク() As String
            Get
                Return ResourceManager.GetString("インスリンイコデク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンイコデクセマグルチド() As String
            Get
                Return ResourceManager.GetString("インスリンイコデクセマグルチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリングラルギンＢＳ注() As String
            Get
                Return ResourceManager.GetString("インスリングラルギンＢＳ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリングラルギンリキシセナチド() As String
            Get
                Return ResourceManager.GetString("インスリングラルギンリキシセナチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリングラルギン注() As String
            Get
                Return ResourceManager.GetString("インスリングラルギン注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリングルリジン() As String
            Get
                Return ResourceManager.GetString("インスリングルリジン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンデグルデク() As String
            Get
                Return ResourceManager.GetString("インスリンデグルデク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンデグルデクインスリンアスパルト() As String
            Get
                Return ResourceManager.GetString("インスリンデグルデクインスリンアスパルト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンデグルデクリラグルチド() As String
            Get
                Return ResourceManager.GetString("インスリンデグルデクリラグルチド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンデテミル() As String
            Get
                Return ResourceManager.GetString("インスリンデテミル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンリスプロＢＳ注() As String
            Get
                Return ResourceManager.GetString("インスリンリスプロＢＳ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インスリンリスプロ注() As String
            Get
                Return ResourceManager.GetString("インスリンリスプロ注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インターフェロンα() As String
            Get
                Return ResourceManager.GetString("インターフェロンα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インターフェロンアルファ() As String
            Get
                Return ResourceManager.GetString("インターフェロンアルファ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インターフェロンガンマ1a三角() As String
            Get
                Return ResourceManager.GetString("インターフェロンガンマ1a三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インターフェロンベータ() As String
            Get
                Return ResourceManager.GetString("インターフェロンベータ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インターフェロンベータ１a() As String
            Get
                Return ResourceManager.GetString("インターフェロンベータ１a", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インターフェロンベータ１ｂ() As String
            Get
                Return ResourceManager.GetString("インターフェロンベータ１ｂ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インタールエアロゾル() As String
            Get
                Return ResourceManager.GetString("インタールエアロゾル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インタールカプセル外用() As String
            Get
                Return ResourceManager.GetString("インタールカプセル外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インタール吸入液() As String
            Get
                Return ResourceManager.GetString("インタール吸入液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インタール点眼() As String
            Get
                Return ResourceManager.GetString("インタール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インタール点鼻() As String
            Get
                Return ResourceManager.GetString("インタール点鼻", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インタール細粒() As String
            Get
                Return ResourceManager.GetString("インタール細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インダカテロールマレイン酸塩() As String
            Get
                Return ResourceManager.GetString("インダカテロールマレイン酸塩", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インダカテロール酢酸塩グリコピロニウム臭化物モメタゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("インダカテロール酢酸塩グリコピロニウム臭化物モメタゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インダカテロール酢酸塩モメタゾンフランカルボン酸エステル() As String
            Get
                Return ResourceManager.GetString("インダカテロール酢酸塩モメタゾンフランカルボン酸エステル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インダシン静注() As String
            Get
                Return ResourceManager.GetString("インダシン静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インダパミド() As String
            Get
                Return ResourceManager.GetString("インダパミド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インチュニブ() As String
            Get
                Return ResourceManager.GetString("インチュニブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インチンコウトウ茵蔯蒿湯() As String
            Get
                Return ResourceManager.GetString("インチンコウトウ茵蔯蒿湯", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インチンコウ茵陳蒿() As String
            Get
                Return ResourceManager.GetString("インチンコウ茵陳蒿", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インチンゴレイサン茵蔯五苓散() As String
            Get
                Return ResourceManager.GetString("インチンゴレイサン茵蔯五苓散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテナースパップ() As String
            Get
                Return ResourceManager.GetString("インテナースパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテナシンパップ() As String
            Get
                Return ResourceManager.GetString("インテナシンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテバンＳＰ() As String
            Get
                Return ResourceManager.GetString("インテバンＳＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテバンクリーム() As String
            Get
                Return ResourceManager.GetString("インテバンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテバン坐剤() As String
            Get
                Return ResourceManager.GetString("インテバン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテバン外用液() As String
            Get
                Return ResourceManager.GetString("インテバン外用液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテバン軟膏() As String
            Get
                Return ResourceManager.GetString("インテバン軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インデラニック() As String
            Get
                Return ResourceManager.GetString("インデラニック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インデラル() As String
            Get
                Return ResourceManager.GetString("インデラル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インデラルＬＡ() As String
            Get
                Return ResourceManager.GetString("インデラルＬＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インデラル注射液() As String
            Get
                Return ResourceManager.GetString("インデラル注射液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インテレンス() As String
            Get
                Return ResourceManager.GetString("インテレンス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドシアニングリーン() As String
            Get
                Return ResourceManager.GetString("インドシアニングリーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドノール() As String
            Get
                Return ResourceManager.GetString("インドノール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシン() As String
            Get
                Return ResourceManager.GetString("インドメタシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシンクリーム() As String
            Get
                Return ResourceManager.GetString("インドメタシンクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシンゲル() As String
            Get
                Return ResourceManager.GetString("インドメタシンゲル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシンナトリウム水和物() As String
            Get
                Return ResourceManager.GetString("インドメタシンナトリウム水和物", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシンパップ() As String
            Get
                Return ResourceManager.GetString("インドメタシンパップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシンファルネシル() As String
            Get
                Return ResourceManager.GetString("インドメタシンファルネシル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシン坐剤() As String
            Get
                Return ResourceManager.GetString("インドメタシン坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメタシン外用() As String
            Get
                Return ResourceManager.GetString("インドメタシン外用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インドメロール点眼() As String
            Get
                Return ResourceManager.GetString("インドメロール点眼", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イントラリポス輸液() As String
            Get
                Return ResourceManager.GetString("イントラリポス輸液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property イントロンＡ() As String
            Get
                Return ResourceManager.GetString("イントロンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インナミット() As String
            Get
                Return ResourceManager.GetString("インナミット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インヒベース() As String
            Get
                Return ResourceManager.GetString("インヒベース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インビラーゼ() As String
            Get
                Return ResourceManager.GetString("インビラーゼ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インヒロック() As String
            Get
                Return ResourceManager.GetString("インヒロック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インフリー() As String
            Get
                Return ResourceManager.GetString("インフリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インフリーＳ() As String
            Get
                Return ResourceManager.GetString("インフリーＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インフリキシマブBS点滴静注() As String
            Get
                Return ResourceManager.GetString("インフリキシマブBS点滴静注", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インフルエンザHAワクチン() As String
            Get
                Return ResourceManager.GetString("インフルエンザHAワクチン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インフルエンザウイルスA型B型() As String
            Get
                Return ResourceManager.GetString("インフルエンザウイルスA型B型", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インプロメン() As String
            Get
                Return ResourceManager.GetString("インプロメン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インベスタン() As String
            Get
                Return ResourceManager.GetString("インベスタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インメシン() As String
            Get
                Return ResourceManager.GetString("インメシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インライタ三角() As String
            Get
                Return ResourceManager.GetString("インライタ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property インレビック三角() As String
            Get
                Return ResourceManager.GetString("インレビック三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴァイデックス() As String
            Get
                Return ResourceManager.GetString("ヴァイデックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴァイトラックビ三角() As String
            Get
                Return ResourceManager.GetString("ヴァイトラックビ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴァイトラックビ内用三角() As String
            Get
                Return ResourceManager.GetString("ヴァイトラックビ内用三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴァンフリタ三角() As String
            Get
                Return ResourceManager.GetString("ヴァンフリタ三角", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ヴィアレブ配合持続皮下注() As String
            Get
                Return ResourceManager.GetString("ヴィアレブ配合持続皮下注", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
