' Sets up and fills the two balance-entry grids of the department and account balance screen. One
' grid shows a single month's debit, credit and balance, and the other shows every month side by
' side. SetDrawPattern reads the input style, the period type, the input unit and the
' journal-entry start month. From these it stores a draw pattern (which columns are editable) in
' sheetDrawPattern and a data pattern (which figures to load) in sheetDataPattern. It empties the
' visible grid through ClearSheet before it locks or unlocks any columns. DrawKamokuZandakaTsuki
' and DrawKamokuZandakaRengetsu then rebuild the rows from cKamokuZandakaData according to
' sheetDataPattern, so both depend on SetDrawPattern having set it first.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Pane
Imports GrapeCity.Win.ElTabelle.Controls

Imports Jalnorex.Ixvorio.Framework.Common.Message
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.FwFunc
Imports Jalnorex.Ixvorio.Framework.Data.FwConst
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.MessageUtility
Imports Jalnorex.Ixvorio.Framework.UI.Util
Imports Jalnorex.Ixvorio.Framework.UI.TableLogic

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Const
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.MessageUtility
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.WasowTheme.Theme
Imports Jalnorex.Ixvorio.Framework.UI.WasowTheme.WasorTheme
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Attribute

Partial Public Class frmZaiBmZandakaInput
    Inherits frmZaiFwFormBase

#Region " 定数、変数 "

    '画面上で、行列選択が設定されているか否かの設定を保持する変数
    'シートのデータ設定を保持する変数
    'メソッド引数用

#End Region

#Region " コントロール "

#End Region

