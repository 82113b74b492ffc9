' An input screen for the common-cost department list, built on the allocation-summary input form.
' SetGamenBasicInfo gives the base form the sheet title and settlement division code "1".
' GetPrintShijiFromType names the output form to open from the list sheet. The F8 handler deletes
' the selected department row in a fixed order: confirm with the user, check whether the
' department is in use, mark the dataset row deleted, remove the row from both the view and the
' grid, pad the grid back to 22 rows, reselect a row, refresh the allocation-summary sheet and set
' the update flag.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle


Public Class frmZaiBmHaifusakiInput
    Inherits frmZaiBmHaifuShukeiInput

#Region "画面の内部処理"

#Region "フォームの基本動作"

#End Region

#End Region

#Region "抽象メソッド定義"

#End Region

#Region "各種コントロールイベント処理"

#Region "ファンクションコントロールのイベント処理"

#End Region

#End Region

#Region "汎用処理"

#Region "Public用処理"

#End Region

#Region "Protected用処理"

    ''' <summary>
    ''' 画面基本情報設定を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub SetGamenBasicInfo()
        'シート名
        BumonInfoSheetName = "共通費部門一覧表"

        '共通費精算先部門区分
        KyotsuhiShukeisakiBumonKbn = "1"
    End Sub

    ''' <summary>
    ''' 部門一覧シートから移動する画面を取得します。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function GetPrintShijiFromType() As System.Type
        ' Ties this input screen to the output form, whose F9 prints the department allocation
        ' list.
        Return GetType(frmZaiBmHaifusakiOutput)
    End Function

#End Region

#Region "Private用処理"

#Region "イベント処理用処理"
    ''' <summary>
    ''' 行削除キーイベントの処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            If uclBaseFunction.F8Enabled = True Then
                Dim line As Integer
                ' The flag is raised for the whole deletion and is lowered on both the normal path
                ' and the error path.
                isFuncKeyDown = True
                '描画を止める(削除したときには描画が行われなく表示が乱れるのを防ぐ)
                dgdBumonInfo.Redraw = False

                ' Nothing is changed unless the user answers Yes; answering No only resets the
                ' flag and redraw.
                If Windows.Forms.DialogResult.Yes = UIUtil.ShowMessage(UserContext, "Zai_Con_Delete") Then
                    '添付削除の時に必要な部門ID情報
                    Dim cmmZaiKomonBumonIDData As M_CmmZaiKomonsakiBumonInfoRow
                    '部門内部IDチェックのため、削除対象の部門内部IDを取得
                    Dim haifusakiBumonNaibuID As String = dgdBumonInfo(dgdBumonInfo.ActivePosition.MRow, 0, 0).Text
                    ' The result stays empty when the row has no ID, so blank rows skip the usage
                    ' check and go straight to deletion.
                    Dim result As String = String.Empty
                    '初期無し行の場合メッセージは返さないため入力されているかチェック後行う
                    If haifusakiBumonNaibuID IsNot Nothing AndAlso haifusakiBumonNaibuID.Equals(String.Empty) = False Then
                        '削除前に使用チェック
                        cmmZaiKomonBumonIDData = CType(BumonView.Item(dgdBumonInfo.ActivePosition.MRow), M_CmmZaiKomonsakiBumonInfoRow)
                        Dim cmmDeleteLogic As ZaiFw2DeleteCheckLogicGW
                        Try
                            cmmDeleteLogic = New ZaiFw2DeleteCheckLogicGW()
                            ' A non-empty return value is used as a message ID: it is shown to the
                            ' user and stops the deletion.
                            result = cmmDeleteLogic.CheckBumonShiyoUmu(UserContext, cmmZaiKomonBumonIDData.BumonNaibuID, True)
                        Finally
                            cmmDeleteLogic = Nothing
                        End Try
                    End If
                    '使用有りのチェックが無ければ削除処理行う
                    If String.Empty.Equals(result) Then
                        line = dgdBumonInfo.ActivePosition.MRow

                        Dim bumoninfoResult As M_CmmZaiKomonsakiBumonInfoRow

                        bumoninfoResult = CType(BumonView(line), M_CmmZaiKomonsakiBumonInfoRow)


                        ' A row that exists only in the view is first added to the table, so that
                        ' the delete below is recorded in the dataset.
                        If DataRowState.Detached.Equals(bumoninfoResult.RowState) Then

                            ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(bumoninfoResult)

                        End If

                        ' AcceptChanges makes the row Unchanged, so Delete marks it Deleted and
                        ' leaves it in the table; an Added row would instead be dropped from the
                        ' table.
                        bumoninfoResult.AcceptChanges()
                        bumoninfoResult.Delete()
                        ' The view and the grid lose the same index, which keeps their positions
                        ' aligned.
                        BumonView.RemoveAt(line)
                        dgdBumonInfo.Controller.DeleteLine(line)
                        '部門一覧シートの行数が22行より少なければ
                        If dgdBumonInfo.MaxMRows < 22 Then
                            '最大行数に満たない場合追加(行を減らしたため)
                            dgdBumonInfo.Controller.AddLine()
                            ' Example: a 22-row grid drops to 21 rows, so one blank grid line is
                            ' appended and a matching empty view row is inserted at index 21.
                            InsertBumonViewEmptyRow(dgdBumonInfo.MaxMRows - 1)
                        End If
                        '削除した行(下に行が無い場合削除を行った前の行を選択する)
                        Dim lineIdx As Integer = line
                        ' Example: with 30 rows, deleting row 29 leaves 29 rows (29 ≤ 29), so row
                        ' 28 is selected instead.
                        If dgdBumonInfo.MaxMRows <= line Then
                            '削除したのが最終行の場合1つ上の行を選択する
                            lineIdx = dgdBumonInfo.MaxMRows - 1
                        End If
                        dgdBumonInfo.ActivePosition = New MPosition(lineIdx, 0, 0)
                        '配賦集計シートを再表示する。
                        SetDataHaifuShukeiSheet()

                        '空行削除時は変更なし
                        If haifusakiBumonNaibuID IsNot Nothing AndAlso haifusakiBumonNaibuID.Equals(String.Empty) = False Then
                            '変更ありに
                            isUpdate = True
                        End If
                    Else
                        '削除できないエラーが発生したメッセージを出力
                        UIUtil.ShowMessage(Me.UserContext, result)
                    End If

                End If
                isFuncKeyDown = False
            End If
            ' Redraw is turned back on whether or not F8 was enabled or the user confirmed.
            dgdBumonInfo.Redraw = True
        Catch ex As Exception
            ' The catch block restores redraw and the flag, so an error does not leave the grid
            ' frozen.
            dgdBumonInfo.Redraw = True
            isFuncKeyDown = False
            UIUtil.ShowErrorMessage("明細行の削除処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

#End Region

#Region "その他の処理"

#End Region
End Class
