Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property OTC一風飲せきどめ液コタロー() As String
            Get
                Return ResourceManager.GetString("OTC一風飲せきどめ液コタロー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC三光丸いたみどめ顆粒() As String
            Get
                Return ResourceManager.GetString("OTC三光丸いたみどめ顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC三快錠() As String
            Get
                Return ResourceManager.GetString("OTC三快錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC三愛鎮痛散() As String
            Get
                Return ResourceManager.GetString("OTC三愛鎮痛散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC丸薬七ふく() As String
            Get
                Return ResourceManager.GetString("OTC丸薬七ふく", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC乙字湯エキス錠クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC乙字湯エキス錠クラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC二十トンプク() As String
            Get
                Return ResourceManager.GetString("OTC二十トンプク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC五淋散エキス錠コタロー() As String
            Get
                Return ResourceManager.GetString("OTC五淋散エキス錠コタロー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC五苓散料Ａ() As String
            Get
                Return ResourceManager.GetString("OTC五苓散料Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC光爽仙() As String
            Get
                Return ResourceManager.GetString("OTC光爽仙", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC八ツ目鰻キモの油() As String
            Get
                Return ResourceManager.GetString("OTC八ツ目鰻キモの油", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC六味丸料エキス錠クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC六味丸料エキス錠クラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC六神丸() As String
            Get
                Return ResourceManager.GetString("OTC六神丸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC内服ポラギノールＥＰ() As String
            Get
                Return ResourceManager.GetString("OTC内服ポラギノールＥＰ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC加味帰脾湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC加味帰脾湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC加香ヒマシ油() As String
            Get
                Return ResourceManager.GetString("OTC加香ヒマシ油", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC南天のど飴Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC南天のど飴Ｓ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC南天のど飴Ｕ() As String
            Get
                Return ResourceManager.GetString("OTC南天のど飴Ｕ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC南天のど飴Ｙ() As String
            Get
                Return ResourceManager.GetString("OTC南天のど飴Ｙ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC口内炎パッチ大正Ａ() As String
            Get
                Return ResourceManager.GetString("OTC口内炎パッチ大正Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC口内炎パッチ大正クイックケア() As String
            Get
                Return ResourceManager.GetString("OTC口内炎パッチ大正クイックケア", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC口内炎軟膏大正Ａ() As String
            Get
                Return ResourceManager.GetString("OTC口内炎軟膏大正Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC口内炎軟膏大正クイックケア() As String
            Get
                Return ResourceManager.GetString("OTC口内炎軟膏大正クイックケア", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC吉田頭痛トンプク() As String
            Get
                Return ResourceManager.GetString("OTC吉田頭痛トンプク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC和光堂マルツエキススティック() As String
            Get
                Return ResourceManager.GetString("OTC和光堂マルツエキススティック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC和漢箋ユクリズム() As String
            Get
                Return ResourceManager.GetString("OTC和漢箋ユクリズム", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC喘妙散Ａ() As String
            Get
                Return ResourceManager.GetString("OTC喘妙散Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC喘妙散α() As String
            Get
                Return ResourceManager.GetString("OTC喘妙散α", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC喘妙錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTC喘妙錠Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC喘妙錠α() As String
            Get
                Return ResourceManager.GetString("OTC喘妙錠α", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC喘妙鼻炎錠Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC喘妙鼻炎錠Ｓ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC固形浅田飴() As String
            Get
                Return ResourceManager.GetString("OTC固形浅田飴", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大人用トラベックα内服液() As String
            Get
                Return ResourceManager.GetString("OTC大人用トラベックα内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大佛ビタン() As String
            Get
                Return ResourceManager.GetString("OTC大佛ビタン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大峰カルミン錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTC大峰カルミン錠Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大峰ハイカルミン錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTC大峰ハイカルミン錠Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大柴胡湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC大柴胡湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正トンプク() As String
            Get
                Return ResourceManager.GetString("OTC大正トンプク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正ルゴールピゴン() As String
            Get
                Return ResourceManager.GetString("OTC大正ルゴールピゴン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正下痢止め小児用() As String
            Get
                Return ResourceManager.GetString("OTC大正下痢止め小児用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正下痢止め錠剤() As String
            Get
                Return ResourceManager.GetString("OTC大正下痢止め錠剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正口内軟膏() As String
            Get
                Return ResourceManager.GetString("OTC大正口内軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正漢方便秘薬() As String
            Get
                Return ResourceManager.GetString("OTC大正漢方便秘薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正漢方胃腸薬() As String
            Get
                Return ResourceManager.GetString("OTC大正漢方胃腸薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正漢方胃腸薬内服液() As String
            Get
                Return ResourceManager.GetString("OTC大正漢方胃腸薬内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正漢方胃腸薬爽和微粒() As String
            Get
                Return ResourceManager.GetString("OTC大正漢方胃腸薬爽和微粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正漢方胃腸薬爽和錠剤() As String
            Get
                Return ResourceManager.GetString("OTC大正漢方胃腸薬爽和錠剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大正胃腸薬Ｋ() As String
            Get
                Return ResourceManager.GetString("OTC大正胃腸薬Ｋ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大毎ケロン散() As String
            Get
                Return ResourceManager.GetString("OTC大毎ケロン散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大毎ピタリン() As String
            Get
                Return ResourceManager.GetString("OTC大毎ピタリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大草丸() As String
            Get
                Return ResourceManager.GetString("OTC大草丸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大草六神丸金粒() As String
            Get
                Return ResourceManager.GetString("OTC大草六神丸金粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC大草胃腸散() As String
            Get
                Return ResourceManager.GetString("OTC大草胃腸散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田漢方胃腸薬Ⅱ() As String
            Get
                Return ResourceManager.GetString("OTC太田漢方胃腸薬Ⅱ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散Ａ錠剤() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散Ａ錠剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散ＮＥＸＴ() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散ＮＥＸＴ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散チュアブルＮＥＯ() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散チュアブルＮＥＯ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散内服液() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散内服液Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散内服液Ｓ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC太田胃散整腸薬() As String
            Get
                Return ResourceManager.GetString("OTC太田胃散整腸薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC奥田脳神経薬() As String
            Get
                Return ResourceManager.GetString("OTC奥田脳神経薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC子供用トラベックα内服液() As String
            Get
                Return ResourceManager.GetString("OTC子供用トラベックα内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津こどもかぜシロップＡ() As String
            Get
                Return ResourceManager.GetString("OTC宇津こどもかぜシロップＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津こどもかぜシロップＬ() As String
            Get
                Return ResourceManager.GetString("OTC宇津こどもかぜシロップＬ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津こどもかぜ薬Ａ() As String
            Get
                Return ResourceManager.GetString("OTC宇津こどもかぜ薬Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津こどもせきどめ() As String
            Get
                Return ResourceManager.GetString("OTC宇津こどもせきどめ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津こどもせきどめシロップＡ() As String
            Get
                Return ResourceManager.GetString("OTC宇津こどもせきどめシロップＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津ジュニアかぜ薬Ａ() As String
            Get
                Return ResourceManager.GetString("OTC宇津ジュニアかぜ薬Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津救命丸() As String
            Get
                Return ResourceManager.GetString("OTC宇津救命丸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宇津救命丸糖衣() As String
            Get
                Return ResourceManager.GetString("OTC宇津救命丸糖衣", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC宝薬品のカイツーＡ１Ｚ() As String
            Get
                Return ResourceManager.GetString("OTC宝薬品のカイツーＡ１Ｚ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小中学生用ストッパ下痢止めＥＸ() As String
            Get
                Return ResourceManager.GetString("OTC小中学生用ストッパ下痢止めＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小中学生用ノーシンピュア() As String
            Get
                Return ResourceManager.GetString("OTC小中学生用ノーシンピュア", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用エスエスブロン液エース() As String
            Get
                Return ResourceManager.GetString("OTC小児用エスエスブロン液エース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用ジキニンシロップ() As String
            Get
                Return ResourceManager.GetString("OTC小児用ジキニンシロップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用バファリンＣＩＩ() As String
            Get
                Return ResourceManager.GetString("OTC小児用バファリンＣＩＩ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用バファリンチュアブル() As String
            Get
                Return ResourceManager.GetString("OTC小児用バファリンチュアブル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用ヒストミンかぜシロップＳ() As String
            Get
                Return ResourceManager.GetString("OTC小児用ヒストミンかぜシロップＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用ヒストミンかぜシロップＺ() As String
            Get
                Return ResourceManager.GetString("OTC小児用ヒストミンかぜシロップＺ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用ヒストミンセーフシロップ() As String
            Get
                Return ResourceManager.GetString("OTC小児用ヒストミンセーフシロップ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小児用ヒストミンせき止めシロップＳ() As String
            Get
                Return ResourceManager.GetString("OTC小児用ヒストミンせき止めシロップＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小太郎漢方せき止め錠() As String
            Get
                Return ResourceManager.GetString("OTC小太郎漢方せき止め錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小太郎漢方ぢ内服薬() As String
            Get
                Return ResourceManager.GetString("OTC小太郎漢方ぢ内服薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小粒タウロミン() As String
            Get
                Return ResourceManager.GetString("OTC小粒タウロミン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小青竜湯エキス細粒Ｇコタロー() As String
            Get
                Return ResourceManager.GetString("OTC小青竜湯エキス細粒Ｇコタロー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小青竜湯エキス顆粒Ａクラシエ() As String
            Get
                Return ResourceManager.GetString("OTC小青竜湯エキス顆粒Ａクラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC小青竜湯エキス顆粒クラシエ() As String
            Get
                Return ResourceManager.GetString("OTC小青竜湯エキス顆粒クラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC山本漢方げんのしょうこ分包() As String
            Get
                Return ResourceManager.GetString("OTC山本漢方げんのしょうこ分包", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC山本漢方センナ分包() As String
            Get
                Return ResourceManager.GetString("OTC山本漢方センナ分包", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC山本漢方どくだみ分包() As String
            Get
                Return ResourceManager.GetString("OTC山本漢方どくだみ分包", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC廣貫堂赤玉はら薬Ｓ() As String
            Get
                Return ResourceManager.GetString("OTC廣貫堂赤玉はら薬Ｓ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC強ミヤリサンアイジ整腸薬() As String
            Get
                Return ResourceManager.GetString("OTC強ミヤリサンアイジ整腸薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC強ミヤリサン錠() As String
            Get
                Return ResourceManager.GetString("OTC強ミヤリサン錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC強力わかもと() As String
            Get
                Return ResourceManager.GetString("OTC強力わかもと", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC強力八ツ目鰻キモの油() As String
            Get
                Return ResourceManager.GetString("OTC強力八ツ目鰻キモの油", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC当帰四逆加呉茱萸生姜湯エキスクラシエ() As String
            Get
                Return ResourceManager.GetString("OTC当帰四逆加呉茱萸生姜湯エキスクラシエ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC後藤散() As String
            Get
                Return ResourceManager.GetString("OTC後藤散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC後藤散いたみどめ顆粒() As String
            Get
                Return ResourceManager.GetString("OTC後藤散いたみどめ顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC御嶽百草() As String
            Get
                Return ResourceManager.GetString("OTC御嶽百草", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC御嶽百草便秘薬() As String
            Get
                Return ResourceManager.GetString("OTC御嶽百草便秘薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC快爽源() As String
            Get
                Return ResourceManager.GetString("OTC快爽源", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC快精カプセル() As String
            Get
                Return ResourceManager.GetString("OTC快精カプセル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC慈愛内服液() As String
            Get
                Return ResourceManager.GetString("OTC慈愛内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC成光大虎散() As String
            Get
                Return ResourceManager.GetString("OTC成光大虎散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC扁鵲() As String
            Get
                Return ResourceManager.GetString("OTC扁鵲", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC改源() As String
            Get
                Return ResourceManager.GetString("OTC改源", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC改源かぜカプセル() As String
            Get
                Return ResourceManager.GetString("OTC改源かぜカプセル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC改源感冒カリュー() As String
            Get
                Return ResourceManager.GetString("OTC改源感冒カリュー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC改源葛根湯エキス顆粒() As String
            Get
                Return ResourceManager.GetString("OTC改源葛根湯エキス顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心() As String
            Get
                Return ResourceManager.GetString("OTC救心", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心カプセルＦ() As String
            Get
                Return ResourceManager.GetString("OTC救心カプセルＦ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心のかぜ薬赤箱() As String
            Get
                Return ResourceManager.GetString("OTC救心のかぜ薬赤箱", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心内服液() As String
            Get
                Return ResourceManager.GetString("OTC救心内服液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心漢方四逆散() As String
            Get
                Return ResourceManager.GetString("OTC救心漢方四逆散", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心漢方柴陥湯エキス顆粒() As String
            Get
                Return ResourceManager.GetString("OTC救心漢方柴陥湯エキス顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC救心錠剤() As String
            Get
                Return ResourceManager.GetString("OTC救心錠剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC敬震丹() As String
            Get
                Return ResourceManager.GetString("OTC敬震丹", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新アネピラソフト() As String
            Get
                Return ResourceManager.GetString("OTC新アネピラソフト", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新アベテート整腸薬() As String
            Get
                Return ResourceManager.GetString("OTC新アベテート整腸薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ウィズワン() As String
            Get
                Return ResourceManager.GetString("OTC新ウィズワン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エスエスブロン錠エース() As String
            Get
                Return ResourceManager.GetString("OTC新エスエスブロン錠エース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エスタックＷ() As String
            Get
                Return ResourceManager.GetString("OTC新エスタックＷ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エスタックイブエース() As String
            Get
                Return ResourceManager.GetString("OTC新エスタックイブエース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エスタックゴールド錠() As String
            Get
                Return ResourceManager.GetString("OTC新エスタックゴールド錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エスタック顆粒() As String
            Get
                Return ResourceManager.GetString("OTC新エスタック顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エバユースＥＣ() As String
            Get
                Return ResourceManager.GetString("OTC新エバユースＥＣ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エフレチンＫ坐剤() As String
            Get
                Return ResourceManager.GetString("OTC新エフレチンＫ坐剤", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エフレチンＫ軟膏() As String
            Get
                Return ResourceManager.GetString("OTC新エフレチンＫ軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新エフレチン軟膏() As String
            Get
                Return ResourceManager.GetString("OTC新エフレチン軟膏", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新オールＰ() As String
            Get
                Return ResourceManager.GetString("OTC新オールＰ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新オムニンＰ錠() As String
            Get
                Return ResourceManager.GetString("OTC新オムニンＰ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新カイゲン咳止め液Ｗ() As String
            Get
                Return ResourceManager.GetString("OTC新カイゲン咳止め液Ｗ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新カスガ() As String
            Get
                Return ResourceManager.GetString("OTC新カスガ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新カルシチュウＤ３() As String
            Get
                Return ResourceManager.GetString("OTC新カルシチュウＤ３", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新カルシチュウＤ３グリーンＴ() As String
            Get
                Return ResourceManager.GetString("OTC新カルシチュウＤ３グリーンＴ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新キコデ解熱鎮痛薬() As String
            Get
                Return ResourceManager.GetString("OTC新キコデ解熱鎮痛薬", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新キャベ２コーワ() As String
            Get
                Return ResourceManager.GetString("OTC新キャベ２コーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新キャベジンコーワＳ() As String
            Get
                Return ResourceManager.GetString("OTC新キャベジンコーワＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新キューピーコーワｉ() As String
            Get
                Return ResourceManager.GetString("OTC新キューピーコーワｉ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新グロモントＡ() As String
            Get
                Return ResourceManager.GetString("OTC新グロモントＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ケログレン錠Ａ() As String
            Get
                Return ResourceManager.GetString("OTC新ケログレン錠Ａ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ケロチン() As String
            Get
                Return ResourceManager.GetString("OTC新ケロチン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コッコアポＡ錠() As String
            Get
                Return ResourceManager.GetString("OTC新コッコアポＡ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コッコアポＳ錠() As String
            Get
                Return ResourceManager.GetString("OTC新コッコアポＳ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コルゲンコーワうがいぐすり() As String
            Get
                Return ResourceManager.GetString("OTC新コルゲンコーワうがいぐすり", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コルゲンコーワかぜ() As String
            Get
                Return ResourceManager.GetString("OTC新コルゲンコーワかぜ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コルゲンコーワトローチ() As String
            Get
                Return ResourceManager.GetString("OTC新コルゲンコーワトローチ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コルゲンコーワ咳止め透明カプセル() As String
            Get
                Return ResourceManager.GetString("OTC新コルゲンコーワ咳止め透明カプセル", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コンタック６００プラス() As String
            Get
                Return ResourceManager.GetString("OTC新コンタック６００プラス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コンタック６００プラス小児用() As String
            Get
                Return ResourceManager.GetString("OTC新コンタック６００プラス小児用", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コンタックかぜＥＸ() As String
            Get
                Return ResourceManager.GetString("OTC新コンタックかぜＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コンタックかぜ総合() As String
            Get
                Return ResourceManager.GetString("OTC新コンタックかぜ総合", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新コンタックせき止めダブル持続性() As String
            Get
                Return ResourceManager.GetString("OTC新コンタックせき止めダブル持続性", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新サフサン() As String
            Get
                Return ResourceManager.GetString("OTC新サフサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新サロンパス内服液ＥＸ() As String
            Get
                Return ResourceManager.GetString("OTC新サロンパス内服液ＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ジキニン錠Ｄ() As String
            Get
                Return ResourceManager.GetString("OTC新ジキニン錠Ｄ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ジキニン顆粒() As String
            Get
                Return ResourceManager.GetString("OTC新ジキニン顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新スッキリＡ錠() As String
            Get
                Return ResourceManager.GetString("OTC新スッキリＡ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新セデス錠() As String
            Get
                Return ResourceManager.GetString("OTC新セデス錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新セルベール整胃() As String
            Get
                Return ResourceManager.GetString("OTC新セルベール整胃", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新タカヂア錠() As String
            Get
                Return ResourceManager.GetString("OTC新タカヂア錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新タントーゼＡ() As String
            Get
                Return ResourceManager.GetString("OTC新タントーゼＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新チンツー() As String
            Get
                Return ResourceManager.GetString("OTC新チンツー", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新デスパコーワ() As String
            Get
                Return ResourceManager.GetString("OTC新デスパコーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新トアノージ() As String
            Get
                Return ResourceManager.GetString("OTC新トアノージ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新トアノージＺ() As String
            Get
                Return ResourceManager.GetString("OTC新トアノージＺ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新トルエープ錠() As String
            Get
                Return ResourceManager.GetString("OTC新トルエープ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ノーカイＮ() As String
            Get
                Return ResourceManager.GetString("OTC新ノーカイＮ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ノートンＳ() As String
            Get
                Return ResourceManager.GetString("OTC新ノートンＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ノーハ錠() As String
            Get
                Return ResourceManager.GetString("OTC新ノーハ錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新パトシック錠() As String
            Get
                Return ResourceManager.GetString("OTC新パトシック錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新パブロンせき止め液() As String
            Get
                Return ResourceManager.GetString("OTC新パブロンせき止め液", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新パワーアクトＥＸ() As String
            Get
                Return ResourceManager.GetString("OTC新パワーアクトＥＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ビオフェルミンＳ() As String
            Get
                Return ResourceManager.GetString("OTC新ビオフェルミンＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ヒストミンカプセルＳ() As String
            Get
                Return ResourceManager.GetString("OTC新ヒストミンカプセルＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ピタリワン錠() As String
            Get
                Return ResourceManager.GetString("OTC新ピタリワン錠", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ぴたり丸() As String
            Get
                Return ResourceManager.GetString("OTC新ぴたり丸", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新プレコールＳ顆粒() As String
            Get
                Return ResourceManager.GetString("OTC新プレコールＳ顆粒", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新プロストマック() As String
            Get
                Return ResourceManager.GetString("OTC新プロストマック", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ブロン液エース() As String
            Get
                Return ResourceManager.GetString("OTC新ブロン液エース", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ヘパリーゼドリンク() As String
            Get
                Return ResourceManager.GetString("OTC新ヘパリーゼドリンク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ヘパリーゼプラス() As String
            Get
                Return ResourceManager.GetString("OTC新ヘパリーゼプラス", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新マルコヒロリン() As String
            Get
                Return ResourceManager.GetString("OTC新マルコヒロリン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ミオＤコーワ() As String
            Get
                Return ResourceManager.GetString("OTC新ミオＤコーワ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新メガウルソＳ() As String
            Get
                Return ResourceManager.GetString("OTC新メガウルソＳ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新モートサン() As String
            Get
                Return ResourceManager.GetString("OTC新モートサン", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ユパエースＢ２６() As String
            Get
                Return ResourceManager.GetString("OTC新ユパエースＢ２６", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ラクトーンＡ() As String
            Get
                Return ResourceManager.GetString("OTC新ラクトーンＡ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新リコリスゼンヤク() As String
            Get
                Return ResourceManager.GetString("OTC新リコリスゼンヤク", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ルルＡゴールド() As String
            Get
                Return ResourceManager.GetString("OTC新ルルＡゴールド", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ルルＡゴールドＤＸ() As String
            Get
                Return ResourceManager.GetString("OTC新ルルＡゴールドＤＸ", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property OTC新ルルＡゴールドＳ() As String
            Get
                Return ResourceManager.GetString("OTC新ルルＡゴールドＳ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
