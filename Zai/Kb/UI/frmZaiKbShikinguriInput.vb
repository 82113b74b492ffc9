' Edits a grid of monthly cash-flow amounts, with code, name and thirteen amount columns per row,
' for one of three periods picked in a combo box, loading and saving through
' ZaiKbShikinguriInputBusinessLogicGW. Load fetches the business type and the period names, fills
' the combo and builds the row template. SetShikinguriSheet then sets the month headers and
' refills the amounts for selectKiKbn. DataSave writes the sheet values back into the rows last
' loaded into ShikinguriResultData and sends only rows with an entered amount, so each save must
' run before the next reload replaces that data. Saving happens on a period change, on F9 before
' the output dialog, and when the form closes.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle

Public Class frmZaiKbShikinguriInput
    Inherits frmZaiFwFormBase
    ''' <summary>
    ''' Period selector. Each value matches the KbnNameItemID string read in SetKbnList and is sent
    ''' as text in KiKbn to the services.
    ''' </summary>
    Private Enum KiKbn
        Yokuki = 0
        Toki = 1
        Zenki = 2
    End Enum
    ''' <summary>
    ''' Sheet column indexes. Code is 0 and Name is 1, so Gaku1 to Gaku13 are columns 2 to 14, which
    ''' is why SetShikinguriHeader and ProcessDialogKey address month columns as cnt + 2.
    ''' </summary>
    Private Enum ShikinColumn
        Code = 0
        Name
        Gaku1
        Gaku2
        Gaku3
        Gaku4
        Gaku5
        Gaku6
        Gaku7
        Gaku8
        Gaku9
        Gaku10
        Gaku11
        Gaku12
        Gaku13
    End Enum

#Region "プロパティ"

#Region "データ定義"

    ''' <summary>
    ''' Upper bound of the 0-based month loops, so those loops visit 13 columns, one per Gaku
    ''' column.
    ''' </summary>
    Private Const TsukiMax As Integer = 12
    Private Const TsukiName As String = "月"
    Private Const KessanName As String = "決算月"

    ''' <summary>
    ''' Holds the rows last fetched by GetData. DataSave reads its rows by index, so it must match
    ''' the rows currently shown in the sheet.
    ''' </summary>
    Private m_ShikinguriResultData As ZaiKbShikinguriInputResultData

    ''' <summary>
    ''' Period whose data the sheet shows. It starts as Toki to match combo index 1, which
    ''' SetKbnList selects.
    ''' </summary>
    Private selectKiKbn As Integer = CInt(KiKbn.Toki)
    ''' <summary>
    ''' -1 means no period has been shown yet, which tells the combo handler to skip saving on its
    ''' first run.
    ''' </summary>
    Private beforeKiKbn As Integer = -1
    ''' <summary>
    ''' Business type passed with every later GetData request; Load replaces it with the value the
    ''' service returns.
    ''' </summary>
    Private gyoshuKbn As String = "0"

#End Region

    ''' <summary>
    ''' Reassigned by Load, SetShikinguriSheet and InitializeSeet each time GetData returns, so any
    ''' reference to the old object held elsewhere goes stale.
    ''' </summary>
    Friend Property ShikinguriResultData() As ZaiKbShikinguriInputResultData
        Get
            Return m_ShikinguriResultData
        End Get
        Set(ByVal value As ZaiKbShikinguriInputResultData)
            m_ShikinguriResultData = value
        End Set
    End Property
#End Region

