' Declares the controls, code constants and working state of a tree-page form for consumption tax
' settings, built on TreePageBase2. The constructor creates the controls through
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base class. The radio-button groups and check editors are WithEvents fields, so event
' handlers in the other parts of this partial class can attach to them by name. The data objects
' and flags are plain instance fields that those other members share.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Infragistics.Win

Partial Public Class frmZaiMsBasicShohizeiSettei
    Inherits Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and only
        ' when the designer actually created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed, whatever the value of disposing, so its own resources
        ' are released in both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind directly to these controls once InitializeComponent has
    ''' assigned them.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKazeiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKazeiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKazeiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKazeiKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbMenzeiShohizeiCalcKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optMenzeiShohizeiCalcKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optMenzeiShohizeiCalcKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbJigyobunruiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optJigyobunruiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optJigyobunruiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents chkJigyoKbn1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkJigyoKbn2 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkJigyoKbn3 As Framework.UI.JalnorexCheckEditor

#Region "定数"
    ''' <summary>
    ''' These three codes are Friend, so other types in the assembly can compare against them; the
    ''' other code groups below are Private to this form.
    ''' </summary>
    Friend Const Menzei As String = "0"         '免税
    Friend Const KaniKazei As String = "1"      '簡易課税
    Friend Const HonsokuKazei As String = "2"   '本則課税

    Private Const Bunrui1 As String = "0"       '第一種
    Private Const Bunrui2 As String = "1"       '第二種

    Private Const JigyoName1 As String = ""     '事業名1
    Private Const JigyoName2 As String = ""     '事業名2
    Private Const JigyoName3 As String = ""     '事業名3
    Private Const JigyoName4 As String = ""     '事業名4
    Private Const JigyoName5 As String = ""     '事業名5

    ''' <summary>
    ''' Each group is a separate code set that reuses the literals "0" to "3", so a value should
    ''' only be compared against constants from its own group.
    ''' </summary>
    Private Const CheckHyojyun As String = "0"     '標準
    Private Const CheckUriageIgai As String = "1"     '売上以外
    Private Const CheckNashi As String = "2"     'なし

    Private Const NoFurikae As String = "0"     '振替なし
    Private Const KobetsuFurikae As String = "1"     '個別に手入力で行う
    Private Const NenFurikae As String = "2"     '年間まとめて行う

    Private Const Zeinuki As String = "0"     '税抜
    Private Const Zeikomi As String = "1"     '税込
    Private Const Heiyo As String = "2"     '併用

    Private Const KeisanHoho1 As String = "0"     '割戻し計算
    Private Const KeisanHoho2 As String = "1"     '積上げ計算
    Private Const KeisanHoho3 As String = "2"     '加重平均法
    Private Const KeisanHoho4 As String = "3"     '売上高比率法

    Private Const Shishagonyu As String = "0"
    Private Const Kirisute As String = "1"
    Private Const Kiriage As String = "2"
#End Region

    ''' <summary>入力条件・操作履歴データ</summary>
    Private basicInfoData As Zai.Fw.Data.ZaiBasicInfoData

    ''' <summary>顧問先情報データ</summary>
    Private komonsakiInfoData As Zai.Fw.Data.CmmKomonsakiInfoData

    ''' <summary>顧問先消費税経過措置情報データ</summary>
    Private komonsakiEarlyShohizeiInfoData As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>顧問先インボイス経過措置情報データ</summary>
    Private komonsakiInvoiceInfoData As Zai.Fw.Data.CmmKomonsakiInvoiceInfoData

    ''' <summary>画面ユーザー情報</summary>
    Private userContext As UserContextData

    ''' <summary>画面起動中の制御判定フラグ</summary>
    Private isExecuting As Boolean = True

    ''' <summary>値設定中の制御判定フラグ</summary>
    Private isSetting As Boolean = False

    ''' <summary>
    ''' This stays Nothing until some other member of the form assigns a radio button to it.
    ''' </summary>
    Private furikaeCheckKbn As Framework.UI.JalnorexRadioButton
    Private m_isNeedDai6Shu As Boolean = False


    Private isEarlySetting As Boolean = False

    ''' <summary>
    ''' Dim at class level makes this a Private field, like its neighbours.
    ''' </summary>
    Dim isDisableCalcMethodKbn1Select As Boolean = False

    Private myTipInfo As BalloonTipInfo = New BalloonTipInfo

    ''' <summary>
    ''' Fading is turned off, so the balloon tip appears and disappears without an animation.
    ''' </summary>
    Private WithEvents myballoonTip As BalloonTip = New BalloonTip With {
            .UseFading = False
        }

    ''' <summary>
    ''' InitializeComponent must run before anything touches the WithEvents controls, because they
    ''' are Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
