Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property OTCチオビタゴールド２０００() As String
            Get
                Return ResourceManager.GetString("OTCチオビタゴールド２０００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチオビタゴールドα() As String
            Get
                Return ResourceManager.GetString("OTCチオビタゴールドα", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチオビタドリンク() As String
            Get
                Return ResourceManager.GetString("OTCチオビタドリンク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチオビタドリンク１０００() As String
            Get
                Return ResourceManager.GetString("OTCチオビタドリンク１０００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチオビタドリンク２０００() As String
            Get
                Return ResourceManager.GetString("OTCチオビタドリンク２０００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチオビタドリンクアイビタス() As String
            Get
                Return ResourceManager.GetString("OTCチオビタドリンクアイビタス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチクナイン() As String
            Get
                Return ResourceManager.GetString("OTCチクナイン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヂナンコーソフト() As String
            Get
                Return ResourceManager.GetString("OTCヂナンコーソフト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヂナンコーハイＡＸ() As String
            Get
                Return ResourceManager.GetString("OTCヂナンコーハイＡＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチミコデシロップＮ() As String
            Get
                Return ResourceManager.GetString("OTCチミコデシロップＮ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョイスＢＢドリンクライト() As String
            Get
                Return ResourceManager.GetString("OTCチョイスＢＢドリンクライト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＡＤ() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＡＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢこどもシロップ() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢこどもシロップ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢジュニア() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢジュニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢドリンクII() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢドリンクII", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢドリンクビット() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢドリンクビット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢハイパー() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢハイパー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢピュア() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢピュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢプラス() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢフレッシュ() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢフレッシュ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢフレッシュＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢフレッシュＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢライト２() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢライト２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢルーセントＣ() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢルーセントＣ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢローヤル２() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢローヤル２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢローヤルＴ() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢローヤルＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＢＢ口内炎リペアショット() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＢＢ口内炎リペアショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチョコラＣＣホワイト() As String
            Get
                Return ResourceManager.GetString("OTCチョコラＣＣホワイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチンツーサン() As String
            Get
                Return ResourceManager.GetString("OTCチンツーサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチンツーミンＩＰコート() As String
            Get
                Return ResourceManager.GetString("OTCチンツーミンＩＰコート", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCチンツーミン錠() As String
            Get
                Return ResourceManager.GetString("OTCチンツーミン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCツーシン() As String
            Get
                Return ResourceManager.GetString("OTCツーシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCツーシン錠() As String
            Get
                Return ResourceManager.GetString("OTCツーシン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヅーシ錠() As String
            Get
                Return ResourceManager.GetString("OTCヅーシ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCツースサン() As String
            Get
                Return ResourceManager.GetString("OTCツースサン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCツートン() As String
            Get
                Return ResourceManager.GetString("OTCツートン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヅシチン錠Ｄ() As String
            Get
                Return ResourceManager.GetString("OTCヅシチン錠Ｄ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCづつうにノーキ() As String
            Get
                Return ResourceManager.GetString("OTCづつうにノーキ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCづつうノーヤク() As String
            Get
                Return ResourceManager.GetString("OTCづつうノーヤク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヅツノーイチ() As String
            Get
                Return ResourceManager.GetString("OTCヅツノーイチ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCヅツプロマイ() As String
            Get
                Return ResourceManager.GetString("OTCヅツプロマイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCツムラ胃腸内服液() As String
            Get
                Return ResourceManager.GetString("OTCツムラ胃腸内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCディアハダ() As String
            Get
                Return ResourceManager.GetString("OTCディアハダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCデイトナＳ() As String
            Get
                Return ResourceManager.GetString("OTCデイトナＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCディパシオＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCディパシオＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCディパシオＩＰａ() As String
            Get
                Return ResourceManager.GetString("OTCディパシオＩＰａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCデンタルクリーム() As String
            Get
                Return ResourceManager.GetString("OTCデンタルクリーム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCデントヘルスＢ() As String
            Get
                Return ResourceManager.GetString("OTCデントヘルスＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCデントヘルスＲ() As String
            Get
                Return ResourceManager.GetString("OTCデントヘルスＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトアノージＡ() As String
            Get
                Return ResourceManager.GetString("OTCトアノージＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトーアねつトンプク() As String
            Get
                Return ResourceManager.GetString("OTCトーアねつトンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトキワイブプロエースＡ() As String
            Get
                Return ResourceManager.GetString("OTCトキワイブプロエースＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトキワレストン錠() As String
            Get
                Return ResourceManager.GetString("OTCトキワレストン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトキワ南天喉飴() As String
            Get
                Return ResourceManager.GetString("OTCトキワ南天喉飴", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトキワ新レストン錠() As String
            Get
                Return ResourceManager.GetString("OTCトキワ新レストン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトチモトのボウイＰ() As String
            Get
                Return ResourceManager.GetString("OTCトチモトのボウイＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトニン咳止め液Ｄ() As String
            Get
                Return ResourceManager.GetString("OTCトニン咳止め液Ｄ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトメダインコーワフィルム() As String
            Get
                Return ResourceManager.GetString("OTCトメダインコーワフィルム", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトメダインコーワ錠() As String
            Get
                Return ResourceManager.GetString("OTCトメダインコーワ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトメルミン() As String
            Get
                Return ResourceManager.GetString("OTCトメルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラフルＢＢチャージ() As String
            Get
                Return ResourceManager.GetString("OTCトラフルＢＢチャージ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラフルクイックショット() As String
            Get
                Return ResourceManager.GetString("OTCトラフルクイックショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラフルダイレクト() As String
            Get
                Return ResourceManager.GetString("OTCトラフルダイレクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラフル軟膏() As String
            Get
                Return ResourceManager.GetString("OTCトラフル軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラフル錠() As String
            Get
                Return ResourceManager.GetString("OTCトラフル錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミン() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミン１() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミン１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミンＲ() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミンＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミンジュニア() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミンジュニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミンチュアブル() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミンチュアブル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミンファミリー() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミンファミリー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベルミン内服液() As String
            Get
                Return ResourceManager.GetString("OTCトラベルミン内服液", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベロップＱＱＧ() As String
            Get
                Return ResourceManager.GetString("OTCトラベロップＱＱＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトラベロップＱＱＳ() As String
            Get
                Return ResourceManager.GetString("OTCトラベロップＱＱＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトランシーノＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCトランシーノＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトランシーノホワイト() As String
            Get
                Return ResourceManager.GetString("OTCトランシーノホワイト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドリーネン() As String
            Get
                Return ResourceManager.GetString("OTCドリーネン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドリーミオ() As String
            Get
                Return ResourceManager.GetString("OTCドリーミオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドリーミンエイドａ() As String
            Get
                Return ResourceManager.GetString("OTCドリーミンエイドａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドリエル() As String
            Get
                Return ResourceManager.GetString("OTCドリエル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドリエルＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCドリエルＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドリムケアＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCドリムケアＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドルセチン錠() As String
            Get
                Return ResourceManager.GetString("OTCドルセチン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドルチトール() As String
            Get
                Return ResourceManager.GetString("OTCドルチトール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトルピタン() As String
            Get
                Return ResourceManager.GetString("OTCトルピタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドルマインＨ軟膏() As String
            Get
                Return ResourceManager.GetString("OTCドルマインＨ軟膏", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトレル細粒() As String
            Get
                Return ResourceManager.GetString("OTCトレル細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトンプククロベ散() As String
            Get
                Return ResourceManager.GetString("OTCトンプククロベ散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCトンプクペニン() As String
            Get
                Return ResourceManager.GetString("OTCトンプクペニン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCドン一発クチク細粒() As String
            Get
                Return ResourceManager.GetString("OTCドン一発クチク細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイシトール８５() As String
            Get
                Return ResourceManager.GetString("OTCナイシトール８５", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイシトールＧ() As String
            Get
                Return ResourceManager.GetString("OTCナイシトールＧ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイシトールＬ() As String
            Get
                Return ResourceManager.GetString("OTCナイシトールＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイシトールＺ() As String
            Get
                Return ResourceManager.GetString("OTCナイシトールＺ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイトテクト() As String
            Get
                Return ResourceManager.GetString("OTCナイトテクト", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイトロンＳ() As String
            Get
                Return ResourceManager.GetString("OTCナイトロンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイフル() As String
            Get
                Return ResourceManager.GetString("OTCナイフル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナイヤガラピリン散Ａ() As String
            Get
                Return ResourceManager.GetString("OTCナイヤガラピリン散Ａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナチュラートコーワ() As String
            Get
                Return ResourceManager.GetString("OTCナチュラートコーワ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナボリン() As String
            Get
                Return ResourceManager.GetString("OTCナボリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナボリンＥＢ錠() As String
            Get
                Return ResourceManager.GetString("OTCナボリンＥＢ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナボリンＳ() As String
            Get
                Return ResourceManager.GetString("OTCナボリンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナリピタン() As String
            Get
                Return ResourceManager.GetString("OTCナリピタン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロン() As String
            Get
                Return ResourceManager.GetString("OTCナロン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロンＬｏｘｙ() As String
            Get
                Return ResourceManager.GetString("OTCナロンＬｏｘｙ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロンエース() As String
            Get
                Return ResourceManager.GetString("OTCナロンエース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロンエースＲ() As String
            Get
                Return ResourceManager.GetString("OTCナロンエースＲ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロンエースＴ() As String
            Get
                Return ResourceManager.GetString("OTCナロンエースＴ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロンエースロイヤル頭痛薬() As String
            Get
                Return ResourceManager.GetString("OTCナロンエースロイヤル頭痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロンメディカル() As String
            Get
                Return ResourceManager.GetString("OTCナロンメディカル", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロン錠() As String
            Get
                Return ResourceManager.GetString("OTCナロン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナロン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCナロン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCナンパオ() As String
            Get
                Return ResourceManager.GetString("OTCナンパオ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコチネルスペアミント() As String
            Get
                Return ResourceManager.GetString("OTCニコチネルスペアミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコチネルパッチ１０() As String
            Get
                Return ResourceManager.GetString("OTCニコチネルパッチ１０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコチネルパッチ２０() As String
            Get
                Return ResourceManager.GetString("OTCニコチネルパッチ２０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコチネルフルーツ() As String
            Get
                Return ResourceManager.GetString("OTCニコチネルフルーツ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコチネルマンゴー() As String
            Get
                Return ResourceManager.GetString("OTCニコチネルマンゴー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコチネルミント() As String
            Get
                Return ResourceManager.GetString("OTCニコチネルミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコヤカＡ() As String
            Get
                Return ResourceManager.GetString("OTCニコヤカＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレット() As String
            Get
                Return ResourceManager.GetString("OTCニコレット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットアイスミント() As String
            Get
                Return ResourceManager.GetString("OTCニコレットアイスミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットクールミント() As String
            Get
                Return ResourceManager.GetString("OTCニコレットクールミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットパッチ１() As String
            Get
                Return ResourceManager.GetString("OTCニコレットパッチ１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットパッチ２() As String
            Get
                Return ResourceManager.GetString("OTCニコレットパッチ２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットパッチ３() As String
            Get
                Return ResourceManager.GetString("OTCニコレットパッチ３", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットフルーティーミント() As String
            Get
                Return ResourceManager.GetString("OTCニコレットフルーティーミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニコレットミント() As String
            Get
                Return ResourceManager.GetString("OTCニコレットミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニチブロック１０() As String
            Get
                Return ResourceManager.GetString("OTCニチブロック１０", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニッコリ() As String
            Get
                Return ResourceManager.GetString("OTCニッコリ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニッポー紫雲膏坐薬() As String
            Get
                Return ResourceManager.GetString("OTCニッポー紫雲膏坐薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニューカイテキ錠Ｆ() As String
            Get
                Return ResourceManager.GetString("OTCニューカイテキ錠Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニューゼナＦＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCニューゼナＦＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニューゼナＦＩＩＩ() As String
            Get
                Return ResourceManager.GetString("OTCニューゼナＦＩＩＩ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCニューニクロン錠Ｆ() As String
            Get
                Return ResourceManager.GetString("OTCニューニクロン錠Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオアスゲン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCネオアスゲン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオヅツー() As String
            Get
                Return ResourceManager.GetString("OTCネオヅツー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオデイ() As String
            Get
                Return ResourceManager.GetString("OTCネオデイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオノース() As String
            Get
                Return ResourceManager.GetString("OTCネオノース", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオノーラクＡ() As String
            Get
                Return ResourceManager.GetString("OTCネオノーラクＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオはれやか() As String
            Get
                Return ResourceManager.GetString("OTCネオはれやか", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオビタＣ錠クニヒロ() As String
            Get
                Return ResourceManager.GetString("OTCネオビタＣ錠クニヒロ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネオ快速トンプク() As String
            Get
                Return ResourceManager.GetString("OTCネオ快速トンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネツトリトンプク() As String
            Get
                Return ResourceManager.GetString("OTCネツトリトンプク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCねつトンプクＡ() As String
            Get
                Return ResourceManager.GetString("OTCねつトンプクＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネハゼルＥＸ() As String
            Get
                Return ResourceManager.GetString("OTCネハゼルＥＸ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCネルベンエースＡ錠() As String
            Get
                Return ResourceManager.GetString("OTCネルベンエースＡ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノイスルピー() As String
            Get
                Return ResourceManager.GetString("OTCノイスルピー", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノイビタＺＥ() As String
            Get
                Return ResourceManager.GetString("OTCノイビタＺＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノイビタコンドロ錠() As String
            Get
                Return ResourceManager.GetString("OTCノイビタコンドロ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノイホスロール() As String
            Get
                Return ResourceManager.GetString("OTCノイホスロール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノイロンムーンＳ() As String
            Get
                Return ResourceManager.GetString("OTCノイロンムーンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーアイＡ() As String
            Get
                Return ResourceManager.GetString("OTCノーアイＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーエチＳ() As String
            Get
                Return ResourceManager.GetString("OTCノーエチＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーエチＷ顆粒() As String
            Get
                Return ResourceManager.GetString("OTCノーエチＷ顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーエチ錠ＩＰ() As String
            Get
                Return ResourceManager.GetString("OTCノーエチ錠ＩＰ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーカイＡ() As String
            Get
                Return ResourceManager.GetString("OTCノーカイＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーサンエーワン() As String
            Get
                Return ResourceManager.GetString("OTCノーサンエーワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシン() As String
            Get
                Return ResourceManager.GetString("OTCノーシン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンＡｃ() As String
            Get
                Return ResourceManager.GetString("OTCノーシンＡｃ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンアイ頭痛薬() As String
            Get
                Return ResourceManager.GetString("OTCノーシンアイ頭痛薬", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンエフ２００() As String
            Get
                Return ResourceManager.GetString("OTCノーシンエフ２００", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンピュア() As String
            Get
                Return ResourceManager.GetString("OTCノーシンピュア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンホワイトジュニア() As String
            Get
                Return ResourceManager.GetString("OTCノーシンホワイトジュニア", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンホワイト細粒() As String
            Get
                Return ResourceManager.GetString("OTCノーシンホワイト細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシンホワイト錠() As String
            Get
                Return ResourceManager.GetString("OTCノーシンホワイト錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシン細粒() As String
            Get
                Return ResourceManager.GetString("OTCノーシン細粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーシン錠() As String
            Get
                Return ResourceManager.GetString("OTCノーシン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーセイ() As String
            Get
                Return ResourceManager.GetString("OTCノーセイ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーチカＡ() As String
            Get
                Return ResourceManager.GetString("OTCノーチカＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーチカ錠Ｓ() As String
            Get
                Return ResourceManager.GetString("OTCノーチカ錠Ｓ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーハワン() As String
            Get
                Return ResourceManager.GetString("OTCノーハワン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーピタＳ() As String
            Get
                Return ResourceManager.GetString("OTCノーピタＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーピン() As String
            Get
                Return ResourceManager.GetString("OTCノーピン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーピンＤＸ錠() As String
            Get
                Return ResourceManager.GetString("OTCノーピンＤＸ錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーピン顆粒() As String
            Get
                Return ResourceManager.GetString("OTCノーピン顆粒", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーポン() As String
            Get
                Return ResourceManager.GetString("OTCノーポン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーポ脳保１() As String
            Get
                Return ResourceManager.GetString("OTCノーポ脳保１", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーヤクＡ() As String
            Get
                Return ResourceManager.GetString("OTCノーヤクＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーラク() As String
            Get
                Return ResourceManager.GetString("OTCノーラク", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノーワカＥ() As String
            Get
                Return ResourceManager.GetString("OTCノーワカＥ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノツーチンＡ() As String
            Get
                Return ResourceManager.GetString("OTCノツーチンＡ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCのどぬーる() As String
            Get
                Return ResourceManager.GetString("OTCのどぬーる", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCのどぬーるスプレーＢ() As String
            Get
                Return ResourceManager.GetString("OTCのどぬーるスプレーＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCのどぬーるスプレーＥＸクール() As String
            Get
                Return ResourceManager.GetString("OTCのどぬーるスプレーＥＸクール", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCのどぬーるスプレークリアミント() As String
            Get
                Return ResourceManager.GetString("OTCのどぬーるスプレークリアミント", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCのどぬーる鎮痛カプセルａ() As String
            Get
                Return ResourceManager.GetString("OTCのどぬーる鎮痛カプセルａ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノノン錠() As String
            Get
                Return ResourceManager.GetString("OTCノノン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノハレゲン() As String
            Get
                Return ResourceManager.GetString("OTCノハレゲン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCノンフィーブ() As String
            Get
                Return ResourceManager.GetString("OTCノンフィーブ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハーブインタケダ() As String
            Get
                Return ResourceManager.GetString("OTCハーブインタケダ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハーブプラス() As String
            Get
                Return ResourceManager.GetString("OTCハーブプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパープルショット() As String
            Get
                Return ResourceManager.GetString("OTCパープルショット", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパープルショットＷ() As String
            Get
                Return ResourceManager.GetString("OTCパープルショットＷ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCパープルショットうがい薬Ｆ() As String
            Get
                Return ResourceManager.GetString("OTCパープルショットうがい薬Ｆ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイウルソＵ() As String
            Get
                Return ResourceManager.GetString("OTCハイウルソＵ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイウルソグリーンＳ() As String
            Get
                Return ResourceManager.GetString("OTCハイウルソグリーンＳ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCバイエルアスピリン() As String
            Get
                Return ResourceManager.GetString("OTCバイエルアスピリン", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイクタンＤ() As String
            Get
                Return ResourceManager.GetString("OTCハイクタンＤ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイクタンＤプラス() As String
            Get
                Return ResourceManager.GetString("OTCハイクタンＤプラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイシーＢメイト２() As String
            Get
                Return ResourceManager.GetString("OTCハイシーＢメイト２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイシーＬ() As String
            Get
                Return ResourceManager.GetString("OTCハイシーＬ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイシープラス() As String
            Get
                Return ResourceManager.GetString("OTCハイシープラス", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイシーホワイト２() As String
            Get
                Return ResourceManager.GetString("OTCハイシーホワイト２", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイゼリー散() As String
            Get
                Return ResourceManager.GetString("OTCハイゼリー散", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイタミン錠() As String
            Get
                Return ResourceManager.GetString("OTCハイタミン錠", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイチオールＢ() As String
            Get
                Return ResourceManager.GetString("OTCハイチオールＢ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OTCハイチオールＢクリア() As String
            Get
                Return ResourceManager.GetString("OTCハイチオールＢクリア", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
