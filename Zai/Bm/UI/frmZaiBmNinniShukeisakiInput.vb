' Adapts the inherited distribution/aggregation input screen: it sets BumonInfoSheetName and
' KyotsuhiShukeisakiBumonKbn ("2"), sends printing to frmZaiBmNinniShukeisakiOutput, and handles
' F8 with its own row deletion. That deletion keeps three things in step: the ElTabelle grid
' dgdBumonInfo, the BumonView list behind it, and the department table in ResultData, where a
' removed row stays in the Deleted state.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 集計先入力
''' </summary>
''' <remarks></remarks>
Public Class frmZaiBmNinniShukeisakiInput
    Inherits Jalnorex.Ixvorio.Zai.Bm.UI.frmZaiBmHaifuShukeiInput

#Region "変数定義"
    ''' <summary>
    ''' 画面基本情報の設定
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub SetGamenBasicInfo()
        '集計対象部門一覧表情報を設定する
        BumonInfoSheetName = "集計先部門一覧表"
        KyotsuhiShukeisakiBumonKbn = "2"
    End Sub
#End Region

#Region "印刷指示画面呼び出し"
    ''' <summary>
    ''' 印刷指示画面呼び出し用
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function GetPrintShijiFromType() As System.Type
        '印刷指示画面取得
        Return GetType(frmZaiBmNinniShukeisakiOutput)
    End Function
#End Region

#Region "F8キー"
    ''' <summary>
    ''' F8キーが折られたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overloads Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' F8キーDOWN
            If uclBaseFunction.F8Enabled = True Then
                ' Stays True while the key is being handled and is reset on every exit path,
                ' including No and the error branch.
                isFuncKeyDown = True

                Dim msgResult As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete")
                If msgResult = Windows.Forms.DialogResult.Yes Then
                    ' マルチロウシートの再表示を無効にする
                    Me.dgdBumonInfo.Redraw = False
                    '行削除
                    Dim mpBumonInfo As GrapeCity.Win.ElTabelle.MPosition = Me.dgdBumonInfo.ActivePosition
                    Dim row As Integer = mpBumonInfo.MRow
                    Dim currentRow As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                    currentRow = CType(BumonView.Item(row), Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

                    ' A row never added to a table is first attached to ResultData's department
                    ' table, so the deletion below is recorded there.
                    If currentRow.RowState = DataRowState.Detached Then
                        ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(currentRow)
                    End If
                    ' AcceptChanges makes the row Unchanged, so Delete marks it Deleted and keeps
                    ' it in the table instead of dropping a new Added row outright.
                    currentRow.AcceptChanges()
                    currentRow.Delete()

                    '削除の場合（空行も含めて、特に行数の制限はない）
                    BumonView.RemoveAt(row)
                    dgdBumonInfo.Controller.DeleteLine(row)
                    ' Below 22 lines, one empty grid line and a matching empty view row are
                    ' appended: a 22-line sheet drops to 21 and is refilled to 22, while a 30-line
                    ' sheet shrinks to 29.
                    If dgdBumonInfo.MaxMRows < 22 Then
                        dgdBumonInfo.Controller.AddLine()
                        InsertBumonViewEmptyRow(dgdBumonInfo.MaxMRows - 1)
                    End If

                    '削除により行数が減った時の対応
                    Dim tempRow As Integer = row
                    ' Deleting row 29 of a 30-line sheet leaves 29 lines, so focus moves to row
                    ' 28.
                    If dgdBumonInfo.MaxMRows <= row Then
                        tempRow = dgdBumonInfo.MaxMRows - 1
                    End If
                    Me.dgdBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(tempRow, 0, 0)

                    ' 集計部門欄を再表示する
                    SetDataHaifuShukeiSheet()
                    ' マルチロウシートの再表示を有効にする
                    Me.dgdBumonInfo.Redraw = True

                End If
                isFuncKeyDown = False
            End If
        Catch ex As Exception
            ' An exception skips the resets above, so Redraw and the flag are restored here to
            ' keep the sheet from staying frozen.
            Me.dgdBumonInfo.Redraw = True
            isFuncKeyDown = False
            UIUtil.ShowErrorMessage("明細行の削除処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

End Class