#Region " 部門科目残高入力"

    ''' <summary>
    ''' 画面上で、行列選択が設定されているか否かの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDrawPattern()
        '期区分を取得
        Dim nKiKbn As Integer = DirectCast(CType(Me.cboKiKbn.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)

        '画面の初期化処理
        Call ClearSheet()

        '仕訳入力開始月の取得
        Dim nShiwakeInputKaishiTsuki As Integer = CInt(Me.lblShiwakeInputKaishiTsuki.Text)

        '開催月は「入力の仕方」設定に関係なく、変更可能
        Dim nTsukisu As Integer
        ' nTsukisu stays 0 when the search loop below finds no entry matching the start month. It
        ' is only assigned in the half-year, later-year, non-settlement-month branch.
        Dim nTsukisuCount As Integer

        '-----------------------------------------------------------------------------------------------------------------------------------
        '入力の仕方が期末修正の場合
        If Me.optInputStyle0.Checked Then

            '開催月ラベル、及び仕訳入力単位枠を表示
            Me.uclKeikaTsuki.Enabled = True
            ' Year-end correction mode produces draw patterns 1 to 3 and always data pattern 3,
            ' which loads the displayed month's figures; monthly correction mode produces patterns
            ' 4 to 6. The input-unit panel is enabled here but is disabled again wherever pattern
            ' 3 is chosen.
            Me.lblKeikaTsukiTanni.Enabled = True
            Me.pnlInputTanni.Enabled = True

            '期区分が半期の場合
            If nKiKbn.Equals(1) Then
                '遡年度の場合
                If tsukisuData.C_ZaiTsukisu(0).Tsuki.Equals(nShiwakeInputKaishiTsuki) Then
                    '決算月
                    If CInt(Me.uclKeikaTsuki.Value) = KessanTsuki Then
                        ' optInputTanni0 selects draw pattern 2, where debit and credit are
                        ' editable and the balance is locked. The other unit selects pattern 1,
                        ' where only the balance is editable. The same pair recurs in every
                        ' editable branch of this mode.
                        If Me.optInputTanni0.Checked Then
                            sheetDrawPattern = 2
                            sheetDataPattern = 3
                        Else
                            sheetDrawPattern = 1
                            sheetDataPattern = 3
                        End If
                    Else
                        '開催月のシートのみを表示/編集可能
                        sheetDrawPattern = 3
                        sheetDataPattern = 3
                        ' Pattern 3 locks every amount column, so the input-unit choice has no
                        ' effect and its panel is disabled. This case arises for a half-year
                        ' period whose first month entry is the start month, when the displayed
                        ' month is not KessanTsuki.
                        Me.pnlInputTanni.Enabled = False
                    End If
                    '仕訳入力開始月よりも後年度の場合
                Else
                    '決算月
                    If CInt(Me.uclKeikaTsuki.Value) = KessanTsuki Then
                        If Me.optInputTanni0.Checked Then
                            sheetDrawPattern = 2
                            sheetDataPattern = 3
                        Else
                            sheetDrawPattern = 1
                            sheetDataPattern = 3
                        End If
                    Else
                        ' Scans entries 0 through 12 of tsukisuData for the one whose Tsuki equals
                        ' the start month and takes its Tsukisu. The loop stops at the first
                        ' match.
                        For nTsukisuCount = 0 To 12
                            If tsukisuData.C_ZaiTsukisu(nTsukisuCount).Tsuki.Equals(nShiwakeInputKaishiTsuki) Then
                                nTsukisu = tsukisuData.C_ZaiTsukisu(nTsukisuCount).Tsukisu
                                Exit For
                            End If
                        Next

                        '仕訳入力開始月に設定されている月数が決算月であるか、
                        '表示月の月数が仕訳入力開始月の月数より前である場合
                        If nTsukisu = KessanTsuki OrElse GetTsukisu(Me.uclKeikaTsuki.Value) < nTsukisu Then
                            ' Example: if the start month's Tsukisu is 7 and the displayed month's
                            ' Tsukisu is 4, then 4 < 7 and the month stays editable. A displayed
                            ' Tsukisu of 7 or more falls to pattern 3, unless the start month's
                            ' Tsukisu equals KessanTsuki.
                            If Me.optInputTanni0.Checked Then
                                sheetDrawPattern = 2
                                sheetDataPattern = 3
                            Else
                                sheetDrawPattern = 1
                                sheetDataPattern = 3
                            End If

                        Else
                            '開催月のシートのみを表示/編集可能
                            sheetDrawPattern = 3
                            sheetDataPattern = 3
                            Me.pnlInputTanni.Enabled = False
                        End If
                    End If

                End If

            Else
                '期区分が通期の場合
                If Me.optInputTanni0.Checked Then
                    ' For a full-year period the displayed month never forces pattern 3; only the
                    ' input unit decides between patterns 2 and 1.
                    sheetDrawPattern = 2
                    sheetDataPattern = 3

                Else
                    sheetDrawPattern = 1
                    sheetDataPattern = 3
                End If

            End If

            '入力の仕方が月別修正の場合
        Else
            '期区分が半期の場合
            If nKiKbn.Equals(1) Then
                '遡年度の場合
                If tsukisuData.C_ZaiTsukisu(0).Tsuki.Equals(nShiwakeInputKaishiTsuki) Then
                    ' Monthly mode, half-year period, first entry equal to the start month: draw
                    ' pattern 4. optInputTanni0 gives data pattern 1, which loads HasseiGaku
                    ' amounts; the other unit gives data pattern 2, which loads Zandaka balances.
                    sheetDrawPattern = 4
                    If Me.optInputTanni0.Checked Then
                        sheetDataPattern = 1
                    Else
                        sheetDataPattern = 2
                    End If

                Else
                    ' Half-year period with a later start month: draw pattern 5, with data pattern
                    ' 3 (HasseiGaku) or 4 (Zandaka). Patterns 4 and 5 lock the month columns by
                    ' the same rule below.
                    sheetDrawPattern = 5
                    If Me.optInputTanni0.Checked Then
                        sheetDataPattern = 3
                    Else
                        sheetDataPattern = 4
                    End If

                End If
            Else
                '期区分が通期の場合
                sheetDrawPattern = 6
                ' Full-year monthly mode uses draw pattern 6, which leaves every month column
                ' editable, with the same data-pattern choice as the half-year later-year case.
                If Me.optInputTanni0.Checked Then
                    sheetDataPattern = 3

                Else
                    sheetDataPattern = 4
                End If

            End If
        End If

        ' Draw patterns 1 to 3 are applied only in the monthly-detail grid and 4 to 6 only in the
        ' consecutive-month grid. A pattern that does not belong to the visible grid changes no
        ' column.
        Dim bIsK As Boolean
        Dim nCount As Integer
        Dim nTaishouTsukiShiwakeInputKaishi As Integer
        Dim nTaishouTsuki As Integer

        '部門科目_月別タブのシート制御
        If Me.dgdBumonKamokuZandakaTsuki.Visible = True Then
            ' Redraw is switched off while column properties change and switched back on at the
            ' end of the branch, so the grid repaints once.
            Me.shtBumonKamokuZandakaTsuki.Redraw = False

            'テンプレート消去
            Me.shtBumonKamokuZandakaTsuki.Rows(0).Hidden = True
            ' Row 0 is the template that DrawKamokuZandakaTsuki copies into every data row. It
            ' stays hidden until that method shows it again.
            Me.shtBumonKamokuZandakaTsuki.Controller.InitCell()
            If sheetDrawPattern = 1 Then
                '月別（金額のみ編集可能）
                With Me.shtBumonKamokuZandakaTsuki.Columns(2)
                    ' Columns 2, 3 and 4 receive the debit amount, credit amount and balance
                    ' written by DrawKamokuZandakaTsuki. A locked column pairs CanActivate False
                    ' with readOnlyColor, and an editable one pairs CanActivate True with
                    ' inputColor.
                    .CanActivate = False
                    .Lock = True
                    .BackColor = Me.readOnlyColor
                End With
                With Me.shtBumonKamokuZandakaTsuki.Columns(3)
                    .CanActivate = False
                    .Lock = True
                    .BackColor = Me.readOnlyColor
                End With
                With Me.shtBumonKamokuZandakaTsuki.Columns(4)
                    .CanActivate = True
                    .Lock = False
                    .BackColor = Me.inputColor
                End With


            ElseIf sheetDrawPattern = 2 Then
                '金額単位
                With Me.shtBumonKamokuZandakaTsuki.Columns(2)
                    .CanActivate = True
                    .Lock = False
                    .BackColor = Me.inputColor
                End With
                With Me.shtBumonKamokuZandakaTsuki.Columns(3)
                    .CanActivate = True
                    .Lock = False
                    .BackColor = Me.inputColor
                End With
                With Me.shtBumonKamokuZandakaTsuki.Columns(4)
                    .CanActivate = False
                    .Lock = True
                    .BackColor = Me.readOnlyColor
                End With

            ElseIf sheetDrawPattern = 3 Then
                '金額単位
                With Me.shtBumonKamokuZandakaTsuki.Columns(2)
                    .CanActivate = False
                    .Lock = True
                    .BackColor = Me.readOnlyColor
                End With
                With Me.shtBumonKamokuZandakaTsuki.Columns(3)
                    .CanActivate = False
                    .Lock = True
                    .BackColor = Me.readOnlyColor
                End With
                With Me.shtBumonKamokuZandakaTsuki.Columns(4)
                    ' In pattern 3 the balance column can still take the cursor but stays locked,
                    ' so no amount in this grid is editable.
                    .CanActivate = True
                    .Lock = True
                    .BackColor = Me.readOnlyColor
                End With

            End If
            Me.shtBumonKamokuZandakaTsuki.Redraw = True


            '部門科目_連月タブのシート制御
        ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible = True Then
            Me.shtBumonKamokuZandakaRengetsu.Redraw = False

            'テンプレート消去
            Me.shtBumonKamokuZandakaRengetsu.Rows(0).Hidden = True
            Me.shtBumonKamokuZandakaRengetsu.Controller.InitCell()

            '決算月は常に編集可能
            Me.shtBumonKamokuZandakaRengetsu.Columns(14).BackColor = Me.inputColor

            ' Column 14 holds the thirteenth-period value loaded from NHasseiGaku13 or NZandaka13.
            ' Only its colour is set above; its lock state is left as it was.
            If sheetDrawPattern = 4 OrElse sheetDrawPattern = 5 Then

                ' nCount indexes tsukisuData in step with the column, so column 2 pairs with entry
                ' 0, column 3 with entry 1, and so on. bIsK starts True, so columns before the
                ' start month are editable.
                nCount = 0
                bIsK = True
                For nTaishouTsukiShiwakeInputKaishi = 2 To KessanTsuki
                    ' When the entry equal to the start month is reached, that column and every
                    ' later one are locked. Example: if entry 3 is the start month, columns 2 to 4
                    ' stay editable, and columns 5 to KessanTsuki are locked and coloured
                    ' read-only.
                    If tsukisuData.C_ZaiTsukisu(nCount).Tsuki.Equals(nShiwakeInputKaishiTsuki) Then
                        '仕訳入力開始月以降は入力不可にする
                        bIsK = False
                    End If

                    ' Disabled columns keep their lock state, get the system control colour and
                    ' cannot be activated. Enabled columns can always be activated, even when they
                    ' are locked.
                    If Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsukiShiwakeInputKaishi).Enabled Then


                        Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsukiShiwakeInputKaishi).Lock = Not bIsK
                        Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsukiShiwakeInputKaishi).BackColor = If(bIsK, Me.inputColor, Me.readOnlyColor)
                        Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsukiShiwakeInputKaishi).CanActivate = True

                    Else
                        Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsukiShiwakeInputKaishi).BackColor = System.Drawing.SystemColors.Control
                        Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsukiShiwakeInputKaishi).CanActivate = False
                    End If

                    ' nCount advances for disabled columns too, so the pairing of column and month
                    ' entry never shifts.
                    nCount += 1
                Next
            ElseIf sheetDrawPattern = 6 Then
                '全ての月で編集可能
                For nTaishouTsuki = 2 To KessanTsuki
                    ' Pattern 6 unlocks and recolors every month; CanActivate is not touched here.
                    Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsuki).Lock = False
                    Me.shtBumonKamokuZandakaRengetsu.Columns(nTaishouTsuki).BackColor = Me.inputColor

                Next
            End If

            Me.shtBumonKamokuZandakaRengetsu.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' 部門科目残高(月別)の描画を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawKamokuZandakaTsuki()
        ' With no displayed month chosen, nothing is drawn and the grid is left as it was.
        If Me.uclKeikaTsuki.Value Is Nothing Then
            Exit Sub
        End If

        ' Redraw stays off until every row has been copied and filled, so the grid repaints once
        ' at the end.
        Me.shtBumonKamokuZandakaTsuki.Redraw = False

        '表示モード:編集モード(解除)
        Me.shtBumonKamokuZandakaTsuki.ViewMode = ViewMode.Normal

        Me.dgdBumonKamokuZandakaTsuki.ProcessTabKey = True
        '使用可 
        Me.dgdBumonKamokuZandakaTsuki.Enabled = True	'InputUp・ VoucherUp～共通 金額単位と月別明細の切り替え時にタブキーや矢印キーによる移動が機能しないことの修正対応

        '行の表示
        Me.shtBumonKamokuZandakaTsuki.Rows(0).Hidden = False
        'データ数で行数を設定
        Me.shtBumonKamokuZandakaTsuki.MaxRows = Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count

        'フォーカス設定のため
        Me.shtBumonKamokuZandakaTsuki.Clear(New Range(0, 0, Me.shtBumonKamokuZandakaTsuki.MaxColumns - 1, Me.shtBumonKamokuZandakaTsuki.MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))

        '仮初期表示
        Me.shtBumonKamokuZandakaTsuki.Controller.InitSheet()

        ' After InitSheet prepares row 0, it is copied into each remaining row, so every account
        ' row starts from the template before values are written.
        For nCount As Integer = 1 To Me.shtBumonKamokuZandakaTsuki.MaxRows - 1
            Me.shtBumonKamokuZandakaTsuki.Copy(New Range(0, 0, Me.shtBumonKamokuZandakaTsuki.MaxColumns - 1, 0), New Position(0, nCount), CType(2, DataTransferMode))
        Next


        'データをシートにコピー
        For nCount As Integer = 0 To Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1
            ' Grid rows follow the order of C_ZaiBumonZandaka one-to-one, so grid row n always
            ' shows data row n.
            Dim dR As CZaiBumonZandakaData.C_ZaiBumonZandakaRow = Me.cKamokuZandakaData.C_ZaiBumonZandaka(nCount)

            'コードセット
            Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(0, nCount), dR.KamokuCode, False, False, "オーバーフローが発生しました。")
            '科目名称
            Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(1, nCount), dR.KamokuHyojiName, False, False, "オーバーフローが発生しました。")

            'パターン判定の上なら借方、貸方、残高セット
            If Me.sheetDataPattern = 1 Then
            ElseIf Me.sheetDataPattern = 2 Then
                ' Data pattern 2 reads the month before the start month. Because the subtraction
                ' runs before the string join, shiwakeInputKaishiTsukisu 4 reads
                ' KarikataHasseiGaku3, KashikataHasseiGaku3 and Zandaka3. Columns 5 to 7 receive
                ' the same values as columns 2 to 4. Data pattern 1 writes only the code and the
                ' name.
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(2, nCount), dR.Item("KarikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(5, nCount), dR.Item("KarikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")

                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(3, nCount), dR.Item("KashikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(6, nCount), dR.Item("KashikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")

                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(4, nCount), dR.Item("Zandaka" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(7, nCount), dR.Item("Zandaka" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")

            ElseIf Me.sheetDataPattern = 3 Then
                ' Data pattern 3 reads the displayed month instead. If GetTsukisu returns 6, the
                ' fields are KarikataHasseiGaku6, KashikataHasseiGaku6 and Zandaka6, again written
                ' to both column groups.
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(2, nCount), dR.Item("KarikataHasseiGaku" & GetTsukisu(Me.uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(5, nCount), dR.Item("KarikataHasseiGaku" & GetTsukisu(Me.uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")

                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(3, nCount), dR.Item("KashikataHasseiGaku" & GetTsukisu(Me.uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(6, nCount), dR.Item("KashikataHasseiGaku" & GetTsukisu(Me.uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")

                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(4, nCount), dR.Item("Zandaka" & GetTsukisu(Me.uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                Me.shtBumonKamokuZandakaTsuki.SetDBValue(New Position(7, nCount), dR.Item("Zandaka" & GetTsukisu(Me.uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
            End If
        Next

        'フォーカス移動設定
        Me.shtBumonKamokuZandakaTsuki.Controller.IsFocusMoveOnEnter = Me.sheetDataPattern = 3	'InputUp・ VoucherUp～共通 金額単位と月別明細の切り替え時にタブキーや矢印キーによる移動が機能しないことの修正対応

        '描画を行う
        Me.shtBumonKamokuZandakaTsuki.Redraw = True

        'コンボボックスを使用可にする。（シートの再描画と同時に使用不可になるため）
        Me.uclAtamadashiKamokuCode.Enabled = True	'InputUp・ VoucherUp～共通 金額単位と月別明細の切り替え時にタブキーや矢印キーによる移動が機能しないことの修正対応
    End Sub

    ''' <summary>
    ''' 部門科目残高(連月)の描画を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawKamokuZandakaRengetsu()
        ' Unlike the single-month draw, this method does not check for a displayed month and does
        ' not enable the grid container.
        Me.shtBumonKamokuZandakaRengetsu.Redraw = False

        '表示モード:編集モード(解除)
        Me.shtBumonKamokuZandakaRengetsu.ViewMode = ViewMode.Normal

        '行の表示
        Me.shtBumonKamokuZandakaRengetsu.Rows(0).Hidden = False
        'データ数で行数を設定
        Me.shtBumonKamokuZandakaRengetsu.MaxRows = Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count

        'フォーカス設定のため
        Me.shtBumonKamokuZandakaRengetsu.Clear(New Range(0, 0, Me.shtBumonKamokuZandakaRengetsu.MaxColumns - 1, Me.shtBumonKamokuZandakaRengetsu.MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))

        '旧金額単位データ退避用配列をクリア
        ReDim Me.rengetsuKishuZandakaTaihi(Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1)
        ' Each backup array is re-sized to the current row count, which discards earlier contents.
        ' The month array holds 12 slots per row (first index 0 to 11), and the settlement-month
        ' array holds one slot per row.
        ReDim Me.rengetsuDataTaihi(11, Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1)
        ReDim Me.rengetsuKessanTsukiTaihi(Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1)

        '仮初期表示
        Me.shtBumonKamokuZandakaRengetsu.Controller.InitSheet()

        ' The template row is copied into every other row before the data loop, as in the
        ' single-month grid.
        For nCount As Integer = 1 To Me.shtBumonKamokuZandakaRengetsu.MaxRows - 1
            Me.shtBumonKamokuZandakaRengetsu.Copy(New Range(0, 0, Me.shtBumonKamokuZandakaRengetsu.MaxColumns - 1, 0), New Position(0, nCount), CType(2, DataTransferMode))
        Next

        'データをシートにコピー
        For nCount As Integer = 0 To Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1
            Dim dR As CZaiBumonZandakaData.C_ZaiBumonZandakaRow = Me.cKamokuZandakaData.C_ZaiBumonZandaka(nCount)

            'コードセット
            Me.shtBumonKamokuZandakaRengetsu.SetDBValue(New Position(0, nCount), dR.KamokuCode, False, False, "オーバーフローが発生しました。")
            '科目名称
            Me.shtBumonKamokuZandakaRengetsu.SetDBValue(New Position(1, nCount), dR.KamokuHyojiName, False, False, "オーバーフローが発生しました。")

            'パターン判定の上なら発生額または残高セット
            If Me.sheetDataPattern = 1 OrElse Me.sheetDataPattern = 3 Then
                ' Month k (0 to 11) maps to column 2+k and to field HasseiGaku(k+1); for example,
                ' k = 0 writes HasseiGaku1 into column 2. Disabled month columns are skipped, and
                ' their backup slots stay empty.
                For nCountTukisu As Integer = 0 To 11
                    If Me.shtBumonKamokuZandakaRengetsu.Columns(2 + nCountTukisu).Enabled Then
                        Me.shtBumonKamokuZandakaRengetsu.SetDBValue(New Position(2 + nCountTukisu, nCount), dR.Item("HasseiGaku" & nCountTukisu + 1), False, False, "オーバーフローが発生しました。")
                        ' The backup array receives the same value as the cell, indexed by month
                        ' and then by row.
                        Me.rengetsuDataTaihi(nCountTukisu, nCount) = dR.Item("HasseiGaku" & nCountTukisu + 1)
                    End If
                Next

                ' Column 14 and its backup are filled for every row, whether or not the column is
                ' enabled.
                Me.shtBumonKamokuZandakaRengetsu.SetDBValue(New Position(14, nCount), dR.NHasseiGaku13, False, False, "オーバーフローが発生しました。")
                Me.rengetsuKessanTsukiTaihi(nCount) = dR.NHasseiGaku13

            ElseIf Me.sheetDataPattern = 2 OrElse Me.sheetDataPattern = 4 Then
                ' Data patterns 2 and 4 load balances, Zandaka1 to Zandaka12 and NZandaka13,
                ' through the same column mapping.
                For nCountTukisu As Integer = 0 To 11
                    If Me.shtBumonKamokuZandakaRengetsu.Columns(2 + nCountTukisu).Enabled Then
                        Me.shtBumonKamokuZandakaRengetsu.SetDBValue(New Position(2 + nCountTukisu, nCount), dR.Item("Zandaka" & nCountTukisu + 1), False, False, "オーバーフローが発生しました。")
                        Me.rengetsuDataTaihi(nCountTukisu, nCount) = dR.Item("Zandaka" & nCountTukisu + 1)
                    End If
                Next

                Me.shtBumonKamokuZandakaRengetsu.SetDBValue(New Position(14, nCount), dR.NZandaka13, False, False, "オーバーフローが発生しました。")
                Me.rengetsuKessanTsukiTaihi(nCount) = dR.NZandaka13
            End If
        Next

        ' Scrolls so the first month column sits at the top left after the rebuild.
        Me.shtBumonKamokuZandakaRengetsu.TopLeft = New Position(2, 0)

        '描画を行う
        Me.shtBumonKamokuZandakaRengetsu.Redraw = True

        'コンボボックスを使用可にする。（シートの再描画と同時に使用不可になるため）
        Me.uclAtamadashiKamokuCode.Enabled = True
    End Sub

    ''' <summary>
    ''' 画面の初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSheet()
        ' Shrinks the visible grid to its single template row, blanks it and hides it. The kamoku
        ' code combo box below is disabled in every case, even when neither grid is visible.
        If Me.dgdBumonKamokuZandakaTsuki.Visible = True Then
            Me.shtBumonKamokuZandakaTsuki.Redraw = False

            ' MaxRows is set to 1 before the Clear call, so the cleared range covers only the
            ' template row.
            Me.shtBumonKamokuZandakaTsuki.MaxRows = 1
            Me.shtBumonKamokuZandakaTsuki.Clear(New Range(0, 0, Me.shtBumonKamokuZandakaTsuki.MaxColumns - 1, Me.shtBumonKamokuZandakaTsuki.MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))

            Me.shtBumonKamokuZandakaTsuki.Rows(0).Hidden = True

            '使用不可
            Me.dgdBumonKamokuZandakaTsuki.Enabled = False	'InputUp・ VoucherUp～共通 金額単位と月別明細の切り替え時にタブキーや矢印キーによる移動が機能しないことの修正対応

            Me.shtBumonKamokuZandakaTsuki.Redraw = True
        ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible = True Then
            Me.shtBumonKamokuZandakaRengetsu.Redraw = False

            ' The consecutive-month grid is emptied the same way, but its container is not
            ' disabled, and its row is hidden after redrawing resumes.
            Me.shtBumonKamokuZandakaRengetsu.MaxRows = 1
            Me.shtBumonKamokuZandakaRengetsu.Clear(New Range(0, 0, Me.shtBumonKamokuZandakaRengetsu.MaxColumns - 1, Me.shtBumonKamokuZandakaRengetsu.MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))

            Me.shtBumonKamokuZandakaRengetsu.Redraw = True
            Me.shtBumonKamokuZandakaRengetsu.Rows(0).Hidden = True
        End If
        '使用不可
        Me.uclAtamadashiKamokuCode.Enabled = False
    End Sub

#End Region

End Class