#Region "初期化処理"
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' 画面読込処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKbShikinguriInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The first request sends an empty KiKbn only to obtain the business type and the
            ' period names that SetKbnList needs.
            Dim servise As New ServiceGateway.ZaiKbShikinguriInputBusinessLogicGW
            ShikinguriResultData = New ZaiKbShikinguriInputResultData
            ShikinguriResultData.KiKbn = ""
            ShikinguriResultData = servise.GetData(Me.UserContext, ShikinguriResultData)
            gyoshuKbn = ShikinguriResultData.GyoshuKbn

            ' Checking this option raises optCursorIdoSettei0_CheckedChanged, which makes Enter
            ' move right.
            optCursorIdoSettei0.Checked = True
            ' Selecting combo index 1 inside SetKbnList already raises
            ' cboInputKbn_SelectedIndexChanged and fills the sheet once. The next two calls
            ' rebuild the row template and fill it again for the same period.
            SetKbnList()
            InitializeSeet()
            SetShikinguriSheet()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKbShikinguriInput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
            ' Saves the shown period whenever the form closes. On an exception the message is
            ' shown, but the close is not cancelled.
            Call DataSave(selectKiKbn)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "コントロールメソッド"
    ''' <summary>
    ''' 確認ボタン押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Closing raises frmZaiKbShikinguriInput_Closing, which saves the shown period.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' F9:出力開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            ' Saves and then reloads so the output dialog reads the amounts just entered; the
            ' shown period is passed to it as InputKbn.
            Call DataSave(selectKiKbn)
            SetShikinguriSheet()

            Using frm As New frmZaiKbShikinguriOutput()
                frm.InputKbn = selectKiKbn
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' F10:確認へ
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6:明細前進
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' The key event can arrive while the function is disabled, so the flag is checked
            ' before scrolling one page forward.
            If Not uclBaseFunction.SF6Enabled Then
                Exit Sub
            End If
            shtShikinguriEntry.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF7:明細後退
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' Same guard as SF6, scrolling one page back.
            If Not uclBaseFunction.SF7Enabled Then
                Exit Sub
            End If
            shtShikinguriEntry.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 入力区分:変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboInputKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInputKbn.SelectedIndexChanged
        Try
            ' On the first run, when SetKbnList selects index 1, prevKiKbn and beforeKiKbn are
            ' still -1, so nothing is saved. On later runs beforeKiKbn receives the period still
            ' on screen. That period is saved before SetShikinguriSheet replaces both the sheet
            ' and ShikinguriResultData.
            Dim prevKiKbn As Integer = beforeKiKbn

            beforeKiKbn = selectKiKbn

            shtShikinguriEntry.Redraw = False
            ' Combo positions map to Zenki, Toki and Yokuki in the order SetKbnList adds the
            ' names. For example, index 2 selects Yokuki (0).
            If cboInputKbn.SelectedIndex = 0 Then
                selectKiKbn = CInt(KiKbn.Zenki)
            ElseIf cboInputKbn.SelectedIndex = 1 Then
                selectKiKbn = CInt(KiKbn.Toki)
            Else
                selectKiKbn = CInt(KiKbn.Yokuki)
            End If

            ' Example: switching from index 1 to index 0 saves period 1 (Toki), then shows period
            ' 2 (Zenki).
            If Not prevKiKbn.Equals(-1) Then
                Call DataSave(beforeKiKbn)
            End If

            SetShikinguriSheet()

            ' Scrolls back to the first cell only when the reload produced rows, which guards the
            ' reset against an empty sheet.
            If Not shtShikinguriEntry.MaxRows = 0 Then
                shtShikinguriEntry.TopLeft = New Position(0, 0)
            End If

            shtShikinguriEntry.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力区分変更時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' カーソル移動設定:変更処理
    '''   選択している項目へ合せシート移動を変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged
        Try
            ' Both radio buttons share this handler. Option 1 makes Enter move down a month
            ' column; any other state makes Enter move right across the months.
            If optCursorIdoSettei1.Checked Then
                shtShikinguriEntry.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            Else
                shtShikinguriEntry.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 資金繰りシートでキー押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtShikinguriEntry_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtShikinguriEntry.KeyDown
        Try
            ' Delete sets every selected cell from column Gaku1 rightward to 0, across all
            ' selected blocks, and leaves the code and name columns as they are. The cells are
            ' given a value rather than being cleared.
            If e.KeyData = Keys.Delete Then
                shtShikinguriEntry.Redraw = False
                Dim blocks As GrapeCity.Win.ElTabelle.Range() = shtShikinguriEntry.GetBlocks(BlocksType.All)
                For i As Integer = 0 To blocks.Length - 1
                    For row As Integer = blocks(i).TopRow To blocks(i).BottomRow
                        For col As Integer = blocks(i).LeftColumn To blocks(i).RightColumn
                            If CInt(ShikinColumn.Gaku1) <= col Then
                                shtShikinguriEntry(col, row).Value = 0
                            End If
                        Next col
                    Next row
                Next i
                shtShikinguriEntry.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("資金繰りシートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "内部メソッド"

    ''' <summary>
    ''' 入力区分の生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKbnList()
        Dim toki As String
        Dim yokuki As String
        Dim zenki As String
        ' Picks each display name by its KbnNameItemID; an ID that does not occur leaves its
        ' variable as Nothing.
        For intLoopCount As Integer = 0 To ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo.Count - 1
            If ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo(intLoopCount).KbnNameItemID.Equals("0") Then
                'yokuki
                yokuki = ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo(intLoopCount).KbnNameItemName1
            ElseIf ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo(intLoopCount).KbnNameItemID.Equals("1") Then
                'toki
                toki = ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo(intLoopCount).KbnNameItemName1
            ElseIf ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo(intLoopCount).KbnNameItemID.Equals("2") Then
                'zenki
                zenki = ShikinguriResultData.KbnNameInfoData.M_ZaiKbnNameInfo(intLoopCount).KbnNameItemName1
            End If
        Next

        ' The add order must match the index tests in cboInputKbn_SelectedIndexChanged: position 0
        ' is Zenki, 1 is Toki and 2 is Yokuki.
        cboInputKbn.Items.Add(zenki)
        cboInputKbn.Items.Add(toki)
        cboInputKbn.Items.Add(yokuki)

        ' Raises the combo handler, which shows Toki for the first time.
        cboInputKbn.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Sets the 13 month column headers for selectKiKbn from the month info service and enables
    ''' only the columns it marks as valid.
    ''' </summary>
    Private Sub SetShikinguriHeader()
        Dim servise As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim tsukiKbnData As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim tsukiInfoData As CZaiTsukisuData = servise.GetTsukiInfo(Me.UserContext, selectKiKbn)

        ' Row cnt of the month info drives sheet column cnt + 2. A valid row with Tsuki 13 gets
        ' the closing-month caption, and another valid row, such as Tsuki 4, gets "4" & TsukiName.
        ' An invalid row gets an empty caption, which ProcessDialogKey treats as a column to skip.
        For cnt As Integer = 0 To TsukiMax
            tsukiKbnData = tsukiInfoData.C_ZaiTsukisu(cnt)
            If (tsukiKbnData.YukoKbn) Then
                If tsukiKbnData.Tsuki.Equals(13) Then
                    shtShikinguriEntry.ColumnHeaders(cnt + 2, 0).Caption = KessanName
                Else
                    shtShikinguriEntry.ColumnHeaders(cnt + 2, 0).Caption = CStr(tsukiKbnData.Tsuki) & TsukiName
                End If
            Else
                shtShikinguriEntry.ColumnHeaders(cnt + 2, 0).Caption = String.Empty
            End If

            ' Disabling the column also keeps SetShikinguriSheet from writing amounts into it,
            ' since that method checks each cell's Enabled state.
            shtShikinguriEntry.Columns(cnt + 2).Enabled = tsukiKbnData.YukoKbn
            shtShikinguriEntry.Columns(cnt + 2).CanActivate = tsukiKbnData.YukoKbn

        Next
    End Sub


    ''' <summary>
    ''' 資金繰りシートの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShikinguriSheet()
        ' Headers go first because the amount loop below tests the Enabled state they set.
        shtShikinguriEntry.Redraw = False

        Call SetShikinguriHeader()

        Dim servise As New ServiceGateway.ZaiKbShikinguriInputBusinessLogicGW

        ' Replaces ShikinguriResultData with fresh rows for selectKiKbn, so callers must save the
        ' previous period before calling this.
        ShikinguriResultData = New ZaiKbShikinguriInputResultData
        ShikinguriResultData.KiKbn = CStr(selectKiKbn)
        ShikinguriResultData.GyoshuKbn = gyoshuKbn
        ShikinguriResultData = servise.GetData(Me.UserContext, ShikinguriResultData)

        shtShikinguriEntry.MaxRows = ShikinguriResultData.ShikinGuriData.C_ZaiShikinguriOutputMeisai.Count
        ' Clears the values of every amount column on all rows, so disabled months and null
        ' amounts end up blank instead of keeping the previous period's figures.
        shtShikinguriEntry.Clear(New Range(CInt(ShikinColumn.Gaku1), 0, CInt(ShikinColumn.Gaku13), shtShikinguriEntry.MaxRows - 1, CType(1, RangeStyle)), DataTransferMode.Value)
        Dim row As CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow
        For intLoopCount As Integer = 0 To ShikinguriResultData.ShikinGuriData.C_ZaiShikinguriOutputMeisai.Count - 1
            row = CType(ShikinguriResultData.ShikinGuriData.C_ZaiShikinguriOutputMeisai(intLoopCount), CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow)
            ' Code and name go into the sheet row with the same index as the data row, and
            ' DataSave relies on that pairing.
            shtShikinguriEntry.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(CInt(ShikinColumn.Code), intLoopCount), row.ShikinGuriCode)
            shtShikinguriEntry.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(CInt(ShikinColumn.Name), intLoopCount), row.ShikinGuriName)
            ' Each month is written only when its column is enabled and the stored amount is not
            ' null, after passing through DecimalUtil.CutDecimal with bounds of plus and minus
            ' 99999999999.
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku1), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki1Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku1), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki1, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku2), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki2Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku2), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki2, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku3), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki3Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku3), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki3, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku4), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki4Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku4), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki4, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku5), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki5Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku5), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki5, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku6), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki6Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku6), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki6, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku7), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki7Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku7), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki7, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku8), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki8Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku8), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki8, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku9), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki9Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku9), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki9, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku10), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki10Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku10), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki10, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku11), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki11Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku11), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki11, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku12), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki12Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku12), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki12, 99999999999D, -99999999999D)
            End If
            If shtShikinguriEntry(CInt(ShikinColumn.Gaku13), intLoopCount).Enabled AndAlso Not row.IsShikinGuriJisseki13Null Then
                shtShikinguriEntry(CInt(ShikinColumn.Gaku13), intLoopCount).Value = DecimalUtil.CutDecimal(row.ShikinGuriJisseki13, 99999999999D, -99999999999D)
            End If
        Next

        shtShikinguriEntry.Redraw = True
    End Sub

    ''' <summary>
    ''' 保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataSave(ByVal saveKbn As Integer)
        'シート内容を取得
        Dim saveShikinGuriData As New CZaiShikinguriOutputMeisaiData
        ' Row i of ShikinguriResultData pairs with sheet row i. Every amount cell is read through
        ' NullReplace.NDec and written into that row in place.
        For intLoopCount As Integer = 0 To ShikinguriResultData.ShikinGuriData.C_ZaiShikinguriOutputMeisai.Count - 1
            Dim changeFlag As Boolean = False
            Dim row As CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow = CType(ShikinguriResultData.ShikinGuriData.C_ZaiShikinguriOutputMeisai(intLoopCount), CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow)
            row.ShikinGuriJisseki1 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku1), intLoopCount).Value)
            ' changeFlag becomes True when any of the 13 amount cells shows text. Example: a row
            ' with only Gaku3 showing 500 is sent, while a row with all 13 cells blank is left out
            ' of the save.
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku1), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki2 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku2), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku2), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki3 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku3), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku3), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki4 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku4), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku4), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki5 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku5), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku5), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki6 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku6), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku6), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki7 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku7), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku7), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki8 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku8), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku8), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki9 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku9), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku9), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki10 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku10), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku10), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki11 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku11), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku11), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki12 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku12), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku12), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If
            row.ShikinGuriJisseki13 = NullReplace.NDec(shtShikinguriEntry(CInt(ShikinColumn.Gaku13), intLoopCount).Value)
            If Not shtShikinguriEntry(CInt(ShikinColumn.Gaku13), intLoopCount).Text.Equals(String.Empty) Then
                changeFlag = True
            End If

            If changeFlag Then
                ' The row is copied by ItemArray into a new row of saveShikinGuriData, because a
                ' DataRow already belonging to one table cannot be added to another.
                Dim grow As CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow = saveShikinGuriData.C_ZaiShikinguriOutputMeisai.NewC_ZaiShikinguriOutputMeisaiRow
                grow.ItemArray = CType(row, System.Data.DataRow).ItemArray
                saveShikinGuriData.C_ZaiShikinguriOutputMeisai.AddC_ZaiShikinguriOutputMeisaiRow(grow)

            End If

        Next

        ' SERVICE層を呼び出してテーブルを更新する
        Dim saveResultData = New ZaiKbShikinguriInputResultData
        ' Only the period saveKbn and the rows with entered amounts are sent; GyoshuKbn is not set
        ' on this request.
        saveResultData.KiKbn = CStr(saveKbn)
        saveResultData.ShikinGuriData = saveShikinGuriData

        Dim service As New ServiceGateway.ZaiKbShikinguriInputBusinessLogicGW
        service.SetData(Me.UserContext, saveResultData)

    End Sub

    ''' <summary>
    ''' シート初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeSeet(Optional ByVal maxRows As Integer = 0)
        ' Prepares the sheet structure for the period in selectKiKbn. It resets the sheet, lets
        ' Tab move between cells, and sizes the sheet to the row count returned by GetData.
        shtShikinguriEntry.Redraw = False

        shtShikinguriEntry.Controller.InitSheet()
        shtShikinguriEntry.Controller.IsMoveOnTab = True
        shtShikinguriEntry.Controller.IsCellMoveOnTab = True

        Dim servise As New ServiceGateway.ZaiKbShikinguriInputBusinessLogicGW
        ShikinguriResultData = New ZaiKbShikinguriInputResultData
        ShikinguriResultData.KiKbn = CStr(selectKiKbn)
        ShikinguriResultData.GyoshuKbn = gyoshuKbn
        ShikinguriResultData = servise.GetData(Me.UserContext, ShikinguriResultData)

        'データ件数分行追加
        shtShikinguriEntry.MaxRows = ShikinguriResultData.ShikinGuriData.C_ZaiShikinguriOutputMeisai.Count

        '行の追加
        For idx As Integer = 1 To shtShikinguriEntry.MaxRows - 1
            ' Row 0 is the designed template: its values, attributes and layout are copied onto
            ' each later row, along with its height. With 5 data rows, the loop copies it into
            ' rows 1 to 4.
            Me.shtShikinguriEntry.Copy( _
                                New Range(0, 0, Me.shtShikinguriEntry.MaxColumns - 1, 0), _
                                New Position(0, idx), _
                                DataTransferMode.ValueAttributesAndLayout)
            Me.shtShikinguriEntry.Rows(idx).Height = Me.shtShikinguriEntry.Rows(0).Height
        Next idx
        shtShikinguriEntry.Redraw = True

    End Sub

    ''' <summary>
    ''' Moves focus into the sheet from the controls before and after it. From either cursor option,
    ''' Tab or Enter goes to row 0 at the leftmost column with a caption. From the confirm button,
    ''' Shift+Tab or Shift+Enter goes to the last row at the rightmost captioned column.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            If (keyData = Keys.Tab) OrElse (keyData = Keys.Enter) Then
                ' Example: if columns 2 and 3 have empty captions, the scan passes them and
                ' activates column 4. True is returned even when no column has a caption, so the
                ' key is consumed either way.
                For cnt As Integer = 0 To TsukiMax
                    If Not shtShikinguriEntry.ColumnHeaders(cnt + 2, 0).Caption.Equals(String.Empty) Then
                        shtShikinguriEntry.ActivePosition = New Position(cnt + 2, 0)
                        shtShikinguriEntry.Focus()
                        Exit For
                    End If
                Next
                Return True
            End If

        End If

        If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
            If (keyData = (Keys.Shift Or Keys.Tab)) OrElse (keyData = (Keys.Shift Or Keys.Enter)) Then
                ' The backward scan starts at cnt 12, which is column 14 (Gaku13), and stops at
                ' the first column with a caption.
                For cnt As Integer = TsukiMax To 0 Step -1
                    If Not shtShikinguriEntry.ColumnHeaders(cnt + 2, 0).Caption.Equals(String.Empty) Then
                        shtShikinguriEntry.ActivePosition = New Position(cnt + 2, shtShikinguriEntry.MaxRows - 1)
                        shtShikinguriEntry.Focus()
                        Exit For
                    End If
                Next
                Return True
            End If
        End If
        ' All other keys and controls keep the base form's handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

#End Region

End Class
