Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸カナマイシン注.
        '''</summary>
        Friend ReadOnly Property 硫酸カナマイシン注() As String
            Get
                Return ResourceManager.GetString("硫酸カナマイシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸キニジン.
        '''</summary>
        Friend ReadOnly Property 硫酸キニジン() As String
            Get
                Return ResourceManager.GetString("硫酸キニジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸クロピドグレル.
        '''</summary>
        Friend ReadOnly Property 硫酸クロピドグレル() As String
            Get
                Return ResourceManager.GetString("硫酸クロピドグレル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸クロピドグレルアスピリン.
        '''</summary>
        Friend ReadOnly Property 硫酸クロピドグレルアスピリン() As String
            Get
                Return ResourceManager.GetString("硫酸クロピドグレルアスピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸ゲンタマイシン.
        '''</summary>
        Friend ReadOnly Property 硫酸ゲンタマイシン() As String
            Get
                Return ResourceManager.GetString("硫酸ゲンタマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸ゲンタマイシン点眼.
        '''</summary>
        Friend ReadOnly Property 硫酸ゲンタマイシン点眼() As String
            Get
                Return ResourceManager.GetString("硫酸ゲンタマイシン点眼", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸サルブタモール.
        '''</summary>
        Friend ReadOnly Property 硫酸サルブタモール() As String
            Get
                Return ResourceManager.GetString("硫酸サルブタモール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸ジベカシン.
        '''</summary>
        Friend ReadOnly Property 硫酸ジベカシン() As String
            Get
                Return ResourceManager.GetString("硫酸ジベカシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸ストレプトマイシン注.
        '''</summary>
        Friend ReadOnly Property 硫酸ストレプトマイシン注() As String
            Get
                Return ResourceManager.GetString("硫酸ストレプトマイシン注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸テルブタリン.
        '''</summary>
        Friend ReadOnly Property 硫酸テルブタリン() As String
            Get
                Return ResourceManager.GetString("硫酸テルブタリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシン.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシントリプシン.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシントリプシン() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシントリプシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシンフルオシノロンアセトニド.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシンフルオシノロンアセトニド() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシンフルオシノロンアセトニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシンプレドニゾロン.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシンプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシンプレドニゾロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシンメチルプレドニゾロン.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシンメチルプレドニゾロン() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシンメチルプレドニゾロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシンリン酸ベタメタゾンナトリウム.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシンリン酸ベタメタゾンナトリウム() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシンリン酸ベタメタゾンナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸フラジオマイシン吉草酸ベタメタゾン.
        '''</summary>
        Friend ReadOnly Property 硫酸フラジオマイシン吉草酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("硫酸フラジオマイシン吉草酸ベタメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸ブレオマイシン三角.
        '''</summary>
        Friend ReadOnly Property 硫酸ブレオマイシン三角() As String
            Get
                Return ResourceManager.GetString("硫酸ブレオマイシン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸ポリミキシンＢ.
        '''</summary>
        Friend ReadOnly Property 硫酸ポリミキシンＢ() As String
            Get
                Return ResourceManager.GetString("硫酸ポリミキシンＢ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸マグネシウム.
        '''</summary>
        Friend ReadOnly Property 硫酸マグネシウム() As String
            Get
                Return ResourceManager.GetString("硫酸マグネシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸モルヒネ三角.
        '''</summary>
        Friend ReadOnly Property 硫酸モルヒネ三角() As String
            Get
                Return ResourceManager.GetString("硫酸モルヒネ三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸亜鉛.
        '''</summary>
        Friend ReadOnly Property 硫酸亜鉛() As String
            Get
                Return ResourceManager.GetString("硫酸亜鉛", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 硫酸鉄.
        '''</summary>
        Friend ReadOnly Property 硫酸鉄() As String
            Get
                Return ResourceManager.GetString("硫酸鉄", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 神秘湯シンピトウ.
        '''</summary>
        Friend ReadOnly Property 神秘湯シンピトウ() As String
            Get
                Return ResourceManager.GetString("神秘湯シンピトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 立効散リッコウサン.
        '''</summary>
        Friend ReadOnly Property 立効散リッコウサン() As String
            Get
                Return ResourceManager.GetString("立効散リッコウサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 竜眼肉リュウガンニク.
        '''</summary>
        Friend ReadOnly Property 竜眼肉リュウガンニク() As String
            Get
                Return ResourceManager.GetString("竜眼肉リュウガンニク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 竜胆リュウタン.
        '''</summary>
        Friend ReadOnly Property 竜胆リュウタン() As String
            Get
                Return ResourceManager.GetString("竜胆リュウタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 竜胆瀉肝湯リュウタンシャカントウ.
        '''</summary>
        Friend ReadOnly Property 竜胆瀉肝湯リュウタンシャカントウ() As String
            Get
                Return ResourceManager.GetString("竜胆瀉肝湯リュウタンシャカントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 竜骨リュウコツ.
        '''</summary>
        Friend ReadOnly Property 竜骨リュウコツ() As String
            Get
                Return ResourceManager.GetString("竜骨リュウコツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 竹筎チクジョ.
        '''</summary>
        Friend ReadOnly Property 竹筎チクジョ() As String
            Get
                Return ResourceManager.GetString("竹筎チクジョ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 竹筎温胆湯チクジョウンタントウ.
        '''</summary>
        Friend ReadOnly Property 竹筎温胆湯チクジョウンタントウ() As String
            Get
                Return ResourceManager.GetString("竹筎温胆湯チクジョウンタントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 第二リン灰.
        '''</summary>
        Friend ReadOnly Property 第二リン灰() As String
            Get
                Return ResourceManager.GetString("第二リン灰", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 粳米コウベイ.
        '''</summary>
        Friend ReadOnly Property 粳米コウベイ() As String
            Get
                Return ResourceManager.GetString("粳米コウベイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 精製白糖ポピドンヨード.
        '''</summary>
        Friend ReadOnly Property 精製白糖ポピドンヨード() As String
            Get
                Return ResourceManager.GetString("精製白糖ポピドンヨード", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 糖液キット.
        '''</summary>
        Friend ReadOnly Property 糖液キット() As String
            Get
                Return ResourceManager.GetString("糖液キット", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 糖液注.
        '''</summary>
        Friend ReadOnly Property 糖液注() As String
            Get
                Return ResourceManager.GetString("糖液注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 紅参コウジン.
        '''</summary>
        Friend ReadOnly Property 紅参コウジン() As String
            Get
                Return ResourceManager.GetString("紅参コウジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 紅花コウカ.
        '''</summary>
        Friend ReadOnly Property 紅花コウカ() As String
            Get
                Return ResourceManager.GetString("紅花コウカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生アイナ.
        '''</summary>
        Friend ReadOnly Property 純生アイナ() As String
            Get
                Return ResourceManager.GetString("純生アイナ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生アスピリン.
        '''</summary>
        Friend ReadOnly Property 純生アスピリン() As String
            Get
                Return ResourceManager.GetString("純生アスピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生アルミゲル.
        '''</summary>
        Friend ReadOnly Property 純生アルミゲル() As String
            Get
                Return ResourceManager.GetString("純生アルミゲル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生エフェドリン.
        '''</summary>
        Friend ReadOnly Property 純生エフェドリン() As String
            Get
                Return ResourceManager.GetString("純生エフェドリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生スルピリン.
        '''</summary>
        Friend ReadOnly Property 純生スルピリン() As String
            Get
                Return ResourceManager.GetString("純生スルピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生タンナルビン.
        '''</summary>
        Friend ReadOnly Property 純生タンナルビン() As String
            Get
                Return ResourceManager.GetString("純生タンナルビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生ノスカピン.
        '''</summary>
        Friend ReadOnly Property 純生ノスカピン() As String
            Get
                Return ResourceManager.GetString("純生ノスカピン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生ルゴール.
        '''</summary>
        Friend ReadOnly Property 純生ルゴール() As String
            Get
                Return ResourceManager.GetString("純生ルゴール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生乳カル.
        '''</summary>
        Friend ReadOnly Property 純生乳カル() As String
            Get
                Return ResourceManager.GetString("純生乳カル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生合成ケイ酸アルミ.
        '''</summary>
        Friend ReadOnly Property 純生合成ケイ酸アルミ() As String
            Get
                Return ResourceManager.GetString("純生合成ケイ酸アルミ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生沈炭灰.
        '''</summary>
        Friend ReadOnly Property 純生沈炭灰() As String
            Get
                Return ResourceManager.GetString("純生沈炭灰", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生軽カマ.
        '''</summary>
        Friend ReadOnly Property 純生軽カマ() As String
            Get
                Return ResourceManager.GetString("純生軽カマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 純生重カマ.
        '''</summary>
        Friend ReadOnly Property 純生重カマ() As String
            Get
                Return ResourceManager.GetString("純生重カマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 紫根シコン.
        '''</summary>
        Friend ReadOnly Property 紫根シコン() As String
            Get
                Return ResourceManager.GetString("紫根シコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 紫雲膏シウンコウ.
        '''</summary>
        Friend ReadOnly Property 紫雲膏シウンコウ() As String
            Get
                Return ResourceManager.GetString("紫雲膏シウンコウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 細辛サイシン.
        '''</summary>
        Friend ReadOnly Property 細辛サイシン() As String
            Get
                Return ResourceManager.GetString("細辛サイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 経口用エンドキサン原末.
        '''</summary>
        Friend ReadOnly Property 経口用エンドキサン原末() As String
            Get
                Return ResourceManager.GetString("経口用エンドキサン原末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 経口用エンドキサン原末三角.
        '''</summary>
        Friend ReadOnly Property 経口用エンドキサン原末三角() As String
            Get
                Return ResourceManager.GetString("経口用エンドキサン原末三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 経口用トロンビン.
        '''</summary>
        Friend ReadOnly Property 経口用トロンビン() As String
            Get
                Return ResourceManager.GetString("経口用トロンビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 結合型エストロゲン.
        '''</summary>
        Friend ReadOnly Property 結合型エストロゲン() As String
            Get
                Return ResourceManager.GetString("結合型エストロゲン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 結核菌熱水抽出物.
        '''</summary>
        Friend ReadOnly Property 結核菌熱水抽出物() As String
            Get
                Return ResourceManager.GetString("結核菌熱水抽出物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 絨毛性性腺刺激ホルモン.
        '''</summary>
        Friend ReadOnly Property 絨毛性性腺刺激ホルモン() As String
            Get
                Return ResourceManager.GetString("絨毛性性腺刺激ホルモン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 総合アミノ酸製剤.
        '''</summary>
        Friend ReadOnly Property 総合アミノ酸製剤() As String
            Get
                Return ResourceManager.GetString("総合アミノ酸製剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 縮砂シュクシャ.
        '''</summary>
        Friend ReadOnly Property 縮砂シュクシャ() As String
            Get
                Return ResourceManager.GetString("縮砂シュクシャ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 羌活キョウカツ.
        '''</summary>
        Friend ReadOnly Property 羌活キョウカツ() As String
            Get
                Return ResourceManager.GetString("羌活キョウカツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 耐性乳酸菌.
        '''</summary>
        Friend ReadOnly Property 耐性乳酸菌() As String
            Get
                Return ResourceManager.GetString("耐性乳酸菌", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肝不全用成分栄養剤.
        '''</summary>
        Friend ReadOnly Property 肝不全用成分栄養剤() As String
            Get
                Return ResourceManager.GetString("肝不全用成分栄養剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肝硬変用アミノ酸.
        '''</summary>
        Friend ReadOnly Property 肝硬変用アミノ酸() As String
            Get
                Return ResourceManager.GetString("肝硬変用アミノ酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肝臓エキスフラビンアデニンジムクレオチド.
        '''</summary>
        Friend ReadOnly Property 肝臓エキスフラビンアデニンジムクレオチド() As String
            Get
                Return ResourceManager.GetString("肝臓エキスフラビンアデニンジムクレオチド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肝臓加水分解物.
        '''</summary>
        Friend ReadOnly Property 肝臓加水分解物() As String
            Get
                Return ResourceManager.GetString("肝臓加水分解物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肺サーファクタント.
        '''</summary>
        Friend ReadOnly Property 肺サーファクタント() As String
            Get
                Return ResourceManager.GetString("肺サーファクタント", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肺炎球菌ワクチン.
        '''</summary>
        Friend ReadOnly Property 肺炎球菌ワクチン() As String
            Get
                Return ResourceManager.GetString("肺炎球菌ワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肺炎球菌結合型ワクチン.
        '''</summary>
        Friend ReadOnly Property 肺炎球菌結合型ワクチン() As String
            Get
                Return ResourceManager.GetString("肺炎球菌結合型ワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 肺炎球菌莢膜ポリサッカライド.
        '''</summary>
        Friend ReadOnly Property 肺炎球菌莢膜ポリサッカライド() As String
            Get
                Return ResourceManager.GetString("肺炎球菌莢膜ポリサッカライド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 胃苓湯イレイトウ.
        '''</summary>
        Friend ReadOnly Property 胃苓湯イレイトウ() As String
            Get
                Return ResourceManager.GetString("胃苓湯イレイトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 胡麻ゴマ.
        '''</summary>
        Friend ReadOnly Property 胡麻ゴマ() As String
            Get
                Return ResourceManager.GetString("胡麻ゴマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 腎不全用アミノ酸製剤.
        '''</summary>
        Friend ReadOnly Property 腎不全用アミノ酸製剤() As String
            Get
                Return ResourceManager.GetString("腎不全用アミノ酸製剤", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 腸癰湯チョウヨウトウ.
        '''</summary>
        Friend ReadOnly Property 腸癰湯チョウヨウトウ() As String
            Get
                Return ResourceManager.GetString("腸癰湯チョウヨウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 膠飴コウイ.
        '''</summary>
        Friend ReadOnly Property 膠飴コウイ() As String
            Get
                Return ResourceManager.GetString("膠飴コウイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化イプラトロピウム.
        '''</summary>
        Friend ReadOnly Property 臭化イプラトロピウム() As String
            Get
                Return ResourceManager.GetString("臭化イプラトロピウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化オキシトロピウム.
        '''</summary>
        Friend ReadOnly Property 臭化オキシトロピウム() As String
            Get
                Return ResourceManager.GetString("臭化オキシトロピウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化カリウム.
        '''</summary>
        Friend ReadOnly Property 臭化カリウム() As String
            Get
                Return ResourceManager.GetString("臭化カリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化ジスチグミン.
        '''</summary>
        Friend ReadOnly Property 臭化ジスチグミン() As String
            Get
                Return ResourceManager.GetString("臭化ジスチグミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化チオトロピウム水和物.
        '''</summary>
        Friend ReadOnly Property 臭化チオトロピウム水和物() As String
            Get
                Return ResourceManager.GetString("臭化チオトロピウム水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化チキジウム.
        '''</summary>
        Friend ReadOnly Property 臭化チキジウム() As String
            Get
                Return ResourceManager.GetString("臭化チキジウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化チメピジウム.
        '''</summary>
        Friend ReadOnly Property 臭化チメピジウム() As String
            Get
                Return ResourceManager.GetString("臭化チメピジウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化ドミフェン.
        '''</summary>
        Friend ReadOnly Property 臭化ドミフェン() As String
            Get
                Return ResourceManager.GetString("臭化ドミフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化ナトリウム.
        '''</summary>
        Friend ReadOnly Property 臭化ナトリウム() As String
            Get
                Return ResourceManager.GetString("臭化ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化ピリドスチグミン.
        '''</summary>
        Friend ReadOnly Property 臭化ピリドスチグミン() As String
            Get
                Return ResourceManager.GetString("臭化ピリドスチグミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化ブチルスコポラミン.
        '''</summary>
        Friend ReadOnly Property 臭化ブチルスコポラミン() As String
            Get
                Return ResourceManager.GetString("臭化ブチルスコポラミン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化ブトロピウム.
        '''</summary>
        Friend ReadOnly Property 臭化ブトロピウム() As String
            Get
                Return ResourceManager.GetString("臭化ブトロピウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化プロパンテリン.
        '''</summary>
        Friend ReadOnly Property 臭化プロパンテリン() As String
            Get
                Return ResourceManager.GetString("臭化プロパンテリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化メペンゾラート.
        '''</summary>
        Friend ReadOnly Property 臭化メペンゾラート() As String
            Get
                Return ResourceManager.GetString("臭化メペンゾラート", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化水素酸エレトリプタン.
        '''</summary>
        Friend ReadOnly Property 臭化水素酸エレトリプタン() As String
            Get
                Return ResourceManager.GetString("臭化水素酸エレトリプタン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化水素酸デキストロメトルファン.
        '''</summary>
        Friend ReadOnly Property 臭化水素酸デキストロメトルファン() As String
            Get
                Return ResourceManager.GetString("臭化水素酸デキストロメトルファン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 臭化水素酸フェノテロール.
        '''</summary>
        Friend ReadOnly Property 臭化水素酸フェノテロール() As String
            Get
                Return ResourceManager.GetString("臭化水素酸フェノテロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 良姜リョウキョウ.
        '''</summary>
        Friend ReadOnly Property 良姜リョウキョウ() As String
            Get
                Return ResourceManager.GetString("良姜リョウキョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 艾葉ガイヨウ.
        '''</summary>
        Friend ReadOnly Property 艾葉ガイヨウ() As String
            Get
                Return ResourceManager.GetString("艾葉ガイヨウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 芍薬シャクヤク.
        '''</summary>
        Friend ReadOnly Property 芍薬シャクヤク() As String
            Get
                Return ResourceManager.GetString("芍薬シャクヤク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 芍薬甘草湯シャクヤクカンゾウトウ.
        '''</summary>
        Friend ReadOnly Property 芍薬甘草湯シャクヤクカンゾウトウ() As String
            Get
                Return ResourceManager.GetString("芍薬甘草湯シャクヤクカンゾウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 芍薬甘草附子湯シャクヤクカンゾウブシトウ.
        '''</summary>
        Friend ReadOnly Property 芍薬甘草附子湯シャクヤクカンゾウブシトウ() As String
            Get
                Return ResourceManager.GetString("芍薬甘草附子湯シャクヤクカンゾウブシトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 芎帰膠艾湯キュウキキョウガイトウ.
        '''</summary>
        Friend ReadOnly Property 芎帰膠艾湯キュウキキョウガイトウ() As String
            Get
                Return ResourceManager.GetString("芎帰膠艾湯キュウキキョウガイトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 芎帰調血飲キュウキチョウケツイン.
        '''</summary>
        Friend ReadOnly Property 芎帰調血飲キュウキチョウケツイン() As String
            Get
                Return ResourceManager.GetString("芎帰調血飲キュウキチョウケツイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 苓姜朮甘湯リョウキョウジュツカントウ.
        '''</summary>
        Friend ReadOnly Property 苓姜朮甘湯リョウキョウジュツカントウ() As String
            Get
                Return ResourceManager.GetString("苓姜朮甘湯リョウキョウジュツカントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 苓桂朮甘湯リョウケイジュツカントウ.
        '''</summary>
        Friend ReadOnly Property 苓桂朮甘湯リョウケイジュツカントウ() As String
            Get
                Return ResourceManager.GetString("苓桂朮甘湯リョウケイジュツカントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 苓甘姜味辛夏仁湯リョウカンキョウミシンゲニントウ.
        '''</summary>
        Friend ReadOnly Property 苓甘姜味辛夏仁湯リョウカンキョウミシンゲニントウ() As String
            Get
                Return ResourceManager.GetString("苓甘姜味辛夏仁湯リョウカンキョウミシンゲニントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 苦參クジン.
        '''</summary>
        Friend ReadOnly Property 苦參クジン() As String
            Get
                Return ResourceManager.GetString("苦參クジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茯苓ブクリョウ.
        '''</summary>
        Friend ReadOnly Property 茯苓ブクリョウ() As String
            Get
                Return ResourceManager.GetString("茯苓ブクリョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茯苓飲ブクリョウイン.
        '''</summary>
        Friend ReadOnly Property 茯苓飲ブクリョウイン() As String
            Get
                Return ResourceManager.GetString("茯苓飲ブクリョウイン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茯苓飲合半夏厚朴湯ブクリョウインゴウハンゲコウボクトウ.
        '''</summary>
        Friend ReadOnly Property 茯苓飲合半夏厚朴湯ブクリョウインゴウハンゲコウボクトウ() As String
            Get
                Return ResourceManager.GetString("茯苓飲合半夏厚朴湯ブクリョウインゴウハンゲコウボクトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茴香ウイキョウ.
        '''</summary>
        Friend ReadOnly Property 茴香ウイキョウ() As String
            Get
                Return ResourceManager.GetString("茴香ウイキョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茵蔯五苓散インチンゴレイサン.
        '''</summary>
        Friend ReadOnly Property 茵蔯五苓散インチンゴレイサン() As String
            Get
                Return ResourceManager.GetString("茵蔯五苓散インチンゴレイサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茵蔯蒿湯インチンコウトウ.
        '''</summary>
        Friend ReadOnly Property 茵蔯蒿湯インチンコウトウ() As String
            Get
                Return ResourceManager.GetString("茵蔯蒿湯インチンコウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 茵陳蒿インチンコウ.
        '''</summary>
        Friend ReadOnly Property 茵陳蒿インチンコウ() As String
            Get
                Return ResourceManager.GetString("茵陳蒿インチンコウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 荊芥ケイガイ.
        '''</summary>
        Friend ReadOnly Property 荊芥ケイガイ() As String
            Get
                Return ResourceManager.GetString("荊芥ケイガイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 荊芥連翹湯ケイガイレンギョウトウ.
        '''</summary>
        Friend ReadOnly Property 荊芥連翹湯ケイガイレンギョウトウ() As String
            Get
                Return ResourceManager.GetString("荊芥連翹湯ケイガイレンギョウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 菊花キッカ.
        '''</summary>
        Friend ReadOnly Property 菊花キッカ() As String
            Get
                Return ResourceManager.GetString("菊花キッカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 葉酸.
        '''</summary>
        Friend ReadOnly Property 葉酸() As String
            Get
                Return ResourceManager.GetString("葉酸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 葛根カッコン.
        '''</summary>
        Friend ReadOnly Property 葛根カッコン() As String
            Get
                Return ResourceManager.GetString("葛根カッコン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 葛根加朮附湯カッコンカジュツブトウ.
        '''</summary>
        Friend ReadOnly Property 葛根加朮附湯カッコンカジュツブトウ() As String
            Get
                Return ResourceManager.GetString("葛根加朮附湯カッコンカジュツブトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 葛根湯カッコントウ.
        '''</summary>
        Friend ReadOnly Property 葛根湯カッコントウ() As String
            Get
                Return ResourceManager.GetString("葛根湯カッコントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 葛根湯加川芎辛夷カッコントウカセンキュウシンイ.
        '''</summary>
        Friend ReadOnly Property 葛根湯加川芎辛夷カッコントウカセンキュウシンイ() As String
            Get
                Return ResourceManager.GetString("葛根湯加川芎辛夷カッコントウカセンキュウシンイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 蒺藜子シツリシ.
        '''</summary>
        Friend ReadOnly Property 蒺藜子シツリシ() As String
            Get
                Return ResourceManager.GetString("蒺藜子シツリシ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 蒼朮ソウジュツ.
        '''</summary>
        Friend ReadOnly Property 蒼朮ソウジュツ() As String
            Get
                Return ResourceManager.GetString("蒼朮ソウジュツ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 蓮肉レンニク.
        '''</summary>
        Friend ReadOnly Property 蓮肉レンニク() As String
            Get
                Return ResourceManager.GetString("蓮肉レンニク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 薄荷ハッカ.
        '''</summary>
        Friend ReadOnly Property 薄荷ハッカ() As String
            Get
                Return ResourceManager.GetString("薄荷ハッカ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 薏苡仁ヨクイニン.
        '''</summary>
        Friend ReadOnly Property 薏苡仁ヨクイニン() As String
            Get
                Return ResourceManager.GetString("薏苡仁ヨクイニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 薏苡仁湯ヨクイニントウ.
        '''</summary>
        Friend ReadOnly Property 薏苡仁湯ヨクイニントウ() As String
            Get
                Return ResourceManager.GetString("薏苡仁湯ヨクイニントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 薬用炭.
        '''</summary>
        Friend ReadOnly Property 薬用炭() As String
            Get
                Return ResourceManager.GetString("薬用炭", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 蘇木ソボク.
        '''</summary>
        Friend ReadOnly Property 蘇木ソボク() As String
            Get
                Return ResourceManager.GetString("蘇木ソボク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 蘇葉ソヨウ.
        '''</summary>
        Friend ReadOnly Property 蘇葉ソヨウ() As String
            Get
                Return ResourceManager.GetString("蘇葉ソヨウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 蝉退センタイ.
        '''</summary>
        Friend ReadOnly Property 蝉退センタイ() As String
            Get
                Return ResourceManager.GetString("蝉退センタイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 血小板.
        '''</summary>
        Friend ReadOnly Property 血小板() As String
            Get
                Return ResourceManager.GetString("血小板", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 血液凝固第VIII因子.
        '''</summary>
        Friend ReadOnly Property 血液凝固第VIII因子() As String
            Get
                Return ResourceManager.GetString("血液凝固第VIII因子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 血液凝固第XIII因子.
        '''</summary>
        Friend ReadOnly Property 血液凝固第XIII因子() As String
            Get
                Return ResourceManager.GetString("血液凝固第XIII因子", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 血漿.
        '''</summary>
        Friend ReadOnly Property 血漿() As String
            Get
                Return ResourceManager.GetString("血漿", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 補中益気湯ホチュウエッキトウ.
        '''</summary>
        Friend ReadOnly Property 補中益気湯ホチュウエッキトウ() As String
            Get
                Return ResourceManager.GetString("補中益気湯ホチュウエッキトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 複合アレビアチン配合.
        '''</summary>
        Friend ReadOnly Property 複合アレビアチン配合() As String
            Get
                Return ResourceManager.GetString("複合アレビアチン配合", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 複合エピサネートＧ.
        '''</summary>
        Friend ReadOnly Property 複合エピサネートＧ() As String
            Get
                Return ResourceManager.GetString("複合エピサネートＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 複合パンカル.
        '''</summary>
        Friend ReadOnly Property 複合パンカル() As String
            Get
                Return ResourceManager.GetString("複合パンカル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 複方カンゾウ.
        '''</summary>
        Friend ReadOnly Property 複方カンゾウ() As String
            Get
                Return ResourceManager.GetString("複方カンゾウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 複方ヨードグリセリン.
        '''</summary>
        Friend ReadOnly Property 複方ヨードグリセリン() As String
            Get
                Return ResourceManager.GetString("複方ヨードグリセリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 調剤用パンビタン末.
        '''</summary>
        Friend ReadOnly Property 調剤用パンビタン末() As String
            Get
                Return ResourceManager.GetString("調剤用パンビタン末", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 調胃承気湯チョウイジョウキトウ.
        '''</summary>
        Friend ReadOnly Property 調胃承気湯チョウイジョウキトウ() As String
            Get
                Return ResourceManager.GetString("調胃承気湯チョウイジョウキトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 貝母バイモ.
        '''</summary>
        Friend ReadOnly Property 貝母バイモ() As String
            Get
                Return ResourceManager.GetString("貝母バイモ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 赤十字アルブミン静注.
        '''</summary>
        Friend ReadOnly Property 赤十字アルブミン静注() As String
            Get
                Return ResourceManager.GetString("赤十字アルブミン静注", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 赤血球液.
        '''</summary>
        Friend ReadOnly Property 赤血球液() As String
            Get
                Return ResourceManager.GetString("赤血球液", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 越婢加朮湯エッピカジュツトウ.
        '''</summary>
        Friend ReadOnly Property 越婢加朮湯エッピカジュツトウ() As String
            Get
                Return ResourceManager.GetString("越婢加朮湯エッピカジュツトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 車前子シャゼンシ.
        '''</summary>
        Friend ReadOnly Property 車前子シャゼンシ() As String
            Get
                Return ResourceManager.GetString("車前子シャゼンシ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 辛夷シンイ.
        '''</summary>
        Friend ReadOnly Property 辛夷シンイ() As String
            Get
                Return ResourceManager.GetString("辛夷シンイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 辛夷清肺湯シンイセイハイトウ.
        '''</summary>
        Friend ReadOnly Property 辛夷清肺湯シンイセイハイトウ() As String
            Get
                Return ResourceManager.GetString("辛夷清肺湯シンイセイハイトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property 追加矢印() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("追加矢印", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 逆性石ケン.
        '''</summary>
        Friend ReadOnly Property 逆性石ケン() As String
            Get
                Return ResourceManager.GetString("逆性石ケン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 逆性石鹸.
        '''</summary>
        Friend ReadOnly Property 逆性石鹸() As String
            Get
                Return ResourceManager.GetString("逆性石鹸", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 通導散ツウドウサン.
        '''</summary>
        Friend ReadOnly Property 通導散ツウドウサン() As String
            Get
                Return ResourceManager.GetString("通導散ツウドウサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 連翹レンギョウ.
        '''</summary>
        Friend ReadOnly Property 連翹レンギョウ() As String
            Get
                Return ResourceManager.GetString("連翹レンギョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 過酸化ベンゾイル.
        '''</summary>
        Friend ReadOnly Property 過酸化ベンゾイル() As String
            Get
                Return ResourceManager.GetString("過酸化ベンゾイル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 遠志オンジ.
        '''</summary>
        Friend ReadOnly Property 遠志オンジ() As String
            Get
                Return ResourceManager.GetString("遠志オンジ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酒石酸アリメマジン.
        '''</summary>
        Friend ReadOnly Property 酒石酸アリメマジン() As String
            Get
                Return ResourceManager.GetString("酒石酸アリメマジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酒石酸イフェンプロジル.
        '''</summary>
        Friend ReadOnly Property 酒石酸イフェンプロジル() As String
            Get
                Return ResourceManager.GetString("酒石酸イフェンプロジル", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酒石酸エルゴタミン無水カフェインイソプロピルアンチピリン.
        '''</summary>
        Friend ReadOnly Property 酒石酸エルゴタミン無水カフェインイソプロピルアンチピリン() As String
            Get
                Return ResourceManager.GetString("酒石酸エルゴタミン無水カフェインイソプロピルアンチピリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酒石酸ゾルピデム.
        '''</summary>
        Friend ReadOnly Property 酒石酸ゾルピデム() As String
            Get
                Return ResourceManager.GetString("酒石酸ゾルピデム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酒石酸トルテロジン.
        '''</summary>
        Friend ReadOnly Property 酒石酸トルテロジン() As String
            Get
                Return ResourceManager.GetString("酒石酸トルテロジン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酒石酸メトプロロール.
        '''</summary>
        Friend ReadOnly Property 酒石酸メトプロロール() As String
            Get
                Return ResourceManager.GetString("酒石酸メトプロロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸グアナベンズ.
        '''</summary>
        Friend ReadOnly Property 酢酸グアナベンズ() As String
            Get
                Return ResourceManager.GetString("酢酸グアナベンズ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸クロルマジノン.
        '''</summary>
        Friend ReadOnly Property 酢酸クロルマジノン() As String
            Get
                Return ResourceManager.GetString("酢酸クロルマジノン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸クロルマジノンメストラノール.
        '''</summary>
        Friend ReadOnly Property 酢酸クロルマジノンメストラノール() As String
            Get
                Return ResourceManager.GetString("酢酸クロルマジノンメストラノール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸クロルマジノン三角.
        '''</summary>
        Friend ReadOnly Property 酢酸クロルマジノン三角() As String
            Get
                Return ResourceManager.GetString("酢酸クロルマジノン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸コルチゾン.
        '''</summary>
        Friend ReadOnly Property 酢酸コルチゾン() As String
            Get
                Return ResourceManager.GetString("酢酸コルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸ジフロラゾン.
        '''</summary>
        Friend ReadOnly Property 酢酸ジフロラゾン() As String
            Get
                Return ResourceManager.GetString("酢酸ジフロラゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸デスモプレシン.
        '''</summary>
        Friend ReadOnly Property 酢酸デスモプレシン() As String
            Get
                Return ResourceManager.GetString("酢酸デスモプレシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸トコフェロール.
        '''</summary>
        Friend ReadOnly Property 酢酸トコフェロール() As String
            Get
                Return ResourceManager.GetString("酢酸トコフェロール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸ナファレリン.
        '''</summary>
        Friend ReadOnly Property 酢酸ナファレリン() As String
            Get
                Return ResourceManager.GetString("酢酸ナファレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸バゼドキシフェン.
        '''</summary>
        Friend ReadOnly Property 酢酸バゼドキシフェン() As String
            Get
                Return ResourceManager.GetString("酢酸バゼドキシフェン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸ヒドロコルチゾン.
        '''</summary>
        Friend ReadOnly Property 酢酸ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("酢酸ヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸ヒドロコルチゾンヒノキチオール.
        '''</summary>
        Friend ReadOnly Property 酢酸ヒドロコルチゾンヒノキチオール() As String
            Get
                Return ResourceManager.GetString("酢酸ヒドロコルチゾンヒノキチオール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸ヒドロコルチゾン硫酸フラジオマイシン.
        '''</summary>
        Friend ReadOnly Property 酢酸ヒドロコルチゾン硫酸フラジオマイシン() As String
            Get
                Return ResourceManager.GetString("酢酸ヒドロコルチゾン硫酸フラジオマイシン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸ブセレリン.
        '''</summary>
        Friend ReadOnly Property 酢酸ブセレリン() As String
            Get
                Return ResourceManager.GetString("酢酸ブセレリン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸フルドロコルチゾン.
        '''</summary>
        Friend ReadOnly Property 酢酸フルドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("酢酸フルドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸フレカイニド.
        '''</summary>
        Friend ReadOnly Property 酢酸フレカイニド() As String
            Get
                Return ResourceManager.GetString("酢酸フレカイニド", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸プレドニゾロン.
        '''</summary>
        Friend ReadOnly Property 酢酸プレドニゾロン() As String
            Get
                Return ResourceManager.GetString("酢酸プレドニゾロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸プレドニゾロン眼軟膏Ｔ.
        '''</summary>
        Friend ReadOnly Property 酢酸プレドニゾロン眼軟膏Ｔ() As String
            Get
                Return ResourceManager.GetString("酢酸プレドニゾロン眼軟膏Ｔ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸メドロキシプロゲステロン.
        '''</summary>
        Friend ReadOnly Property 酢酸メドロキシプロゲステロン() As String
            Get
                Return ResourceManager.GetString("酢酸メドロキシプロゲステロン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸メドロキシプロゲステロン三角.
        '''</summary>
        Friend ReadOnly Property 酢酸メドロキシプロゲステロン三角() As String
            Get
                Return ResourceManager.GetString("酢酸メドロキシプロゲステロン三角", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸亜鉛.
        '''</summary>
        Friend ReadOnly Property 酢酸亜鉛() As String
            Get
                Return ResourceManager.GetString("酢酸亜鉛", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酢酸亜鉛水和物.
        '''</summary>
        Friend ReadOnly Property 酢酸亜鉛水和物() As String
            Get
                Return ResourceManager.GetString("酢酸亜鉛水和物", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酪酸クロベタゾン.
        '''</summary>
        Friend ReadOnly Property 酪酸クロベタゾン() As String
            Get
                Return ResourceManager.GetString("酪酸クロベタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酪酸ヒドロコルチゾン.
        '''</summary>
        Friend ReadOnly Property 酪酸ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("酪酸ヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酪酸プロピオン酸ヒドロコルチゾン.
        '''</summary>
        Friend ReadOnly Property 酪酸プロピオン酸ヒドロコルチゾン() As String
            Get
                Return ResourceManager.GetString("酪酸プロピオン酸ヒドロコルチゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酪酸プロピオン酸ベタメタゾン.
        '''</summary>
        Friend ReadOnly Property 酪酸プロピオン酸ベタメタゾン() As String
            Get
                Return ResourceManager.GetString("酪酸プロピオン酸ベタメタゾン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酪酸リボフラビン.
        '''</summary>
        Friend ReadOnly Property 酪酸リボフラビン() As String
            Get
                Return ResourceManager.GetString("酪酸リボフラビン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酪酸菌.
        '''</summary>
        Friend ReadOnly Property 酪酸菌() As String
            Get
                Return ResourceManager.GetString("酪酸菌", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酸化マグネシウム.
        '''</summary>
        Friend ReadOnly Property 酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("酸化マグネシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酸化亜鉛.
        '''</summary>
        Friend ReadOnly Property 酸化亜鉛() As String
            Get
                Return ResourceManager.GetString("酸化亜鉛", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酸棗仁サンソウニン.
        '''</summary>
        Friend ReadOnly Property 酸棗仁サンソウニン() As String
            Get
                Return ResourceManager.GetString("酸棗仁サンソウニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 酸棗仁湯サンソウニントウ.
        '''</summary>
        Friend ReadOnly Property 酸棗仁湯サンソウニントウ() As String
            Get
                Return ResourceManager.GetString("酸棗仁湯サンソウニントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 重カマ.
        '''</summary>
        Friend ReadOnly Property 重カマ() As String
            Get
                Return ResourceManager.GetString("重カマ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 重散.
        '''</summary>
        Friend ReadOnly Property 重散() As String
            Get
                Return ResourceManager.GetString("重散", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 重曹.
        '''</summary>
        Friend ReadOnly Property 重曹() As String
            Get
                Return ResourceManager.GetString("重曹", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 重質カマグＧ.
        '''</summary>
        Friend ReadOnly Property 重質カマグＧ() As String
            Get
                Return ResourceManager.GetString("重質カマグＧ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 重質酸化マグネシウム.
        '''</summary>
        Friend ReadOnly Property 重質酸化マグネシウム() As String
            Get
                Return ResourceManager.GetString("重質酸化マグネシウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 金チオリンゴ酸ナトリウム.
        '''</summary>
        Friend ReadOnly Property 金チオリンゴ酸ナトリウム() As String
            Get
                Return ResourceManager.GetString("金チオリンゴ酸ナトリウム", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 釣藤散チョウトウサン.
        '''</summary>
        Friend ReadOnly Property 釣藤散チョウトウサン() As String
            Get
                Return ResourceManager.GetString("釣藤散チョウトウサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 釣藤鈎チョウトウコウ.
        '''</summary>
        Friend ReadOnly Property 釣藤鈎チョウトウコウ() As String
            Get
                Return ResourceManager.GetString("釣藤鈎チョウトウコウ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
