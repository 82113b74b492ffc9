' A wizard page edits the monthly profit-and-loss output settings held in the parent print-style
' form's wizard data. Load takes the data set from the parent form. PageAfterSelect copies the
' first M_ZaiOutputStyle row into the check box and option-button pairs, and keeps that row for
' later use. Before the wizard leaves the page, PageBeforeSelect runs CheckPage and then GetData,
' which writes the controls back into the same row. Load must run before PageAfterSelect, and
' PageAfterSelect must run before GetData can write anything.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class frmZaiFw2RengetsuSonnekihyoYoshikiSettei
    Inherits Framework.UI.TreePageBase2

#Region "定数定義"
    '金額種類
    Private Const KingakuShuruiJisseki As String = "0"  '実績
    Private Const KingakuShuruiYosan As String = "1"    '予算
#End Region  'End 定数定義

#Region "メンバー変数"
    ''' <summary>
    ''' This is set once in Load from the parent form's wizard result. It stays Nothing if that cast
    ''' fails.
    ''' </summary>
    Private outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' This is set only by PageAfterSelect. It stays Nothing while the table has no rows, and
    ''' GetData then writes nothing.
    ''' </summary>
    Private rowOutputStyleData As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
#End Region  'End メンバー変数

    '*******************************************************************************
    ' 機能      : ページがロードされたときの処理
    ' 
    ' 返り値    : なし
    ' 機能説明  : 
    ' 
    ' 備考      : 
    '*******************************************************************************
    Private Sub frmZaiFw2RengetsuSonnekihyoYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' DirectCast throws if the page is hosted by any other form type. The catch below then
        ' leaves outputStyleData as Nothing, so PageAfterSelect later fails and shows its own
        ' error.
        Try
            'ウィザードデータを取得
            outputStyleData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '*******************************************************************************
    ' 機能      : 当ページ選択後処理
    '
    ' 返り値    : なし
    ' 機能説明  : 
    ' 
    ' 備考      : 
    '*******************************************************************************
    Protected Overrides Sub PageAfterSelect()
        Try
            ' With an empty table, the controls keep whatever state they already had.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                ' Only the first row is shown and later updated. Any further rows are left
                ' untouched.
                rowOutputStyleData = outputStyleData.M_ZaiOutputStyle.Item(0)

                '経営分析資料出力する
                If rowOutputStyleData.KbRengetsuSonnekiOutputKbn = True Then
                    chkKbRengetsuSonnekiOutputKbn.Checked = True
                Else
                    chkKbRengetsuSonnekiOutputKbn.Checked = False
                End If
                '営業連月損益表
                If rowOutputStyleData.KbRengetsuSonnekiEigyoOutput = True Then
                    ' In the operating and manufacturing pairs, the option with suffix 0 means
                    ' output (True) and suffix 1 means no output (False). GetData reads them with
                    ' the same mapping.
                    optKbRengetsuSonnekiEigyoOutput0.Checked = True
                Else
                    optKbRengetsuSonnekiEigyoOutput1.Checked = True
                End If
                '製造連月損益表
                If rowOutputStyleData.KbRengetsuSonnekiSeizoOutput = True Then
                    optKbRengetsuSonnekiSeizoOutput0.Checked = True
                Else
                    optKbRengetsuSonnekiSeizoOutput1.Checked = True
                End If
                '出力金額種類
                If rowOutputStyleData.KbRengetsuSonnekiKingakuShurui = KingakuShuruiYosan Then
                    optKbRengetsuSonnekiKingakuShurui1.Checked = True
                Else
                    optKbRengetsuSonnekiKingakuShurui0.Checked = True
                End If
                '決算仕訳
                If rowOutputStyleData.KbRengetsuSonnekiKessanShiwakeKbn = True Then
                    ' Here the mapping is reversed: suffix 1 stands for True. GetData mirrors it,
                    ' so a round trip keeps the stored flag.
                    optKbRengetsuSonnekiKessanShiwakeKbn1.Checked = True
                Else
                    optKbRengetsuSonnekiKessanShiwakeKbn0.Checked = True
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '*******************************************************************************
    ' 機能      : 他のページへ移動する前処理
    ' 
    ' 返り値    : なし
    ' 機能説明  : 
    ' 
    ' 備考      : 
    '*******************************************************************************
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' When the check fails, the page returns True and skips saving, so the row keeps its
            ' earlier values. Otherwise it saves, and the function keeps its default False. An
            ' exception also leaves False.
            If PageCheck() = False Then
                PageBeforeSelect = True
                Exit Function
            End If

            PageSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    '*******************************************************************************
    ' 機能      : [確認]ボタンClick時の処理
    ' 
    ' 返り値    : なし
    ' 機能説明  : 
    ' 
    ' 備考      : 
    '*******************************************************************************
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the button closes the whole wizard form. Otherwise it only moves to
            ' the next page.
            If IsLastPage = True Then
                '次ページがない場合は画面を閉じる
                ParentForm.Close()
            Else
                '次ページがある場合は次ページを選択
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '*******************************************************************************
    ' 機能      : ページチェック処理
    '
    ' 返り値    : チェック結果(True:エラーなし, False:エラー発生)
    ' 機能説明  : 
    '
    ' 備考      : 
    '*******************************************************************************
    Protected Overrides Function PageCheck() As Boolean
        Return CheckPage()
    End Function

    '*******************************************************************************
    ' 機能      : ページデータの登録処理
    '
    ' 返り値    : エラーがあればTrue、なければFalse
    ' 機能説明  : 
    '
    ' 備考      : 
    '*******************************************************************************
    Protected Overrides Function PageSave() As Boolean
        ' The result is never assigned, so this always returns False.
        GetData()
    End Function

    '*******************************************************************************
    ' 機能      : ページチェック処理
    '
    ' 返り値    : チェック結果(True:エラーなし, False:エラー発生)
    ' 機能説明  : 
    '
    ' 備考      : 
    '*******************************************************************************
    Friend Function CheckPage() As Boolean

        'チェック
        '1.すべての出力をしない選択チェック
        If optKbRengetsuSonnekiEigyoOutput1.Checked = True AndAlso optKbRengetsuSonnekiSeizoOutput1.Checked = True Then
            UIUtil.ShowMessage(DirectCast(ParentForm, frmZaiFw2PrintStyleInput).UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
            Return False
        End If

        Return True
    End Function

    '*******************************************************************************
    ' 機能      : 各コントロールの値を出力様式データの行に設定する
    '
    ' 返り値    : なし
    ' 機能説明  : 
    '
    ' 備考      : 
    '*******************************************************************************
    Friend Sub GetData()
        ' If no row was loaded by PageAfterSelect, the control values are discarded.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        '出力様式データセット
        '経営分析資料出力する
        If chkKbRengetsuSonnekiOutputKbn.Checked = True Then
            rowOutputStyleData.KbRengetsuSonnekiOutputKbn = True
        Else
            rowOutputStyleData.KbRengetsuSonnekiOutputKbn = False
        End If
        '営業連月損益表
        If optKbRengetsuSonnekiEigyoOutput0.Checked = True Then
            rowOutputStyleData.KbRengetsuSonnekiEigyoOutput = True
        Else
            rowOutputStyleData.KbRengetsuSonnekiEigyoOutput = False
        End If
        '製造連月損益表
        If optKbRengetsuSonnekiSeizoOutput0.Checked = True Then
            rowOutputStyleData.KbRengetsuSonnekiSeizoOutput = True
        Else
            rowOutputStyleData.KbRengetsuSonnekiSeizoOutput = False
        End If
        '出力金額種類
        If optKbRengetsuSonnekiKingakuShurui1.Checked = True Then
            rowOutputStyleData.KbRengetsuSonnekiKingakuShurui = KingakuShuruiYosan
        Else
            rowOutputStyleData.KbRengetsuSonnekiKingakuShurui = KingakuShuruiJisseki
        End If
        '決算仕訳
        If optKbRengetsuSonnekiKessanShiwakeKbn1.Checked = True Then
            rowOutputStyleData.KbRengetsuSonnekiKessanShiwakeKbn = True
        Else
            rowOutputStyleData.KbRengetsuSonnekiKessanShiwakeKbn = False
        End If
    End Sub

End Class
