' Hosts one input control for extra account data, chosen by SelectedChohyoID, over datasets and
' IDs the caller sets through the Friend properties before the form is shown. On Load,
' InitializeGuide builds a bank guide popup only for report IDs 1, 2 and 9. SetData then fills the
' header, SelectKakuchoData adds any missing rows to the caller's tables, and AddUserControl
' creates and docks the matching control before that control's own SetData and SetFirstFocus run.
' Closing and F9 both validate first and then pull edits back with GetData; F9 hands the same
' dataset objects to an output form. Function keys and guide closing are forwarded to the active
' control through KakuchoControl and ZaiMsKakuchoHojoInterface.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 拡張補助入力
''' </summary>
''' <remarks>
''' </remarks>
Public Class frmZaiMsKakuchoHojoInput
    Inherits frmZaiFwFormBase

#Region "定数/列挙体"

    '表共通区分名項目選択ID
    Private Enum KusChohyoID
        ''' <summary>
        ''' Each value is matched against SelectedChohyoID and is also used as KbnNameItemID under
        ''' KbnNameID 84 in SetData. AddUserControl repeats these numbers as its own constants, so
        ''' both places must change together. An ID not listed here, such as 8 or 12, gets no
        ''' control: KakuchoControl returns Nothing, and Load reports the error and closes the form.
        ''' </summary>
        Yochokin = 1
        UketoriTegata = 2
        Urikakekin = 3
        Karibaraikin = 4
        Kashitsukekin = 5
        Tanaoroshi = 6
        Yukashoken = 7
        ShiharaiTegata = 9
        Kaikakekin = 10
        Kariukekin = 11
        Kariirekin = 13
        ChidaiYachin = 18
    End Enum

#End Region '定数/列挙体

#Region "プライベートメンバ"

    ''' <summary>
    ''' Built by InitializeGuide only for IDs 1, 2 and 9, and stays Nothing for every other report.
    ''' </summary>
    Private m_BankGuideData As DataSet
    Private m_ZaiFukaInfoShiyo As Zai.Fw.Data.ZaiFukaInfoShiyoData
    Private m_ZaiFukaInfoKamokuSettei As Zai.Fw.Data.ZaiFukaInfoKamokuSetteiData
    Private m_ZaiKakuchoKanjoKus As Zai.Fw.Data.ZaiKakuchoKanjoKusData
    Private m_ZaiKakuchoHojoKus As Zai.Fw.Data.ZaiKakuchoHojoKusData
    Private m_ZaiKanjoKamoku As Zai.Fw.Data.ZaiKanjoKamokuData
    Private m_ZaiHojoKamoku As Zai.Fw.Data.ZaiHojoKamokuData
    Private m_ZaiKbnNameInfo As Zai.Fw.Data.ZaiKbnNameInfoData
    ''' <summary>
    ''' Must be set before Load; it decides the control, the guide, the report name and which rows
    ''' SelectKakuchoData prepares.
    ''' </summary>
    Private m_SelectedChohyoID As Integer
    ''' <summary>
    ''' Together with the user context's JimushoID and Komonsaki.NaibuID, this forms the key for
    ''' account rows and for both extension tables.
    ''' </summary>
    Private m_SelectedKamokuNaibuID As Integer
    ''' <summary>
    ''' Set only on the Yochokin path where the account does not use sub-accounts; on every other
    ''' path it stays Nothing.
    ''' </summary>
    Private m_KakuchoKanjoKusRow As Zai.Fw.Data.ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow
    ''' <summary>
    ''' Set on every path except the one above: the account's sub-accounts with nonzero HojoNaibuID,
    ''' in HojoCode order.
    ''' </summary>
    Private m_HojoKamokuRow As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow()

    ''' <summary>
    ''' The KbnNameID that SetData uses to find the display name of the selected report.
    ''' </summary>
    Private Const KbnNameIDKus As Integer = 84

    ''' <summary>
    ''' InitializeGuide uses the KinyuKikan title and column name for Yochokin (1), and the
    ''' ShiharaiBank ones for IDs 2 and 9.
    ''' </summary>
    Private Const ShiharaiBankTitle As String = "支払銀行名／支店名ガイド"
    Private Const KinyuKikanTitle As String = "金融機関名／支店名ガイド"
    Private Const BankCode As String = "コード"
    Private Const ShiharaiBankName As String = "支払銀行名"
    Private Const KinyuKikanName As String = "金融機関名"
    Private Const BankShitenName As String = "支店名"

    ''' <summary>
    ''' AddUserControl creates only the field that matches SelectedChohyoID, so at most one of these
    ''' twelve is non-Nothing; the Disposed handler disposes whichever exists.
    ''' </summary>
    Private m_Yochokin As frmZaiMsKusYochokin
    Private m_UketoriTegata As frmZaiMsKusUketoriTegata
    Private m_Urikakekin As frmZaiMsKusUrikakekin
    Private m_Karibaraikin As frmZaiMsKusKaribaraikin
    Private m_Kashitsukekin As frmZaiMsKusKashitsukekin
    Private m_Tanaoroshi As frmZaiMsKusTanaoroshi
    Private m_Yukashoken As frmZaiMsKusYukashoken
    Private m_ShiharaiTegata As frmZaiMsKusShiharaiTegata
    Private m_Kaikakekin As frmZaiMsKusKaikakekin
    Private m_Kariukekin As frmZaiMsKusKariukekin
    Private m_Kariirekin As frmZaiMsKusKariirekin
    Private m_ChidaiYachin As frmZaiMsKusChidaiYachin

#End Region 'プライベートメンバ

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

#End Region 'コンストラクタ

#Region "プロパティ"

    ''' <summary>
    ''' Declared WithEvents so that its GuideClose event reaches BankGuide_GuideClose; it stays
    ''' Nothing unless the report ID is 1, 2 or 9.
    ''' </summary>
    Private WithEvents m_BankGuide As Fw.UI.frmZaiFwGuideBase

    ''' <summary>
    ''' The setters store the caller's object reference, so rows added by SelectKakuchoData and
    ''' values written back by GetData land in the caller's own dataset.
    ''' </summary>
    Friend Property ZaiFukaInfoShiyo() As Zai.Fw.Data.ZaiFukaInfoShiyoData
        Get
            Return m_ZaiFukaInfoShiyo
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiFukaInfoShiyoData)
            m_ZaiFukaInfoShiyo = Value
        End Set
    End Property

    Friend Property ZaiFukaInfoKamokuSettei() As Zai.Fw.Data.ZaiFukaInfoKamokuSetteiData
        Get
            Return m_ZaiFukaInfoKamokuSettei
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiFukaInfoKamokuSetteiData)
            m_ZaiFukaInfoKamokuSettei = Value
        End Set
    End Property

    Friend Property ZaiKakuchoKanjoKus() As Zai.Fw.Data.ZaiKakuchoKanjoKusData
        Get
            Return m_ZaiKakuchoKanjoKus
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKakuchoKanjoKusData)
            m_ZaiKakuchoKanjoKus = Value
        End Set
    End Property

    Friend Property ZaiKakuchoHojoKus() As Zai.Fw.Data.ZaiKakuchoHojoKusData
        Get
            Return m_ZaiKakuchoHojoKus
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKakuchoHojoKusData)
            m_ZaiKakuchoHojoKus = Value
        End Set
    End Property

    Friend Property ZaiKanjoKamoku() As Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamoku
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKanjoKamokuData)
            m_ZaiKanjoKamoku = Value
        End Set
    End Property

    Friend Property ZaiHojoKamoku() As Zai.Fw.Data.ZaiHojoKamokuData
        Get
            Return m_ZaiHojoKamoku
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiHojoKamokuData)
            m_ZaiHojoKamoku = Value
        End Set
    End Property

    Friend Property ZaiKbnNameInfo() As Zai.Fw.Data.ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfo
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKbnNameInfoData)
            m_ZaiKbnNameInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing checks the value against KusChohyoID, so the caller must pass one of the enum
    ''' values.
    ''' </summary>
    Friend Property SelectedChohyoID() As Integer
        Get
            Return m_SelectedChohyoID
        End Get
        Set(ByVal value As Integer)
            m_SelectedChohyoID = value
        End Set
    End Property

    Friend Property SelectedKamokuNaibuID() As Integer
        Get
            Return m_SelectedKamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_SelectedKamokuNaibuID = Value
        End Set
    End Property

    '基本ボタン
    Friend ReadOnly Property BaseAffirmation() As Framework.UI.JalnorexButton
        Get
            Return btnBaseAffirmation
        End Get
    End Property

    Friend ReadOnly Property BaseFunction() As Framework.UI.JalnorexFunctionControl
        Get
            Return uclBaseFunction
        End Get
    End Property

    ''' <summary>
    ''' Nothing for reports other than 1, 2 and 9; the SF2 and SF3 handlers check for this before
    ''' scrolling.
    ''' </summary>
    Friend ReadOnly Property BankGuide() As Zai.Fw.UI.frmZaiFwGuideBase
        Get
            Return m_BankGuide
        End Get
    End Property

    ''' <summary>
    ''' When present, holds one table with BankID, BankName and ShitenName columns, filled by
    ''' InitializeGuide.
    ''' </summary>
    Friend ReadOnly Property BankGuideData() As DataSet
        Get
            Return m_BankGuideData
        End Get
    End Property

#End Region

#Region "Friendプロパティ"

    ''' <summary>
    ''' Nothing unless SelectKakuchoData took the single-account Yochokin path.
    ''' </summary>
    Friend Property KakuchoKanjoKusRow() As Zai.Fw.Data.ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow
        Get
            Return m_KakuchoKanjoKusRow
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow)
            m_KakuchoKanjoKusRow = value
        End Set
    End Property

    Friend Property HojoKamokuRow() As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
        Get
            Return m_HojoKamokuRow
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            m_HojoKamokuRow = value
        End Set
    End Property

