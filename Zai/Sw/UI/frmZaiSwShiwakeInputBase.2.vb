' Input form built on the shared framework input base form, declaring its designer controls and
' the per-instance state its other parts use. It implements IMessageFilter: the constructor
' registers the instance with the application's message filters once the controls are built, and
' Dispose unregisters it. Each constructed form must therefore be disposed, or the application
' keeps routing messages to it and holding a reference to it.
Imports System.Data.SqlTypes
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase
    Implements IMessageFilter

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created no container, so it is checked before
        ' disposing; it is only disposed on the explicit (disposing = True) path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        ' Runs on every Dispose call, whatever the value of disposing, pairing with the
        ' AddMessageFilter call in the constructor so the filter is removed after the base form
        ' has been disposed.
        System.Windows.Forms.Application.RemoveMessageFilter(Me)
    End Sub

#Region "デザイナー関連(必須)"

    'Windows フォーム デザイナーで必要です。

    Protected WithEvents txtShiwakeMaisu As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Protected WithEvents pnlUnderStatus As Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel
    Protected Friend WithEvents pnlShiwakeStacker As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlShiwakeJisho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected WithEvents guiShiwakeMaisu As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
#End Region

#Region "定数定義"

#End Region

#Region "列挙体定義"


#End Region

#Region "変数定義"
    Protected KazeiKbnKamotsuList As New List(Of Integer) From {45, 55, 65}
    Private m_currentInputAreaMode As InputAreaMode = InputAreaMode.Disabled
    Private m_currentDenpyoIndex As Integer = 0
    Protected isForwardTabMove As Boolean = False
    Private m_mainInputKbn As Boolean = True
    Private m_isAddedBunsan As Boolean = False
    Private m_mRowHeight As Integer = 0
    Private isShiwakeGuideInit As Boolean = True
    Private isClosedEnd As Boolean = False
    Private m_HasOptionLicenceVer27 As Boolean = False
    ''' <summary>
    ''' Each form starts with its own empty dictionary, so no entries are shared between instances.
    ''' </summary>
    Private m_StartupLockState As Dictionary(Of Integer, Integer) = New Dictionary(Of Integer, Integer)
    ''' <summary>他のユーザーの更新による値変更前の入力値</summary>
    Friend preReflectionInputData As OtherUserPreReflectionInputData = New OtherUserPreReflectionInputData
    Private m_IsRenzokuSearch As Boolean = False
    Private m_isSetRenzokuSearchLabel As Boolean = False
    '*********** 仕訳データ書き込みロジック ***********
    Private ShiwakeDataWriteLogicGW As New ZaiSwShiwakeDataWriteLogicGW
    Public TsukisuCalcGW As New ZaiFwTsukisuCalcLogicGW

    Private ctrlKeyDownTime As DateTime = DateTime.MinValue
    Private shortCutLabels As New List(Of Evrilix.Fw.UI.EvrilixFwRoundedLabel)
    Private isShortCutLabelShow As Boolean = False
    Private nowImageSerialNumber As Integer = 0

#End Region

#Region "プロパティ(Private)"

#End Region

#Region "プロパティ(Friend)"

#End Region

#Region "プロパティ(Protected)"

#End Region

#Region "プロパティ(Public)"
    Protected isMainLoaded As Boolean = False
#End Region

#Region "コンストラクタ"
    Public Sub New()
        InitializeComponent()
        ' Registered only after InitializeComponent, so messages reach this filter only once every
        ' designer control exists.
        System.Windows.Forms.Application.AddMessageFilter(Me)
    End Sub
#End Region

End Class
