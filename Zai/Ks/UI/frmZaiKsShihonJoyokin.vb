' Declares the fields and controls of a page form that inherits TreePageBase2: three
' ZaiKessanshoRiekikin data objects and a UserContextData, two Decimal values, and numeric and
' text editors grouped by item. Dispose releases the components container before handing off to
' the base class, and the constructor runs InitializeComponent so the designer can create and
' place the controls.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.Util.Grid
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

<ClassVersion("1.8.64")> _
Partial Public Class frmZaiKsShihonJoyokin
    Inherits TreePageBase2

    ''' <summary>
    ''' Being a Const, this text is built into every use at compile time, and Friend makes it
    ''' visible to the whole assembly, so changing it changes the ID passed by every caller.
    ''' </summary>
    Friend Const ErrorMessageID As String = "Zai_Err_SonotaShihonJoyokinZanMinusData"

#Region "メンバー変数"
    ''' <summary>
    ''' These reference fields stay Nothing until assigned, so any code that reads them must run
    ''' after they are set.
    ''' </summary>
    Private m_RiekikinData As ZaiKessanshoRiekikinShobunData
    Private m_RiekikinNameData As ZaiKessanshoRiekikinShobunNameData
    Private m_RiekikinNameGenponData As ZaiKessanshoRiekikinShobunNameGenponData
    Private m_usercontext As UserContextData

    '画面情報開示
    Private shihonJoyokin As Decimal
    ''' <summary>
    ''' Both Decimal fields start at 0, so reading them before assignment yields zero rather than an
    ''' error.
    ''' </summary>
    Private jikiKurikoshi As Decimal

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' デザイナ サポートに必要なコール
        InitializeComponent()

    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning Dispose was called from
        ' code and not from a finalizer; the Nothing check covers a form that has no designer
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This base call runs whether or not components was Nothing, so TreePageBase2 always gets
        ' to do its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, any handler declared with a Handles clause is attached when the field is
    ''' assigned and detached when it is reassigned or set to Nothing.
    ''' </summary>
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHyoshi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents line1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents line2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Most items use a Kingaku numeric editor paired with a Name text editor, for example
    ''' txtSonotaYakuinShoyoKingaku with txtSonotaYakuinShoyoName; this one pairs with
    ''' txtSonotaShihonJoyokinName further down.
    ''' </summary>
    Friend WithEvents txtSonotaShihonJoyokinKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSetsumei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtSonotaYakuinShoyoKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaSonotaNiniTsumitateKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTaishokuKyufuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaHaitoJunbiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaAsshukuKanjoKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaBettoTsumitateKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaKaikaeShisanKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaKoteiShisanKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTokuShokyakuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaKaigaiToshiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaNiniTsumitateKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Name editors are text editors, not numeric editors, so their values are strings while the
    ''' matching Kingaku editors hold numbers.
    ''' </summary>
    Friend WithEvents txtSonotaSonotaNiniTsumitateName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaBettoTsumitateName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaTaishokuKyufuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaHaitoJunbiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaAsshukuKanjoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaKaikaeShisanName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaKoteiShisanName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaTokuShokyakuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaKaigaiToshiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaNiniTsumitateName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaYakuinShoyoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaRiekiJunbiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaRiekiJunbiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Unlike most items, this Kingaku editor has no Name editor with a matching name.
    ''' </summary>
    Friend WithEvents txtSonotaShihonJoyokinShobunKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaJikiKurikoshiKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaJikiKurikoshiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' This text editor has no paired Kingaku editor and stands alone.
    ''' </summary>
    Friend WithEvents txtSonotaBunshoNaiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaShihonJoyokinName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

End Class
