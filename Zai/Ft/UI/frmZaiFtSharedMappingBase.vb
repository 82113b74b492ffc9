' Declares the shared state behind a designer-generated mapping form built on frmZaiFwFormBase.
' This state includes the guide forms and processing-settings control, the mapping data with its
' view and a second origin instance, and lookup dictionaries for input and billing categories. It
' also holds a hidden borderless host form with a listbox for drop-down lists, filter flags with a
' one-second timer, and a Shift_JIS encoding paired with a length limit.
Option Explicit On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Config

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library.Common
Imports Jalnorex.Ixvorio.Framework.Data

Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiFtSharedMappingBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally makes the base cleanup run even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles follow whichever guide instance is assigned
    ''' to these fields.
    ''' </summary>
    Friend WithEvents guiKamokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
    Friend WithEvents guiHojoGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents guiBumonGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide
    Friend WithEvents guiKazeiKbnGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide

    Friend WithEvents uclShoriSettei As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei

    ''' <summary>
    ''' InitializeComponent must run before any designer-created control is accessed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "定数"


#End Region

#Region "フォーム変数"

    ''' <summary>
    ''' DropDownリストを表示する場所を制御するためのフォームに使用するインスタンス
    ''' </summary>
    ''' <remarks></remarks>
    Private DropDownListFrom As New FormEx() With {
        .ShowInTaskbar = False,
        .FormBorderStyle = Windows.Forms.FormBorderStyle.None,
        .Visible = False,
        .Size = New Size(100, 100)
    }

    ''' <summary>
    ''' DropDownリスト表示部分
    ''' </summary>
    ''' <remarks></remarks>
    Private DropDownListbox As New ListBox() With {
        .Font = New Font("ＭＳ ゴシック", 11),
        .TabStop = False
    }

    Friend m_MappingData As ZaiSharedImportMappingData
    Friend m_mappingView As DataView

    ''' <summary>
    ''' This is a separate field from m_MappingData, so both instances can be held at the same time.
    ''' </summary>
    Friend m_MappingDataOrigin As ZaiSharedImportMappingData
    Friend seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)


    ''' <summary>
    ''' The value -1 lies outside valid row indices, which start at 0, so it marks that no row is
    ''' set.
    ''' </summary>
    Friend registMRowIndex As Integer = -1
    Friend registBackColor As Color = Color.MistyRose

    ''' <summary>
    ''' Defaults to 74, and as a Friend field other code in the assembly can change it.
    ''' </summary>
    Friend tekiyoMaxLength As Integer = 74
    Friend sJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")

    Private inputKbnList As New Dictionary(Of String, String)
    Private seikyuKbnList As New Dictionary(Of String, ZaiFwSeikyuKbnData)
    Private zeiritsuListData As ZaiFwZeiritsuListData()
    Private yokkiToDate As DateTime
    ''' <summary>
    ''' Zero ticks equals DateTime.MinValue, which is midnight of 1 January in year 1.
    ''' </summary>
    Private _ValidDate As New DateTime(0)

    ''' <summary>
    ''' Starts at -1, the same out-of-range row value used for registMRowIndex.
    ''' </summary>
    Private beforeMRow As Integer = -1
    Private isForward As Boolean = True

    Private _shohizeiSetting As ZaiShohizeiSetting
    '科目Enter認識用
    Private kamokuImeMode As ImeMode
    Private paymantSelectBackup As Integer = -1


    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW

    ''フォーカスBackColor制御
    Private focusBackColor As Color = Color.FromArgb(&HF4, &HE2, &HBD)


#End Region

#Region "MultiRow設定(ヨミマッピング)"



#End Region

#Region "その他proporty"

    ''ふりがな入力制御
    Private WithEvents Furigana As New GrapeCity.Win.ElTabelle.ImeHandler()


    ''' <summary>
    ''' All three keys end in "_Input" and also appear in jiKamokuFocusCoumun.
    ''' </summary>
    Private disableEscapeCellKey() As String = {"InputKbn_Input", "ZeiritsuKbn_Input", "SeikyuKbn_Input"}

    ''' <summary>
    ''' 自科目モードでフォーカスを当てる列
    ''' </summary>
    ''' <remarks></remarks>
    Private jiKamokuFocusCoumun As New List(Of String) From {
        "KamokuCode",
        "HojoCode",
        "BumonCode",
        "InputKbn_Input",
        "ZeiritsuKbn_Input",
        "KazeiKbn_Input",
        "SeikyuKbn_Input",
        "TokureiName",
        "AiteKamokuMapping"
        }

    ''' <summary>
    ''' レイアウト定義
    ''' </summary>
    ''' <remarks></remarks>
    Friend celKeyAddress As New Dictionary(Of String, GrapeCity.Win.ElTabelle.TPosition)
#End Region

#Region "フィルタ関連"
    Private m_isFilter As Boolean = False
    Friend disableFilterSet As Boolean = False
    Private _DropDownFilterObject As GrapeCity.Win.ElTabelle.MHeaderDropDown = Nothing
    ''' <summary>
    ''' An interval of 1000 milliseconds means Tick fires once per second while the timer is
    ''' enabled.
    ''' </summary>
    Private WithEvents _FilterTimer As New Timer() With {
        .Interval = 1000
    }
#End Region

#Region "プロパティ"

    Private _FocusKeyMostLeft As String
    Private _FocusKeyMostLeftTopRow As String

#End Region

End Class
