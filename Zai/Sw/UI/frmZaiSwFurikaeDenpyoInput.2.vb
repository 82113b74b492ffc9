' Builds the form on top of frmZaiSwShiwakeInputBase, releases its designer components on
' disposal, and declares per-instance flags and values. Every field starts at a default: False,
' -1, Tanisu or a new instance.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created controls exist before any other
    ''' member uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not when called from a
        ' finalizer with disposing False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in both cases, after this class's own cleanup.
        MyBase.Dispose(disposing)
    End Sub

#Region "メンバー変数 / プロパティ"

    Private m_mRowSheetSizeChanged As Boolean = False

#Region "クラス内変数"
    Private m_isReBindEnable As Boolean = False
    Public isForwardTabMoveByEnter As Boolean = False
    Private m_naibuTorihikiKbnKeyDownShiftKey As Boolean = False
#End Region

#End Region

#Region "税区分、課税区分を表示するかの変数"
    '借方部分を常に画面表示するか
    Public tabStopKariZeiritsuKbn As Boolean = False
    Public tabStopKariKazeiKbn As Boolean = False
    '貸方部分を常に画面表示するか
    Public tabStopKashiZeiritsuKbn As Boolean = False
    Public tabStopKashiKazeiKbn As Boolean = False
#End Region

    ''' <summary>
    ''' ラベル摘要に対応する単行表の行数
    ''' </summary>
    ''' <remarks></remarks>
    Private m_LabelTekiyoMRowIndex As Integer = -1

    ''' <summary>
    ''' 複合科目画面呼出時 元の取引区分を格納する変数
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PreInputType As TorihikiType = TorihikiType.Tanisu
    ''' <summary>
    ''' Shadows hides the same-named base member, so code typed as the base class sees the base
    ''' member, not this instance.
    ''' </summary>
    Shadows shokuchiKamokuData As New ZaiKanjoKamokuData

    Private isGetsujiChanging As Boolean = False

    Private isClosedEnd As Boolean = False

    Private isSeikyuKbnFocusMode As Boolean = False

End Class