#End Region 'Friendプロパティ

#Region "プライベートプロパティ"

    ''' <summary>
    ''' A Select Case with no Case Else, so the property returns Nothing when no ID matches or when
    ''' AddUserControl has not yet run. Every later CType to ZaiMsKakuchoHojoInterface therefore
    ''' needs the created control to implement that interface.
    ''' </summary>
    Private ReadOnly Property KakuchoControl() As ZaiFwUserControlBase
        Get
            Select Case SelectedChohyoID
                Case KusChohyoID.Yochokin
                    Return m_Yochokin
                Case KusChohyoID.UketoriTegata
                    Return m_UketoriTegata
                Case KusChohyoID.Urikakekin
                    Return m_Urikakekin
                Case KusChohyoID.Karibaraikin
                    Return m_Karibaraikin
                Case KusChohyoID.Kashitsukekin
                    Return m_Kashitsukekin
                Case KusChohyoID.Tanaoroshi
                    Return m_Tanaoroshi
                Case KusChohyoID.Yukashoken
                    Return m_Yukashoken
                Case KusChohyoID.ShiharaiTegata
                    Return m_ShiharaiTegata
                Case KusChohyoID.Kaikakekin
                    Return m_Kaikakekin
                Case KusChohyoID.Kariukekin
                    Return m_Kariukekin
                Case KusChohyoID.Kariirekin
                    Return m_Kariirekin
                Case KusChohyoID.ChidaiYachin
                    Return m_ChidaiYachin
            End Select
        End Get
    End Property

#End Region 'プライベートプロパティ

#Region "イベントハンドラ"

    ''' <summary>
    ''' 画面読込時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKakuchoHojoInput_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles Me.Load
        ' The guide and its bank data are built before SetData creates and fills the control, so
        ' both already exist when the control is set up.
        Try
            InitializeGuide()
            SetData()

            ' Runs only after SetData has added the control; any earlier call would find
            ' KakuchoControl still Nothing.
            CType(KakuchoControl, ZaiMsKakuchoHojoInterface).SetFirstFocus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Any failure during loading closes the form once the message has been shown.
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKakuchoHojoInput_Closing(ByVal sender As System.Object, _
                             ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Both the confirm button and F12 call Close, which leads here. A validation failure
            ' cancels closing and keeps the user on the form with the data unread.
            If Not IsValidControl() Then
                e.Cancel = True
                Exit Sub
            End If

            ' Edits reach the shared datasets only when the form closes, not as fields change. An
            ' exception here is reported but does not cancel the close.
            CType(KakuchoControl, ZaiMsKakuchoHojoInterface).GetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 画面が破棄された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKakuchoHojoInput_Disposed(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            ' Only the references are dropped here; none of these datasets is disposed by this
            ' handler.
            m_ZaiFukaInfoShiyo = Nothing
            m_ZaiFukaInfoKamokuSettei = Nothing
            m_ZaiKakuchoKanjoKus = Nothing
            m_ZaiKakuchoHojoKus = Nothing
            m_ZaiKanjoKamoku = Nothing
            m_ZaiHojoKamoku = Nothing
            m_ZaiKbnNameInfo = Nothing
            m_BankGuideData = Nothing
            m_HojoKamokuRow = Nothing
            m_KakuchoKanjoKusRow = Nothing

            ' The guide and the created control are disposed here. The Catch below swallows any
            ' failure so that disposal carries on quietly.
            If Not m_BankGuide Is Nothing Then
                m_BankGuide.Dispose()
            End If
            m_BankGuide = Nothing

            If Not m_Yochokin Is Nothing Then
                m_Yochokin.Dispose()
            End If
            m_Yochokin = Nothing

            If Not m_UketoriTegata Is Nothing Then
                m_UketoriTegata.Dispose()
            End If
            m_UketoriTegata = Nothing

            If Not m_Urikakekin Is Nothing Then
                m_Urikakekin.Dispose()
            End If
            m_Urikakekin = Nothing

            If Not m_Karibaraikin Is Nothing Then
                m_Karibaraikin.Dispose()
            End If
            m_Karibaraikin = Nothing

            If Not m_Kashitsukekin Is Nothing Then
                m_Kashitsukekin.Dispose()
            End If
            m_Kashitsukekin = Nothing

            If Not m_Tanaoroshi Is Nothing Then
                m_Tanaoroshi.Dispose()
            End If
            m_Tanaoroshi = Nothing

            If Not m_Yukashoken Is Nothing Then
                m_Yukashoken.Dispose()
            End If
            m_Yukashoken = Nothing

            If Not m_ShiharaiTegata Is Nothing Then
                m_ShiharaiTegata.Dispose()
            End If
            m_ShiharaiTegata = Nothing

            If Not m_Kaikakekin Is Nothing Then
                m_Kaikakekin.Dispose()
            End If
            m_Kaikakekin = Nothing

            If Not m_Kariukekin Is Nothing Then
                m_Kariukekin.Dispose()
            End If
            m_Kariukekin = Nothing

            If Not m_Kariirekin Is Nothing Then
                m_Kariirekin.Dispose()
            End If
            m_Kariirekin = Nothing

            If Not m_ChidaiYachin Is Nothing Then
                m_ChidaiYachin.Dispose()
            End If
            m_ChidaiYachin = Nothing

        Catch ex As Exception
            '続ける
        End Try
    End Sub


    ''' <summary>
    ''' 確認ボタンクリック時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Close raises Closing, which validates and writes the data back before the form goes
            ' away.
            Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9:出力指示が押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            ' Uses the same check as Closing, so the output form never receives input that has not
            ' been validated.
            If Not IsValidControl() Then
                Exit Sub
            End If

            '各帳票配下データ取得
            CType(KakuchoControl, ZaiMsKakuchoHojoInterface).GetData()

            ' Using disposes the output form once ShowDialog returns.
            Using frmKakuchoHojoOutput As New frmZaiMsKakuchoHojoOutput

                ' The same object references are passed on, so the output form sees the rows added
                ' by SelectKakuchoData and the values just written by GetData.
                frmKakuchoHojoOutput.ZaiFukaInfoShiyo = Me.ZaiFukaInfoShiyo
                frmKakuchoHojoOutput.ZaiFukaInfoKamokuSettei = Me.ZaiFukaInfoKamokuSettei
                frmKakuchoHojoOutput.ZaiKakuchoHojoKus = Me.ZaiKakuchoHojoKus
                frmKakuchoHojoOutput.ZaiKakuchoKanjoKus = Me.ZaiKakuchoKanjoKus
                frmKakuchoHojoOutput.ZaiKanjoKamoku = Me.ZaiKanjoKamoku
                frmKakuchoHojoOutput.ZaiHojoKamoku = Me.ZaiHojoKamoku
                frmKakuchoHojoOutput.ZaiKbnNameInfo = Me.ZaiKbnNameInfo
                frmKakuchoHojoOutput.SelectedChohyoID = Me.SelectedChohyoID
                frmKakuchoHojoOutput.SelectedKamokuNaibuID = Me.SelectedKamokuNaibuID

                ' Shown modally with this form as owner; this handler continues only after the
                ' output form closes.
                FormController.Instance.ShowDialog(frmKakuchoHojoOutput, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力指示が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10:確認へが押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Only moves focus; from the confirm button, ProcessDialogKey lets Shift+Tab jump back
            ' to the last input.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へが押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:閉じるが押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:閉じるが押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進が押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' BankGuide is Nothing except for reports 1, 2 and 9, so on other reports this key
            ' does nothing.
            If Not BankGuide Is Nothing Then
                BankGuide.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退が押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If Not BankGuide Is Nothing Then
                BankGuide.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6:明細前進が押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' Paging of detail lines is left entirely to the active control's own PageScroll.
            CType(KakuchoControl, ZaiMsKakuchoHojoInterface).PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7:明細後退が押下された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            CType(KakuchoControl, ZaiMsKakuchoHojoInterface).PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ポップアップガイドが閉じる時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BankGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles m_BankGuide.GuideClose
        Try
            ' Only these three controls take the guide result, which matches the IDs for which
            ' InitializeGuide creates the guide.
            If SelectedChohyoID = KusChohyoID.Yochokin Then
                m_Yochokin.GuideClose(selectData, isOKClose)
            ElseIf SelectedChohyoID = KusChohyoID.UketoriTegata Then
                m_UketoriTegata.GuideClose(selectData, isOKClose)
            ElseIf SelectedChohyoID = KusChohyoID.ShiharaiTegata Then
                m_ShiharaiTegata.GuideClose(selectData, isOKClose)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("銀行ポップアップガイドを閉じる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region 'イベントハンドラ

#Region "オーバーライドメソッド"

    ''' <summary>
    ''' 確認ボタン上でShift+Tab、Shift+Enterが押された時は最終項目へフォーカスする
    ''' </summary>
    ''' <param name="keyData">押されたキー情報</param>
    ''' <returns>処理後True、（抑止しない場合は元メソッドをよぶ）</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' The active control is compared by Name rather than by reference.
        If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
            ' Shift+Tab or Shift+Enter on the confirm button wraps focus back to the control's
            ' last field. Returning True marks the key as handled, so the base class does not also
            ' move focus.
            If keyData = (Keys.Shift Or Keys.Tab) Or _
                keyData = (Keys.Shift Or Keys.Enter) Then
                '最終項目へフォーカス
                CType(KakuchoControl, ZaiMsKakuchoHojoInterface).SetLastFocus()
                Return True
            End If
        End If

        '通常どおり処理する
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region 'オーバーライドメソッド

