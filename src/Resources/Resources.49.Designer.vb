Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        
        '''<summary>
        '''  Looks up a localized string similar to 銀翹散ギンギョウサン.
        '''</summary>
        Friend ReadOnly Property 銀翹散ギンギョウサン() As String
            Get
                Return ResourceManager.GetString("銀翹散ギンギョウサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 防己ボウイ.
        '''</summary>
        Friend ReadOnly Property 防己ボウイ() As String
            Get
                Return ResourceManager.GetString("防己ボウイ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 防已黄耆湯ボウイオウギトウ.
        '''</summary>
        Friend ReadOnly Property 防已黄耆湯ボウイオウギトウ() As String
            Get
                Return ResourceManager.GetString("防已黄耆湯ボウイオウギトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 防風ボウフウ.
        '''</summary>
        Friend ReadOnly Property 防風ボウフウ() As String
            Get
                Return ResourceManager.GetString("防風ボウフウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 防風通聖散ボウフウツウセイサン.
        '''</summary>
        Friend ReadOnly Property 防風通聖散ボウフウツウセイサン() As String
            Get
                Return ResourceManager.GetString("防風通聖散ボウフウツウセイサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 阿膠アキョウ.
        '''</summary>
        Friend ReadOnly Property 阿膠アキョウ() As String
            Get
                Return ResourceManager.GetString("阿膠アキョウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 附子ブシ.
        '''</summary>
        Friend ReadOnly Property 附子ブシ() As String
            Get
                Return ResourceManager.GetString("附子ブシ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 附子人参湯ブシニンジントウ.
        '''</summary>
        Friend ReadOnly Property 附子人参湯ブシニンジントウ() As String
            Get
                Return ResourceManager.GetString("附子人参湯ブシニンジントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 附子理中湯ブシリチュウトウ.
        '''</summary>
        Friend ReadOnly Property 附子理中湯ブシリチュウトウ() As String
            Get
                Return ResourceManager.GetString("附子理中湯ブシリチュウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 陳皮チンピ.
        '''</summary>
        Friend ReadOnly Property 陳皮チンピ() As String
            Get
                Return ResourceManager.GetString("陳皮チンピ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 陽進ビタＥ.
        '''</summary>
        Friend ReadOnly Property 陽進ビタＥ() As String
            Get
                Return ResourceManager.GetString("陽進ビタＥ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 静注用フローラン.
        '''</summary>
        Friend ReadOnly Property 静注用フローラン() As String
            Get
                Return ResourceManager.GetString("静注用フローラン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 静注用マグネゾール.
        '''</summary>
        Friend ReadOnly Property 静注用マグネゾール() As String
            Get
                Return ResourceManager.GetString("静注用マグネゾール", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 静脈血管叢エキス.
        '''</summary>
        Friend ReadOnly Property 静脈血管叢エキス() As String
            Get
                Return ResourceManager.GetString("静脈血管叢エキス", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 風しんワクチン.
        '''</summary>
        Friend ReadOnly Property 風しんワクチン() As String
            Get
                Return ResourceManager.GetString("風しんワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 香蘇散コウソサン.
        '''</summary>
        Friend ReadOnly Property 香蘇散コウソサン() As String
            Get
                Return ResourceManager.GetString("香蘇散コウソサン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 香附子コウブシ.
        '''</summary>
        Friend ReadOnly Property 香附子コウブシ() As String
            Get
                Return ResourceManager.GetString("香附子コウブシ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麦芽バクガ.
        '''</summary>
        Friend ReadOnly Property 麦芽バクガ() As String
            Get
                Return ResourceManager.GetString("麦芽バクガ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麦門冬バクモンドウ.
        '''</summary>
        Friend ReadOnly Property 麦門冬バクモンドウ() As String
            Get
                Return ResourceManager.GetString("麦門冬バクモンドウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麦門冬湯バクモンドウトウ.
        '''</summary>
        Friend ReadOnly Property 麦門冬湯バクモンドウトウ() As String
            Get
                Return ResourceManager.GetString("麦門冬湯バクモンドウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻しんおたふくかぜ風しん混合ワクチン.
        '''</summary>
        Friend ReadOnly Property 麻しんおたふくかぜ風しん混合ワクチン() As String
            Get
                Return ResourceManager.GetString("麻しんおたふくかぜ風しん混合ワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻しんワクチン.
        '''</summary>
        Friend ReadOnly Property 麻しんワクチン() As String
            Get
                Return ResourceManager.GetString("麻しんワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻しん風しん混合ワクチン.
        '''</summary>
        Friend ReadOnly Property 麻しん風しん混合ワクチン() As String
            Get
                Return ResourceManager.GetString("麻しん風しん混合ワクチン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻子仁マシニン.
        '''</summary>
        Friend ReadOnly Property 麻子仁マシニン() As String
            Get
                Return ResourceManager.GetString("麻子仁マシニン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻子仁丸マシニンガン.
        '''</summary>
        Friend ReadOnly Property 麻子仁丸マシニンガン() As String
            Get
                Return ResourceManager.GetString("麻子仁丸マシニンガン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻杏甘石湯マキョウカンセキトウ.
        '''</summary>
        Friend ReadOnly Property 麻杏甘石湯マキョウカンセキトウ() As String
            Get
                Return ResourceManager.GetString("麻杏甘石湯マキョウカンセキトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻杏薏甘湯マキョウヨクカントウ.
        '''</summary>
        Friend ReadOnly Property 麻杏薏甘湯マキョウヨクカントウ() As String
            Get
                Return ResourceManager.GetString("麻杏薏甘湯マキョウヨクカントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻黄マオウ.
        '''</summary>
        Friend ReadOnly Property 麻黄マオウ() As String
            Get
                Return ResourceManager.GetString("麻黄マオウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻黄湯マオウトウ.
        '''</summary>
        Friend ReadOnly Property 麻黄湯マオウトウ() As String
            Get
                Return ResourceManager.GetString("麻黄湯マオウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 麻黄附子細辛湯マオウブシサイシントウ.
        '''</summary>
        Friend ReadOnly Property 麻黄附子細辛湯マオウブシサイシントウ() As String
            Get
                Return ResourceManager.GetString("麻黄附子細辛湯マオウブシサイシントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄柏オウバク.
        '''</summary>
        Friend ReadOnly Property 黄柏オウバク() As String
            Get
                Return ResourceManager.GetString("黄柏オウバク", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄耆オウギ.
        '''</summary>
        Friend ReadOnly Property 黄耆オウギ() As String
            Get
                Return ResourceManager.GetString("黄耆オウギ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄耆建中湯オウギケンチュウトウ.
        '''</summary>
        Friend ReadOnly Property 黄耆建中湯オウギケンチュウトウ() As String
            Get
                Return ResourceManager.GetString("黄耆建中湯オウギケンチュウトウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄芩オウゴン.
        '''</summary>
        Friend ReadOnly Property 黄芩オウゴン() As String
            Get
                Return ResourceManager.GetString("黄芩オウゴン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄芩湯オウゴントウ.
        '''</summary>
        Friend ReadOnly Property 黄芩湯オウゴントウ() As String
            Get
                Return ResourceManager.GetString("黄芩湯オウゴントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄連オウレン.
        '''</summary>
        Friend ReadOnly Property 黄連オウレン() As String
            Get
                Return ResourceManager.GetString("黄連オウレン", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄連湯オウレントウ.
        '''</summary>
        Friend ReadOnly Property 黄連湯オウレントウ() As String
            Get
                Return ResourceManager.GetString("黄連湯オウレントウ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to 黄連解毒湯オウレンゲドクトウ.
        '''</summary>
        Friend ReadOnly Property 黄連解毒湯オウレンゲドクトウ() As String
            Get
                Return ResourceManager.GetString("黄連解毒湯オウレンゲドクトウ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
