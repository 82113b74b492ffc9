' Declares part of a form class derived from frmZaiFw2HyojiShijiBase: constants, private state
' fields, the constructor, the Dispose override and WithEvents control fields. The constructor
' runs InitializeComponent before anything else on the form. Dispose releases the components
' container and then hands off to the base class. Option Strict Off allows late binding and
' implicit narrowing conversions in this part of the class.
Option Strict Off

Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Util
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Util
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input.Data
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.WorkBook
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway


Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase


#Region " Constants "

    ''' <summary>
    ''' These are compile-time constants, so their values are inlined wherever they are used.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13
    Private Const ShiwakeRenzokuKbn As String = "1"
    Private Const ErrDate As String = "1900/01/01"
    ''' <summary>
    ''' The value is negative, so it cannot clash with any zero or positive code.
    ''' </summary>
    Private Const EmptyCode As Integer = -1

#End Region

#Region "Property"

    Private m_KiKbn As ZaiFwConst.KiKbn
    Private m_FromTsuki As Integer
    Private m_ToTsuki As Integer
    Private m_ShiwakeDenpyo As ZaiSwShiwakeInterfaceData
    Private m_ChoboKamokuNaibuID As Integer = 0
    Private m_ChoboHojoNaibuID As Integer = 0
    ''' <summary>
    ''' This array is declared without a size and stays Nothing until something assigns it, so code
    ''' that indexes it must assign it first.
    ''' </summary>
    Private m_SerialNumberList() As Integer
    Private m_KariKashiKbn As String = ""
    Private m_MaxSerialNumber As Integer
    Private m_DeleteIndex As Integer = 0
    Private m_HyojiKeishiki As Integer = 0
    Private isDataModified As Boolean = False
    Private m_KazeiKbnData As ZaiKazeiKbnData
    Private m_ZeiritsuData As ZaiZeiritsuData
    Private m_NikkiChoRenzokuSearchPatternData As ZaiNikkiChoRenzokuSearchPatternData               '日記帳連帳検索パターンデータ
    ''' <summary>
    ''' This flag starts as True, unlike isDataModified, which starts as False.
    ''' </summary>
    Private isChagePattern As Boolean = True

    '前払データ
    Private KomonsakiEarlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData
    '科目マスタデータ
    Private kanjoKamokuData As ZaiKanjoKamokuData
    '借方消費税内部ID
    Private kariukeShohizeiNaibuID As Integer
    '貸方消費税内部ID
    Private karibaraiShohizeiNaibuID As Integer

    ' システム区分
    Private m_SystemKbn As FwkConst.ZaiSystemKbn

    '// *Ver001*　Start 消費税インボイス対応 2023/7/5
    Private taxStartDate As Date = Date.MinValue
    '// *Ver001*　End 消費税インボイス対応

    Private extensionTable As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionDataTable '汎用データ

    ''' <summary>
    ''' No dictionary is created here, so the field holds Nothing until one is assigned.
    ''' </summary>
    Private _IndividualSortData As Dictionary(Of Integer, Integer)

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, and only if it exists; the
        ' Nothing check avoids a NullReferenceException when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed last, after this form's own components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new control to one of them moves
    ''' any Handles-clause handlers onto that new control.
    ''' </summary>
    Friend WithEvents uclShiborikomiPattern As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShoriSettei As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents uclShiwakeMenu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu
    Friend WithEvents cboSearchPatternName As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents gbShiborikomi4 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents uclImportShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboImportShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Public WithEvents FintechImageList As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList
    Friend WithEvents guiShiwakeGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide

End Class
