' Partial form class built on FormBase that also implements IZaiFwBaseDataInterface, holding its
' control declarations, private state, constants, constructor and disposal. The controls are
' From/To editor pairs for month, day, Bumon code, Kingaku, Tekiyo, Kazei and Zeiritsu values,
' each with a caption and an arrow label, inside one group box and panel alongside btnChikan and
' btnClose. The constructor creates the base-interface data before the designer builds the
' controls. Dispose releases the designer container and then the base class.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Sp.Data.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports System.Transactions

Partial Public Class frmZaiSpIkkatsuChikan
    Inherits FormBase
    Implements IZaiFwBaseDataInterface

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can bind to their events; every caption has a
    ''' matching RightArrow label, and all captions but uclKamokuHojoCode also have a From/To editor
    ''' pair declared here.
    ''' </summary>
    Friend WithEvents gpbIkkatsuChikan As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblDayRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblMonthRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblBumonCodeRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuHojoCodeRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingakuRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyoRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiKbnRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKbnRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents pnlIkkatsuChikan As Framework.UI.JalnorexPanel
    Friend WithEvents btnChikan As Framework.UI.JalnorexButton
    Friend WithEvents btnClose As Framework.UI.JalnorexButton
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents uclTekiyo As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKingaku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclBumonCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuHojoCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclDay As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclZeiritsuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclMonth As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToZeiritsuKbn As Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclFromZeiritsuKbn As Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents txtToTekiyo As Zai.Fw.UI.ZaiFwTekiyoTextEditor
    Friend WithEvents txtFromTekiyo As Zai.Fw.UI.ZaiFwTekiyoTextEditor
    Friend WithEvents txtToKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFromKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFromDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFromMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclKazeiKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclFromKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclToBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor

    ''' <summary>
    ''' As Integer fields, these start at 0 until assigned, so a 0 year or month means no value has
    ''' been set yet.
    ''' </summary>
    Private m_KiKbn As Integer
    Private m_DenpyoDateYearFrom As Integer
    Private m_DenpyoDateMonthFrom As Integer
    Private m_DenpyoDateYearTo As Integer
    Private m_DenpyoDateMonthTo As Integer
    Private m_ChikanInfo As CZaiShiwakeSearchKekkaInfoData
    Private m_IkkatsuChikanData As ZaiShiwakeDenpyoData
    Private chikanTaishoDenpyo As CZaiShiwakeSearchKekkaInfoData
    ''' <summary>
    ''' Created with the form, so this list is never Nothing at construction and begins empty.
    ''' </summary>
    Private m_SerialNumberList As New ArrayList
    ''' <summary>
    ''' Holds a GrapeCity input ExitKeys value; being an enum field, it starts at the enum's zero
    ''' value.
    ''' </summary>
    Private keyData As GrapeCity.Win.Input.ExitKeys
    ''' <summary>
    ''' Starts False, so no Shift state is assumed until code sets it.
    ''' </summary>
    Private isShiftKey As Boolean = False
    Private m_KomonsakiZaimuBasicInfo As ZaiBasicInfoData
    Private m_KomonsakiCommonInfo As CmmKomonsakiInfoData
    Private m_KomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    Private m_BumonInfoData As CmmZaiKomonsakiBumonInfoData
    Private m_KazeiKbnInfoData As ZaiKazeiKbnData
    Private myProgress As JalnorexProgressDialog
    Private m_ShiwakeKingakuInputControlData As ZaiFwShiwakeKingakuInputControlData
    ''' <summary>
    ''' Like m_SerialNumberList, this list exists from construction and starts empty.
    ''' </summary>
    Private m_AfterTsukisu As New List(Of Integer)

#Region " 定数定義 "
#Region " その他 "
    ''' <summary>
    ''' Category codes are compared as strings, so "0" here must match the stored text exactly.
    ''' </summary>
    Private Const KazeiKbnMenzei As String = "0"
    ' 画面モード比較用定数の定義
    Private Const GrayOut As Boolean = False
    Private Const NoGrayOut As Boolean = True
    ''' <summary>
    ''' Several constants share the strings "0" and "1", so compare each only against the field it
    ''' belongs to.
    ''' </summary>
    Private Const ShiwakeInput As String = "0"
    ''' <summary>
    ''' Zenshin and Kotai are the True and False values of one Boolean flag.
    ''' </summary>
    Private Const Zenshin As Boolean = True
    Private Const Kotai As Boolean = False
    Private Const EmptyKamokuCode As Integer = -1
    Private Const ActionTeisei As String = "1"
    '数値の定義
    Private Const NoRows As Integer = 0
    Private Const Toki As Integer = 1
    ''' <summary>
    ''' A fixed sentinel date that can be tested with a plain equality check.
    ''' </summary>
    Private Const IllegalDate As Date = #1/1/1900#
    Private Const ZeiritsuError As Integer = 1
    ''' <summary>
    ''' 13 lies outside the calendar range 1 to 12, so it cannot be mistaken for an ordinary month
    ''' number.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13
    Private Const HonKessan As String = "2"
    ''' <summary>
    ''' 負の値を取る変数に対する初期値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NoData As Integer = -1
    ''' <summary>
    ''' Differs from NoData: this marker is 0, while NoData is -1.
    ''' </summary>
    Private Const NoItemData As Integer = 0
#End Region

#Region " セキュリティ制御用：対応部署区分 "
    ' 共通費区分：部門
    Private Const Bumon As String = "0"
    ' 共通費区分：共通費
    Private Const Kyotsuhi As String = "1"
    ' 共通費区分：プロジェクト
    Private Const Project As String = "5"
    ' 共通費区分：間接費
    Private Const Kansetsuhi As String = "6"
#End Region

#End Region
    Private kamokuListShokuchi As ZaiKanjoKamokuData
    ''' <summary>
    ''' Until assigned, this holds -1, the same value as EmptyKamokuCode, so it can be compared
    ''' against that constant.
    ''' </summary>
    Private kamokuFukugoKanjoNaibuID As Integer = EmptyKamokuCode
    ''' <summary>
    ''' Created by the field initializer, so the gateway already exists when the constructor runs.
    ''' </summary>
    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW

#Region " コンストラクタです。 "
    ''' <summary>
    ''' コンストラクタです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Assigned before InitializeComponent, so the base data object already exists while the
        ' controls are built and when any handler fires afterward.
        IZaiFwBaseData = New ZaiFwBaseInterfaceData()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region " オーバーライドするメソッドの定義です。 "
    ''' <summary>
    ''' リソースを解放します。
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Windows フォーム デザイナのサポートに必要です。
        If disposing AndAlso components IsNot Nothing Then
            ' Only on an explicit Dispose call (disposing True) are the designer-created
            ' components released; the container is skipped when it was never created.
            components.Dispose()
        End If

        ' Called whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
