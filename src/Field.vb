' Declares two sealed classes, each deriving from BaseFields and adding only public read-only
' String fields, with no initializers, constructors or methods in this file. Because the fields
' are ReadOnly, a value can be given only by an initializer or by a constructor of the declaring
' class, and outside code can read it but never reassign it.
Option Strict On
Option Explicit On

''' <summary>
''' NotInheritable fixes this field set, since no subclass can extend it; ZairyohiName and
''' UntenTankaName share only their BaseFields base.
''' </summary>
Public NotInheritable Class ZairyohiName : Inherits BaseFields
    ''' <summary>
    ''' Every comma-separated name here becomes its own String field, because the trailing As String
    ''' applies to the whole declaration.
    ''' </summary>
    Public ReadOnly 砂, 袋, 芯材, ボーリンググラウト_注入材, メタルクラウン損耗費, クラッシャラン, 粒度調整砕石, 土壌改良材, 有機質資材 As String
    Public ReadOnly 生アスファルト, 生コンクリート, 消波根固めブロック型枠, 注入材料, 混練材, セメント, モルタル, 添加材, グラウト材 As String
    Public ReadOnly 薬液注入管, ドレーン材, 改良材, 先端アンカー As String
    Public ReadOnly a, b, c, d, f, g, h, i, j As String
    Public ReadOnly k, l, m, n, p, q, r, s, t As String
    Public ReadOnly u, v, w, x, y, z, aa, ab, ac As String
    Public ReadOnly ad, ae, af, ag, ah, ai, aj, ak, al As String
    Public ReadOnly am, an, ao, ap, aq As String
    Public ReadOnly 損耗費, 雑材料費 As String
    Public ReadOnly 連壁仮設費A, 連壁仮設費B As String

    Public ReadOnly 諸雑費 As String

End Class

''' <summary>
''' This class adds its own separate read-only String fields to BaseFields, independent of
''' ZairyohiName.
''' </summary>
Public NotInheritable Class UntenTankaName : Inherits BaseFields
    Public ReadOnly アスファルトフィニッシャ運転, アングルドーザ運転, ar, at, グラウトポンプ As String
    Public ReadOnly クラムシェル運転, クローラクレーン運転, クローラクレーン運転_Main, クローラクレーン運転_Sub As String
    Public ReadOnly クローラ式アースオーガ運転, クローラ式サンドパイル打機, クローラ式杭打機 As String
    Public ReadOnly ゲルミキサ, ケンブリッジローラ運転, コアボーリングマシン As String
    Public ReadOnly au, コンクリート圧砕機, コンクリート圧送管損料, スラッシュタンク損料, スラリプラント損料, タイヤローラ運転 As String
    Public ReadOnly ダウンザホールハンマ運転, ダンプトラック運転4t, ダンプトラック運転10t, トラッククレーン賃料, トラッククレーン運転 As String
    Public ReadOnly バックホウ運転, ブルドーザ運転, ペーパードレーン打機, ボーリングマシン, ホイールローダ, マニアスプレッダ運転 As String
    Public ReadOnly ミキシングプラント, ライムソワー運転, ラフテレーンクレーン賃料 As String
    Public ReadOnly ラフテレーンクレーン賃料組立解体, リッパドーザ運転 As String
    Public ReadOnly リバースサーキュレーションドリル損料, レーキドーザ運転, ロータリティラー運転 As String
    Public ReadOnly ロードローラ運転, やぐら設置損料 As String
    Public ReadOnly 運搬用トラック運転11t As String
    Public ReadOnly 大型ブレーカ運転, 撹拌スクリュー損料, 撹拌ヘッド損料, 撹拌ロッド損料, 杭打機運転, 空気圧縮機 As String
    Public ReadOnly 空気圧縮機75, 空気圧縮機180, 掘削機, 掘削機_回転水平多軸クローラ式, 掘削専用マシン油圧式 As String
    Public ReadOnly 超高圧ポンプ, 小型バックホウ運転, 振動ローラ運転, 土砂分離装置, 発動発電機, 油圧式鋼管圧入引抜機損料 As String
    Public ReadOnly 二重管専用マシン, 三重管専用マシン As String
    Public ReadOnly 全自動モルタルプラント運転, 薬液注入ポンプ, av, aw As String
    Public ReadOnly 水ガラス積算流量計 As String

End Class
