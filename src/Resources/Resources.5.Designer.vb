Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property OTCハイチオールＣプラス() As String
            Get
                Return ResourceManager.GetString("OTCハイチオールＣプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイチオールＣプルミエール() As String
            Get
                Return ResourceManager.GetString("OTCハイチオールＣプルミエール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイチオールＣホワイティア() As String
            Get
                Return ResourceManager.GetString("OTCハイチオールＣホワイティア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイメーセ() As String
            Get
                Return ResourceManager.GetString("OTCハイメーセ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイヤスミンＡ() As String
            Get
                Return ResourceManager.GetString("OTCハイヤスミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバイロンＭＫ錠() As String
            Get
                Return ResourceManager.GetString("OTCバイロンＭＫ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパイロンＭＸ() As String
            Get
                Return ResourceManager.GetString("OTCパイロンＭＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバイロンＳ錠() As String
            Get
                Return ResourceManager.GetString("OTCバイロンＳ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパイロンα() As String
            Get
                Return ResourceManager.GetString("OTCパイロンα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパイロンハイ() As String
            Get
                Return ResourceManager.GetString("OTCパイロンハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパイロン溶かしてのむかぜ薬() As String
            Get
                Return ResourceManager.GetString("OTCパイロン溶かしてのむかぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハクビホワイトＣ() As String
            Get
                Return ResourceManager.GetString("OTCハクビホワイトＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハダビナール() As String
            Get
                Return ResourceManager.GetString("OTCハダビナール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハッキリエースａ() As String
            Get
                Return ResourceManager.GetString("OTCハッキリエースａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバッサミンAミニ() As String
            Get
                Return ResourceManager.GetString("OTCバッサミンAミニ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバッサリンAｓ() As String
            Get
                Return ResourceManager.GetString("OTCバッサリンAｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンＡ() As String
            Get
                Return ResourceManager.GetString("OTCバファリンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCバファリンＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンかぜＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCバファリンかぜＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンジュニアかぜ薬() As String
            Get
                Return ResourceManager.GetString("OTCバファリンジュニアかぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンプレミアム() As String
            Get
                Return ResourceManager.GetString("OTCバファリンプレミアム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンライト() As String
            Get
                Return ResourceManager.GetString("OTCバファリンライト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンルナｉ() As String
            Get
                Return ResourceManager.GetString("OTCバファリンルナｉ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバファリンルナＪ() As String
            Get
                Return ResourceManager.GetString("OTCバファリンルナＪ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン５０() As String
            Get
                Return ResourceManager.GetString("OTCパブロン５０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン５０錠() As String
            Get
                Return ResourceManager.GetString("OTCパブロン５０錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン５０顆粒() As String
            Get
                Return ResourceManager.GetString("OTCパブロン５０顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＡＧ錠() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＡＧ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＬ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＳ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＳα() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＳα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＳゴールド() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＳゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＳゴールドＷ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＳゴールドＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＳせき止め() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＳせき止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンＳ小児液() As String
            Get
                Return ResourceManager.GetString("OTCパブロンＳ小児液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンうがい３６５() As String
            Get
                Return ResourceManager.GetString("OTCパブロンうがい３６５", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンうがい薬ＡＺ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンうがい薬ＡＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンエース() As String
            Get
                Return ResourceManager.GetString("OTCパブロンエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンエースＡＸ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンエースＡＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンキッズかぜ薬() As String
            Get
                Return ResourceManager.GetString("OTCパブロンキッズかぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンキッズかぜ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCパブロンキッズかぜ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンクオリティ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンクオリティ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンゴールドＡ() As String
            Get
                Return ResourceManager.GetString("OTCパブロンゴールドＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンゴールドＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCパブロンゴールドＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンゴールドＡ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCパブロンゴールドＡ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンせき止め() As String
            Get
                Return ResourceManager.GetString("OTCパブロンせき止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロンせき止め液() As String
            Get
                Return ResourceManager.GetString("OTCパブロンせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロントローチＡＺ() As String
            Get
                Return ResourceManager.GetString("OTCパブロントローチＡＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン鼻炎カプセルＳα() As String
            Get
                Return ResourceManager.GetString("OTCパブロン鼻炎カプセルＳα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン鼻炎カプセルＳα小児用() As String
            Get
                Return ResourceManager.GetString("OTCパブロン鼻炎カプセルＳα小児用", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン鼻炎カプセルＺ() As String
            Get
                Return ResourceManager.GetString("OTCパブロン鼻炎カプセルＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン鼻炎速溶錠() As String
            Get
                Return ResourceManager.GetString("OTCパブロン鼻炎速溶錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパブロン鼻炎錠Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCパブロン鼻炎錠Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバリアペイン() As String
            Get
                Return ResourceManager.GetString("OTCバリアペイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバリファックス() As String
            Get
                Return ResourceManager.GetString("OTCバリファックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハルンケア内服液() As String
            Get
                Return ResourceManager.GetString("OTCハルンケア内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハルンケア顆粒() As String
            Get
                Return ResourceManager.GetString("OTCハルンケア顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハレナース() As String
            Get
                Return ResourceManager.GetString("OTCハレナース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCはれやかＳ() As String
            Get
                Return ResourceManager.GetString("OTCはれやかＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハレルミンＡ() As String
            Get
                Return ResourceManager.GetString("OTCハレルミンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバレンサンＡ小粒() As String
            Get
                Return ResourceManager.GetString("OTCバレンサンＡ小粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロン() As String
            Get
                Return ResourceManager.GetString("OTCパンシロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロン０１プラス() As String
            Get
                Return ResourceManager.GetString("OTCパンシロン０１プラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロン０１錠() As String
            Get
                Return ResourceManager.GetString("OTCパンシロン０１錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンＡＺ() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンＡＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンＧ() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンＮ０１() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンＮ０１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンキュアＳＰ() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンキュアＳＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンキュアＳ錠() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンキュアＳ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンキュアα() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンキュアα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンクールＮＯＷ() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンクールＮＯＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロントラベルＳＰ() As String
            Get
                Return ResourceManager.GetString("OTCパンシロントラベルＳＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロンビオリズム健胃消化整腸薬() As String
            Get
                Return ResourceManager.GetString("OTCパンシロンビオリズム健胃消化整腸薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンシロン胃腸内服液() As String
            Get
                Return ResourceManager.GetString("OTCパンシロン胃腸内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンセダン() As String
            Get
                Return ResourceManager.GetString("OTCパンセダン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンビタンハイ() As String
            Get
                Return ResourceManager.GetString("OTCパンビタンハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパンラクミンプラス() As String
            Get
                Return ResourceManager.GetString("OTCパンラクミンプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビオヂアスＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCビオヂアスＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビオフェルミンＶＣ() As String
            Get
                Return ResourceManager.GetString("OTCビオフェルミンＶＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビオフェルミン下痢止め() As String
            Get
                Return ResourceManager.GetString("OTCビオフェルミン下痢止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビオフェルミン便秘薬() As String
            Get
                Return ResourceManager.GetString("OTCビオフェルミン便秘薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビオフェルミン健胃消化薬錠() As String
            Get
                Return ResourceManager.GetString("OTCビオフェルミン健胃消化薬錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビオフェルミン止瀉薬() As String
            Get
                Return ResourceManager.GetString("OTCビオフェルミン止瀉薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピシャット() As String
            Get
                Return ResourceManager.GetString("OTCピシャット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンＶ() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンＶ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンエース錠ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンエース錠ＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンエース錠ハイ() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンエース錠ハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンせき止め() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンせき止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンせき止め液() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンせき止め液ＣＸ() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンせき止め液ＣＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミンプラス液Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCヒストミンプラス液Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミン内服液() As String
            Get
                Return ResourceManager.GetString("OTCヒストミン内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒストミン解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("OTCヒストミン解熱鎮痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビスラットゴールドＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCビスラットゴールドＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタシー１０００() As String
            Get
                Return ResourceManager.GetString("OTCビタシー１０００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタトレールクイックＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCビタトレールクイックＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタトレールロキソプロフェンＳ() As String
            Get
                Return ResourceManager.GetString("OTCビタトレールロキソプロフェンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタトレール睡眠改善薬() As String
            Get
                Return ResourceManager.GetString("OTCビタトレール睡眠改善薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタミンＣケンエー() As String
            Get
                Return ResourceManager.GetString("OTCビタミンＣケンエー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタミンＣタケダ() As String
            Get
                Return ResourceManager.GetString("OTCビタミンＣタケダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタミンＣ末クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTCビタミンＣ末クニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタミンＥタケダ() As String
            Get
                Return ResourceManager.GetString("OTCビタミンＥタケダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビタラガα１５００() As String
            Get
                Return ResourceManager.GetString("OTCビタラガα１５００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピタリＬプラス() As String
            Get
                Return ResourceManager.GetString("OTCピタリＬプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピタリット() As String
            Get
                Return ResourceManager.GetString("OTCピタリット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピタリノールＬＸ() As String
            Get
                Return ResourceManager.GetString("OTCピタリノールＬＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピタリノール錠() As String
            Get
                Return ResourceManager.GetString("OTCピタリノール錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピタリワキ細粒() As String
            Get
                Return ResourceManager.GetString("OTCピタリワキ細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピタリンＡ() As String
            Get
                Return ResourceManager.GetString("OTCピタリンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピップ内服液() As String
            Get
                Return ResourceManager.GetString("OTCピップ内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビトンハイＥＣＢ２() As String
            Get
                Return ResourceManager.GetString("OTCビトンハイＥＣＢ２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCビトンハイリッチ() As String
            Get
                Return ResourceManager.GetString("OTCビトンハイリッチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピューラ() As String
            Get
                Return ResourceManager.GetString("OTCピューラ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピューラック() As String
            Get
                Return ResourceManager.GetString("OTCピューラック", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピューラックＡ() As String
            Get
                Return ResourceManager.GetString("OTCピューラックＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピューラックソフト() As String
            Get
                Return ResourceManager.GetString("OTCピューラックソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピラミーン() As String
            Get
                Return ResourceManager.GetString("OTCピラミーン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヒラミン() As String
            Get
                Return ResourceManager.GetString("OTCヒラミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピレトＫ() As String
            Get
                Return ResourceManager.GetString("OTCピレトＫ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCピンヘット() As String
            Get
                Return ResourceManager.GetString("OTCピンヘット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCファイチ() As String
            Get
                Return ResourceManager.GetString("OTCファイチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCファモガスＯＤ錠１０() As String
            Get
                Return ResourceManager.GetString("OTCファモガスＯＤ錠１０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCファンテユンケル() As String
            Get
                Return ResourceManager.GetString("OTCファンテユンケル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCファンテユンケル３Ｂドリンク() As String
            Get
                Return ResourceManager.GetString("OTCファンテユンケル３Ｂドリンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCファンテユンケルゴールド() As String
            Get
                Return ResourceManager.GetString("OTCファンテユンケルゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCファンテユンケルロイヤル() As String
            Get
                Return ResourceManager.GetString("OTCファンテユンケルロイヤル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフィニッシュコーワ() As String
            Get
                Return ResourceManager.GetString("OTCフィニッシュコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフェリア() As String
            Get
                Return ResourceManager.GetString("OTCフェリア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフェロテナスＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCフェロテナスＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフクヤノーカツＡ() As String
            Get
                Return ResourceManager.GetString("OTCフクヤノーカツＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフジイ陀羅尼助() As String
            Get
                Return ResourceManager.GetString("OTCフジイ陀羅尼助", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCブスコパンＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCブスコパンＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCブスコパンＭカプセル() As String
            Get
                Return ResourceManager.GetString("OTCブスコパンＭカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフスコンＺ液() As String
            Get
                Return ResourceManager.GetString("OTCフスコンＺ液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフストールＳ() As String
            Get
                Return ResourceManager.GetString("OTCフストールＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフストールシロップ() As String
            Get
                Return ResourceManager.GetString("OTCフストールシロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフストールシロップＡ() As String
            Get
                Return ResourceManager.GetString("OTCフストールシロップＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCブチレニンＳ() As String
            Get
                Return ResourceManager.GetString("OTCブチレニンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフツナロンＥＶ錠() As String
            Get
                Return ResourceManager.GetString("OTCフツナロンＥＶ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプラセントップ液() As String
            Get
                Return ResourceManager.GetString("OTCプラセントップ液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプラセントップ錠() As String
            Get
                Return ResourceManager.GetString("OTCプラセントップ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザＳハイ() As String
            Get
                Return ResourceManager.GetString("OTCプリザＳハイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザＳハイ軟膏() As String
            Get
                Return ResourceManager.GetString("OTCプリザＳハイ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザＳ坐剤() As String
            Get
                Return ResourceManager.GetString("OTCプリザＳ坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザＳ軟膏() As String
            Get
                Return ResourceManager.GetString("OTCプリザＳ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザエース坐剤() As String
            Get
                Return ResourceManager.GetString("OTCプリザエース坐剤", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザエース坐剤Ｔ() As String
            Get
                Return ResourceManager.GetString("OTCプリザエース坐剤Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザエース注入軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("OTCプリザエース注入軟膏Ｔ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザエース軟膏() As String
            Get
                Return ResourceManager.GetString("OTCプリザエース軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプリザクールジェル() As String
            Get
                Return ResourceManager.GetString("OTCプリザクールジェル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCブリルＣａＤ３() As String
            Get
                Return ResourceManager.GetString("OTCブリルＣａＤ３", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCブレーエン() As String
            Get
                Return ResourceManager.GetString("OTCブレーエン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコールエース顆粒() As String
            Get
                Return ResourceManager.GetString("OTCプレコールエース顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコールせき止め錠() As String
            Get
                Return ResourceManager.GetString("OTCプレコールせき止め錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコール持続カプセル() As String
            Get
                Return ResourceManager.GetString("OTCプレコール持続カプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコール持続性せき止めカプセル() As String
            Get
                Return ResourceManager.GetString("OTCプレコール持続性せき止めカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコール持続性ファミリー錠() As String
            Get
                Return ResourceManager.GetString("OTCプレコール持続性ファミリー錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコール持続性鼻炎カプセルＬ() As String
            Get
                Return ResourceManager.GetString("OTCプレコール持続性鼻炎カプセルＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレコール持続性鼻炎カプセルＬＸ() As String
            Get
                Return ResourceManager.GetString("OTCプレコール持続性鼻炎カプセルＬＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフレックスパワーＥＸ錠() As String
            Get
                Return ResourceManager.GetString("OTCフレックスパワーＥＸ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレミナスＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCプレミナスＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプレミナスＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCプレミナスＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプロアスゲン細粒() As String
            Get
                Return ResourceManager.GetString("OTCプロアスゲン細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフローミンエース() As String
            Get
                Return ResourceManager.GetString("OTCフローミンエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフロール() As String
            Get
                Return ResourceManager.GetString("OTCフロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプロコデせき止め液() As String
            Get
                Return ResourceManager.GetString("OTCプロコデせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCプロノーシソフトＡ() As String
            Get
                Return ResourceManager.GetString("OTCプロノーシソフトＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCフロリン() As String
            Get
                Return ResourceManager.GetString("OTCフロリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペアＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCペアＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベアベリックス() As String
            Get
                Return ResourceManager.GetString("OTCベアベリックス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペインサール顆粒() As String
            Get
                Return ResourceManager.GetString("OTCペインサール顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベクニスドラッジェ() As String
            Get
                Return ResourceManager.GetString("OTCベクニスドラッジェ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘデクカプセル() As String
            Get
                Return ResourceManager.GetString("OTCヘデクカプセル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘデクパウダー() As String
            Get
                Return ResourceManager.GetString("OTCヘデクパウダー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベネスロン() As String
            Get
                Return ResourceManager.GetString("OTCベネスロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘパリーゼＨｉ() As String
            Get
                Return ResourceManager.GetString("OTCヘパリーゼＨｉ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘパリーゼキング() As String
            Get
                Return ResourceManager.GetString("OTCヘパリーゼキング", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘパリーゼゴールド() As String
            Get
                Return ResourceManager.GetString("OTCヘパリーゼゴールド", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘパリーゼプラスＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCヘパリーゼプラスＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペラックＴ錠() As String
            Get
                Return ResourceManager.GetString("OTCペラックＴ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベラックコールドＴＤ錠() As String
            Get
                Return ResourceManager.GetString("OTCベラックコールドＴＤ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベラックコールドＴＭ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCベラックコールドＴＭ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペラックスイート() As String
            Get
                Return ResourceManager.GetString("OTCペラックスイート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペラック総合かぜ薬() As String
            Get
                Return ResourceManager.GetString("OTCペラック総合かぜ薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベリーＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCベリーＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベリックスネオ() As String
            Get
                Return ResourceManager.GetString("OTCベリックスネオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘルスオイル() As String
            Get
                Return ResourceManager.GetString("OTCヘルスオイル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベルダサポートＩＰａ() As String
            Get
                Return ResourceManager.GetString("OTCベルダサポートＩＰａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヘルペシアクリーム() As String
            Get
                Return ResourceManager.GetString("OTCヘルペシアクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペルムエピＬ錠() As String
            Get
                Return ResourceManager.GetString("OTCペルムエピＬ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCペロット下痢止め() As String
            Get
                Return ResourceManager.GetString("OTCペロット下痢止め", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザエースＡ() As String
            Get
                Return ResourceManager.GetString("OTCベンザエースＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックＩＰプラス() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックＩＰプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックＬ() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックＬプラス() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックＬプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックＳ() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックＳプラス() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックＳプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックせき止め液() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックせき止め液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCベンザブロックせき止め錠() As String
            Get
                Return ResourceManager.GetString("OTCベンザブロックせき止め錠", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