#Region "privateメソッド"

    ''' <summary>
    ''' ガイド初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeGuide()
        ' The guide is built only for Yochokin (1), UketoriTegata (2) and ShiharaiTegata (9); for
        ' all others, BankGuide and BankGuideData stay Nothing.
        If SelectedChohyoID = KusChohyoID.Yochokin OrElse _
            SelectedChohyoID = KusChohyoID.UketoriTegata OrElse _
            SelectedChohyoID = KusChohyoID.ShiharaiTegata Then

            '銀行ガイド　インスタンス生成
            m_BankGuide = New frmZaiFwGuideBase
            m_BankGuide.ParentForm = Me
            m_BankGuide.UserContext = Me.UserContext

            '表によって銀行か金融機関で分岐する
            If SelectedChohyoID = KusChohyoID.Yochokin Then
                m_BankGuide.GuideTitle = KinyuKikanTitle
            Else
                m_BankGuide.GuideTitle = ShiharaiBankTitle
            End If
            m_BankGuide.DataIndexTargetCode = 0
            m_BankGuide.GuideSize = New Size(473, 400)
            m_BankGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Top_Left

            'データ列情報の作成
            Const ColumnsCount As Integer = 3
            ' The three columns follow the order of the dataset built below: code, bank name,
            ' branch name. Their widths add up to 40 + 186 + 186 = 412, inside the guide width of
            ' 473.
            Dim ColumnsInfo(ColumnsCount - 1) As JalnorexGuide2.GuideColumnFormat

            ColumnsInfo(0).ColumnWidth = 40
            ColumnsInfo(0).Name = BankCode
            ColumnsInfo(0).Visible = True

            ColumnsInfo(1).ColumnWidth = 186
            '表によって銀行名か金融機関名で分岐する
            If SelectedChohyoID = KusChohyoID.Yochokin Then
                ColumnsInfo(1).Name = KinyuKikanName
            Else
                ColumnsInfo(1).Name = ShiharaiBankName
            End If
            ColumnsInfo(1).Visible = True

            ColumnsInfo(2).ColumnWidth = 186
            ColumnsInfo(2).Name = BankShitenName
            ColumnsInfo(2).Visible = True

            m_BankGuide.ColumnFormats = ColumnsInfo

            '-銀行データ設定-----------------------------------------

            '一覧用の銀行データDS作成
            Dim zaiMsKakuchoHojoInputResultData As ZaiMsKakuchoHojoInputResultData = _
                New Zai.Ms.UI.ServiceGateway.ZaiMsKakuchoHojoInputBusinessLogicGW().GetData(Me.UserContext)

            ' The table is built by hand, so only the name fields from the client bank rows reach
            ' the guide.
            Dim bankData As New DataSet
            bankData.Tables.Add()
            bankData.Tables(0).Columns.Add("BankID", GetType(Integer))
            bankData.Tables(0).Columns.Add("BankName", GetType(String))
            bankData.Tables(0).Columns.Add("ShitenName", GetType(String))
            ' BankID is a running number starting at 1 in the order rows come back, not a code
            ' taken from the source; the third bank, for example, gets 3. An empty source leaves
            ' the table empty.
            Dim intBank As Integer = 1

            For Each row As CmmKomonsakiBankData.M_CmmKomonsakiBankRow In _
                        zaiMsKakuchoHojoInputResultData.CmmKomonsakiBank.M_CmmKomonsakiBank
                Dim tmpDataRow As DataRow = bankData.Tables(0).NewRow

                tmpDataRow("BankID") = intBank
                tmpDataRow("BankName") = row.NBankName
                tmpDataRow("ShitenName") = row.NShitenName
                bankData.Tables(0).Rows.Add(tmpDataRow)

                intBank += 1
            Next

            ' Marks every added row as Unchanged, so the table reports no pending changes.
            bankData.AcceptChanges()

            m_BankGuideData = bankData

            ' The result data is needed only for this copy, so it is disposed once the bank rows
            ' have been copied.
            zaiMsKakuchoHojoInputResultData.Dispose()
            zaiMsKakuchoHojoInputResultData = Nothing

        End If
    End Sub

    ''' <summary>
    ''' データをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' When no account row matches the key, the code and name fields keep their designer
        ' values.
        Dim kanjoKamokuRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKanjoKamokuRow()
        If Not kanjoKamokuRow Is Nothing Then
            txtKamokuCode.DBValue = kanjoKamokuRow.NKamokuCode
            lblKamokuName.Text = kanjoKamokuRow.HyojiName
        End If

        ' KbnNameItemID is quoted as a string in the filter. For ID 9, the filter becomes
        ' "KbnNameID = 84 AND KbnNameItemID = '9'". Only the first match is used; with no match,
        ' the label is left unchanged.
        Dim kbnNameInfoRows() As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = _
            CType(Me.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select( _
                String.Format("KbnNameID = {0} AND KbnNameItemID = '{1}'", _
                    KbnNameIDKus, Me.SelectedChohyoID)), Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        If 0 < kbnNameInfoRows.Length Then
            lblChohyoName.Text = kbnNameInfoRows(0).KbnNameItemName1
        End If

        '拡張データをユーザコントロールに設定する
        SelectKakuchoData()

        'ユーザコントロールを追加する
        AddUserControl()
        ' Called after SelectKakuchoData, so every row the control needs is already present in the
        ' shared tables.
        CType(KakuchoControl, ZaiMsKakuchoHojoInterface).SetData()
    End Sub

    ''' <summary>
    ''' ユーザコントロールに表示するデータを拡張データテーブルから抽出する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectKakuchoData()
        Dim kakuchoHojoKusRow As Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow

        '補助科目ありかをチェック
        Dim kanjoKamokuRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKanjoKamokuRow()

        ' The single-account branch applies only to Yochokin whose account row exists with
        ' HojoShiyoKbn False. A Yochokin account that does use sub-accounts, or one whose row is
        ' missing, falls through to the sub-account branch.
        If Me.SelectedChohyoID = KusChohyoID.Yochokin AndAlso _
            Not kanjoKamokuRow Is Nothing AndAlso _
            Not kanjoKamokuRow.HojoShiyoKbn Then
            '補助科目ありではない場合の帳票（現時点で預貯金のみ）は科目1つの拡張データ
            KakuchoKanjoKusRow = ZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.FindByJimushoIDNaibuIDKamokuNaibuID( _
                Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Me.SelectedKamokuNaibuID)
            ' A missing row is created and added with only its key set, so the control always has
            ' a row to bind to; it stays in the caller's table in the Added state.
            If KakuchoKanjoKusRow Is Nothing Then
                '存在しない場合は生成する
                KakuchoKanjoKusRow = ZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.NewM_ZaiKakuchoKanjoKusRow()
                KakuchoKanjoKusRow.NJimushoID = Me.UserContext.JimushoID
                KakuchoKanjoKusRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                KakuchoKanjoKusRow.NKamokuNaibuID = Me.SelectedKamokuNaibuID
                ZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.AddM_ZaiKakuchoKanjoKusRow(KakuchoKanjoKusRow)
            End If
        Else
            ' Rows with HojoNaibuID 0 are left out, and the rest are sorted by HojoCode, so
            ' HojoCodes 3 and 1 come back as 1, then 3. When there are no sub-accounts, the array
            ' is empty and the loop does nothing.
            HojoKamokuRow = CType( _
                Me.ZaiHojoKamoku.M_ZaiHojoKamoku.Select( _
                    String.Format("KamokuNaibuID = {0} AND HojoNaibuID <> 0", SelectedKamokuNaibuID), "HojoCode ASC"), Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            'フィルタで選択された科目数分でループ
            For Each hojoKamokuRowItem As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In HojoKamokuRow
                ' Compute counts the extension rows already present for this account and
                ' sub-account, and NullReplace.NInt turns the result into an Integer. Only a count
                ' of 0 creates a row, so calling this again never adds duplicates, and existing
                ' rows are left as they are.
                If NullReplace.NInt(Me.ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.Compute("COUNT(HojoNaibuID)", _
                                    String.Format("KamokuNaibuID = {0} AND HojoNaibuID = {1}", SelectedKamokuNaibuID, hojoKamokuRowItem.HojoNaibuID))) = 0 Then
                    kakuchoHojoKusRow = ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.NewM_ZaiKakuchoHojoKusRow()
                    kakuchoHojoKusRow.NJimushoID = Me.UserContext.JimushoID
                    kakuchoHojoKusRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                    kakuchoHojoKusRow.NKamokuNaibuID = Me.SelectedKamokuNaibuID
                    kakuchoHojoKusRow.NHojoNaibuID = hojoKamokuRowItem.NHojoNaibuID
                    ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.AddM_ZaiKakuchoHojoKusRow(kakuchoHojoKusRow)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' ユーザーコントロールを追加する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddUserControl()
        ' These local constants repeat the KusChohyoID values and must stay in step with them.
        Const Yochokin As Integer = 1
        Const UketoriTegata As Integer = 2
        Const Urikakekin As Integer = 3
        Const Karibaraikin As Integer = 4
        Const Kashitsukekin As Integer = 5
        Const Tanaoroshi As Integer = 6
        Const Yukashoken As Integer = 7
        Const ShiharaiTegata As Integer = 9
        Const Kaikakekin As Integer = 10
        Const Kariukekin As Integer = 11
        Const Kariirekin As Integer = 13
        Const ChidaiYachin As Integer = 18

        ' With no Case Else, an unlisted ID creates nothing, and the next line then fails on a
        ' Nothing KakuchoControl.
        Select Case Me.SelectedChohyoID
            Case Yochokin
                m_Yochokin = New frmZaiMsKusYochokin
            Case UketoriTegata
                m_UketoriTegata = New frmZaiMsKusUketoriTegata
            Case Urikakekin
                m_Urikakekin = New frmZaiMsKusUrikakekin
            Case Karibaraikin
                m_Karibaraikin = New frmZaiMsKusKaribaraikin
            Case Kashitsukekin
                m_Kashitsukekin = New frmZaiMsKusKashitsukekin
            Case Tanaoroshi
                m_Tanaoroshi = New frmZaiMsKusTanaoroshi
            Case Yukashoken
                m_Yukashoken = New frmZaiMsKusYukashoken
            Case ShiharaiTegata
                m_ShiharaiTegata = New frmZaiMsKusShiharaiTegata
            Case Kaikakekin
                m_Kaikakekin = New frmZaiMsKusKaikakekin
            Case Kariukekin
                m_Kariukekin = New frmZaiMsKusKariukekin
            Case Kariirekin
                m_Kariirekin = New frmZaiMsKusKariirekin
            Case ChidaiYachin
                m_ChidaiYachin = New frmZaiMsKusChidaiYachin
        End Select

        ' Controls.Add on the next lines re-parents the control to pnlKakuchoHojo, where Dock Fill
        ' makes it take up the whole panel.
        KakuchoControl.Parent = Me
        KakuchoControl.Dock = DockStyle.Fill
        pnlKakuchoHojo.Controls.Add(KakuchoControl)
    End Sub

    ''' <summary>
    ''' Validateメソッドをコールしエラーが無いかとチェックする。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidControl() As Boolean
        ' Validate runs the form's standard validation of the active control. Only ChidaiYachin
        ' adds a second check through its own IsValid, and only when the first check has passed.
        IsValidControl = True
        IsValidControl = Validate()

        If IsValidControl Then
            If SelectedChohyoID = KusChohyoID.ChidaiYachin Then
                IsValidControl = m_ChidaiYachin.IsValid()
            End If
        End If
    End Function

#End Region 'privateメソッド

#Region "Friendメソッド"

    ''' <summary>
    ''' 勘定科目レコード１件を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetKanjoKamokuRow() As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Looks up by the same three-part key that SelectKakuchoData uses, and returns Nothing
        ' when the account is not in the table.
        GetKanjoKamokuRow = ZaiKanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID( _
                            Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Me.SelectedKamokuNaibuID)
    End Function

    ''' <summary>
    ''' 拡張補助クエリレコード１件を取得する
    ''' </summary>
    ''' <param name="hojoNaibuID">拡張補助科目内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetKakuchoHojoKusRow(ByVal hojoNaibuID As Integer) As Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        ' After Load, SelectKakuchoData has added a row for each sub-account of the selected
        ' account, so this lookup finds one for any of their HojoNaibuIDs. Any other ID returns
        ' Nothing.
        GetKakuchoHojoKusRow = ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID( _
                        Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Me.SelectedKamokuNaibuID, hojoNaibuID)
    End Function

#End Region 'Friendメソッド

End Class
