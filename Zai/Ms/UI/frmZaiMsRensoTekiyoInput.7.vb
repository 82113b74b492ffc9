' Edits the grid of suggested descriptions for one account: each row holds a description, its
' reading, a tax category, a tax rate, an input category, a billing category and a special-case
' name. SetKbn turns stored codes into the text shown in the grid, and GetKbn turns that text back
' into codes. IsAllCheck validates the rows in three passes and stops at the first error, leaving
' the cursor on the bad cell. GetData, called from PageSave, rebuilds this account's rows in
' tekiyoRensoData from the grid and carries stored use counts over by position. The shared flags
' isNoLeaveCell, isUpdate and isKazeiKbnGuideDisplay are set and cleared around cell moves and
' saves so the handlers stay in step.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports System.Collections.ObjectModel

Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits TreePageBase2

#Region " コントロール "

#End Region

#Region " メンバ変数 "

    '借受消費税科目内部ID
    '借払消費税科目内部ID

#Region "必須入力チェック用変数"
#End Region

    '2016/07/25 追加 インボイス対応start
    '2016/07/25 追加 インボイス対応end

    '2020/05/01 インボイス対応  追加 start---------------------------------------------------------
    '2020/05/01 インボイス対応  追加 End-----------------------------------------------------------

#End Region

#Region " プライベートメソッド "

    ''' <summary>
    ''' 税率区分・入力区分・請求区分の名称を設定する
    ''' </summary>
    ''' <param name="row">行数</param>
    ''' <param name="zeiritsuKbn">税率区分の値</param>
    ''' <param name="inputKbn">入力区分の値</param>
    ''' <param name="seikyuKbn">請求区分の値</param>
    ''' <remarks></remarks>
    Private Sub SetKbn(ByVal row As Integer, ByVal zeiritsuKbn As String, ByVal inputKbn As String _
                       , ByVal seikyuKbn As String, ByVal tokureiName As String)

        ' Each of the four cells is filled separately. An empty rate, input or billing code clears
        ' its cell. A code with no match in its lookup list leaves the cell's old text in place.
        ' For the special-case cell, a name with no matching row clears the cell instead.
        Dim index As Integer

        ' デリゲート内でも参照するため外側に出す
        Dim seikyuKbnOfString As Zai.Fw.Data.ZaiFwSeikyuKbnData
        ' デリゲート内でも参照するため外側に出す
        Dim kbnOrString As String = seikyuKbn

        '2020/05/01 インボイス対応  追加 start------------------------------------------------
        Dim invoiceTokureiInfoDrs As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow
        ' デリゲート内でも参照するため外側に出す
        Dim tokureiNameOfString As String = tokureiName
        '2020/05/01 インボイス対応  追加 End-------------------------------------------------

        '税率区分
        If String.Empty.Equals(zeiritsuKbn) Then
            Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Zeiritsu, 0).Text = String.Empty
        Else
            ' A linear search that stops at the first match. The text written is the same
            ' "InputNo:Name" form that GetKbn compares against, so the two methods round-trip.
            For index = 0 To zeiritsuKbnList.Length - 1
                If zeiritsuKbn.Equals(zeiritsuKbnList(index).ZeiritsuKbn) Then
                    Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Zeiritsu, 0).Text = GetZeiritsuText(index)
                    Exit For
                End If
            Next
        End If

        '入力区分
        If String.Empty.Equals(inputKbn) Then
            Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input, 0).Text = String.Empty
        Else
            For index = 0 To inputKbnList.Length - 1
                If inputKbn.Equals(inputKbnList(index).KbnNameItemID) Then
                    Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input, 0).Text = inputKbnList(index).KbnNameItemName1
                    Exit For
                End If
            Next
        End If

        '請求区分
        If String.Empty.Equals(kbnOrString) Then
            Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Seikyu, 0).Text = String.Empty
        Else
            ' Matches on the SeikyuKbn code. The text shown comes from GetSeikyuKbnItemValue, and
            ' GetKbn maps it back through MasterHyojiName rather than through the code.
            seikyuKbnOfString = seikyuKbnData.FirstOrDefault( _
                            Function(seikyuKbnItem As Zai.Fw.Data.ZaiFwSeikyuKbnData) _
                            seikyuKbnItem.SeikyuKbn = kbnOrString)
            If seikyuKbnOfString IsNot Nothing Then
                Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Seikyu, 0).Text = GetSeikyuKbnItemValue(seikyuKbnOfString)
            End If
        End If

        '2020/05/01 インボイス対応  追加 start------------------------------------------------
        '特例
        invoiceTokureiInfoDrs = invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault( _
            Function(invoiceTokureiInfoDr As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) _
            invoiceTokureiInfoDr.TokureiName = tokureiNameOfString)

        ' Unlike the other three cells, a missing match here always overwrites the cell, so a
        ' stale special-case name never survives a redisplay.
        If invoiceTokureiInfoDrs IsNot Nothing Then
            Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Tokurei, 0).Text = GetTokureiItemValue(invoiceTokureiInfoDrs)
        Else
            Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Tokurei, 0).Text = String.Empty
        End If
        '2020/05/01 インボイス対応  追加 End------------------------------------------------
    End Sub

    ''' <summary>
    ''' コンボボックスに設定されている値を、名称→内部コードに変換する。
    ''' </summary>
    ''' <param name="zeiritsu">税率区分の値</param>
    ''' <param name="input">入力区分の値</param>
    ''' <param name="seikyu">請求区分の値"</param>
    ''' <returns>0:税率区分 1:入力区分 2:請求区分 の配列を返す</returns>
    ''' <remarks></remarks>
    Private Function GetKbn(ByVal zeiritsu As String, ByVal input As String, ByVal seikyu As String) As String()

        ' The reverse of SetKbn: each displayed text is looked up and replaced by its internal
        ' code. Any part that matches nothing stays an empty string, never Nothing, so callers can
        ' test it with Equals(String.Empty).
        Dim index As Integer
        ' Declaring the upper bound as 2 gives three elements: index 0 is the rate, 1 the input
        ' category and 2 the billing category.
        Dim returnString(2) As String

        '初期値を設定
        returnString(0) = String.Empty
        returnString(1) = String.Empty
        returnString(2) = String.Empty

        '税率区分
        For index = 0 To zeiritsuKbnList.Length - 1
            ' The comparison must be exact. For example, with ZeiritsuInputNo 1 and ZeiritsuName
            ' "A", only the text "1:A" maps back to that entry's ZeiritsuKbn.
            If zeiritsu.Equals(GetZeiritsuText(index)) Then
                returnString(0) = zeiritsuKbnList(index).ZeiritsuKbn
                Exit For
            End If
        Next

        '入力区分
        For index = 0 To inputKbnList.Length - 1
            If input.Equals(inputKbnList(index).KbnNameItemName1) Then
                returnString(1) = inputKbnList(index).KbnNameItemID
                Exit For
            End If
        Next

        '請求区分
        Dim kbnOrString As String = GetComboItemName(seikyu)
        Dim seikyuKbnOfString As Zai.Fw.Data.ZaiFwSeikyuKbnData
        ' GetComboItemName first reduces the cell text to a name. An empty result skips the
        ' lookup, so index 2 stays empty.
        If kbnOrString <> String.Empty Then
            seikyuKbnOfString = seikyuKbnData.FirstOrDefault( _
                            Function(seikyuKbnItem As Zai.Fw.Data.ZaiFwSeikyuKbnData) _
                            seikyuKbnItem.MasterHyojiName = kbnOrString)
            If seikyuKbnOfString IsNot Nothing Then
                returnString(2) = seikyuKbnOfString.SeikyuKbn
            End If
        End If

        Return returnString

    End Function

    '2015/09/04 追加-------------------------------------------start
    ''' <summary>
    ''' 税外になれば区分は選択できないようする
    ''' </summary>
    ''' <param name="row">行数</param>
    ''' <remarks></remarks>
    Private Sub KbnEnableFalse(ByVal row As Integer)

        '区分のセルを入力禁止にし、薄いグレーにする
        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei, 0).Enabled = False
        ' This disables all five category cells, Kazei and Tokurei included. SetInPutKbnZeigai
        ' disables only the range from Zeiritsu to Seikyu.
        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Zeiritsu, 0).Enabled = False
        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input, 0).Enabled = False
        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Seikyu, 0).Enabled = False
        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Tokurei, 0).Enabled = False

    End Sub
    '2015/09/04 追加-------------------------------------------end

#End Region

#Region "インク＠リメント新方式の既存処理コピー"

    ''' <summary>
    ''' 課税区分・税率区分・入力区分・請求区分の入力チェックを行う
    ''' </summary>
    ''' <returns>エラーの場合True、それ以外はFalse</returns>
    ''' <remarks></remarks>
    Friend Function IsAllCheck() As Boolean

        ' Returns True when an error was found. A disabled grid or a gray state returns False
        ' without checking anything. The three passes run in order: the tax category per row, then
        ' the required rate and input, then the gateway rule check. Each pass returns at its first
        ' failing row.
        Dim activePosition As MPosition = Nothing

        '行設定可能でない場合処理を抜ける
        If Me.dgdRensoTekiyo.Enabled = False Then
            '処理終了
            Return False
        End If

        'グレー設定されている場合処理を抜ける
        If Me.isGraySet = True Then
            Return False
        End If

        '課税区分セルチェック
        For row As Integer = 0 To Me.dgdRensoTekiyo.MaxMRows - 1

            ' First pass: only rows with a tax category typed into an enabled cell are sent to
            ' CallShohizeiKbnLogic.
            If (String.Empty.Equals(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Text) = False) AndAlso _
                (Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Enabled = True) Then

                Dim invoiceResult As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(row, Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Text)

                ' Code 1 rejects the category. The cell is marked, a message is shown, the text
                ' reverts to beforeKazeiKbn and the guide is shown again. The error mark is not
                ' cleared in this branch.
                If invoiceResult.Code = 1 Then

                    '非活性のため処理終了
                    Me.dgdRensoTekiyo.Focus()

                    activePosition = New MPosition(row, TekiyoRensoColumn.Kazei, 0)

                    '対象セルを活性にする
                    Me.isNoLeaveCell = True
                    ' isNoLeaveCell is raised only for the programmatic move and lowered straight
                    ' after, so each move made by code is bracketed by the flag.
                    Me.dgdRensoTekiyo.ActivePosition = activePosition
                    Me.isNoLeaveCell = False
                    Me.dgdRensoTekiyo.Controller.SetCellError(activePosition)

                    'エラーメッセージ表示
                    UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")

                    '選択された名称に戻す
                    Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Text = beforeKazeiKbn

                    ' ガイドを表示する
                    guiKazeiKbnGuide.DisplayGuide()

                    '経理区分セルの行を活性化し、ガイドを再表示します。
                    Me.isNoLeaveCell = True
                    ' The cursor is already on activePosition, so it hops to the Tekiyo cell and
                    ' back. That makes the second assignment a real change of position.
                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(row, TekiyoRensoColumn.Tekiyo, 0)

                    '対象セルを活性にする
                    Me.dgdRensoTekiyo.ActivePosition = activePosition

                    Me.isNoLeaveCell = False

                    Return True
                Else
                    ' Any other result is applied at once, so the later passes read the row as
                    ' SetShohizeiKbnLogic leaves it.
                    Me.SetShohizeiKbnLogic(row, invoiceResult, Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Text)
                End If
            End If

        Next

        ' errorKey is not reset per row. That is not needed, because a non-empty key always leads
        ' to an immediate return.
        Dim errorKey As String = String.Empty

        '2015/12/09 追加---------------------------------------------------------------Start
        For row As Integer = 0 To Me.dgdRensoTekiyo.MaxMRows - 1

            If (String.Empty.Equals(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Tekiyo).Text) = False) AndAlso _
                (String.Empty.Equals(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Text) = False) AndAlso _
                (Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Enabled = True) Then

                ' Only rows with both a description and an enabled tax category are checked. The
                ' rate is tested before the input category, so a row missing both reports only the
                ' rate. The billing category is not required in this pass.
                If (String.Empty.Equals(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Zeiritsu).Text)) AndAlso _
                        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Zeiritsu).Enabled = True Then
                    errorKey = ErrZeiritsuKbn
                    activePosition = New MPosition(row, TekiyoRensoColumn.Zeiritsu, 0)
                ElseIf (String.Empty.Equals(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input).Text)) AndAlso _
                        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input).Enabled = True Then
                    errorKey = ErrInputKbn
                    activePosition = New MPosition(row, TekiyoRensoColumn.Input, 0)
                End If

                If String.Empty.Equals(errorKey) = False Then
                    '非活性のため処理終了
                    Me.dgdRensoTekiyo.Focus()

                    '対象セルを活性にする
                    Me.isNoLeaveCell = True
                    Me.dgdRensoTekiyo.ActivePosition = activePosition
                    Me.isNoLeaveCell = False

                    Me.dgdRensoTekiyo.Controller.SetCellError(activePosition)
                    'エラーメッセージ表示
                    UIUtil.ShowMessage(userContext, errorKey, "", "", "", "", "", "")
                    ' In this pass the error colour lasts only while the message box is open.
                    Me.dgdRensoTekiyo.Controller.ClearCellError(activePosition)

                    '経理区分セルの行を活性化し、ガイドを再表示します。
                    Me.isNoLeaveCell = True
                    Me.dgdRensoTekiyo.ActivePosition = New MPosition(row, TekiyoRensoColumn.Tekiyo, 0)

                    '対象セルを活性にする
                    Me.dgdRensoTekiyo.ActivePosition = activePosition

                    Me.isNoLeaveCell = False

                    Return True
                End If
            End If
        Next
        '2015/12/09 追加--------------------------------------------------------------End

        '2016/03/23 getDBの処理のみtry---------------------------------------------------start
        Dim shohizeiKbnLogicGW As ZaiFw2ShohizeiKbnLogicGW = Nothing

        ' Finally runs even if the gateway throws. There is no Catch, so the exception still
        ' reaches the caller, but the gateway reference and the guide flag are reset first.
        Try

            '他のインスタンスになるため、会計共通り情報を再取得
            Dim KazeiKubunData As Zai.Fw.Data.ZaiKazeiKbnData = CType(Me.ParentForm, frmZaiMsTekiyoInput).KazeiKubunData

            shohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW

            Dim IsTekiyoKazeiKbnErrorInput As ZaiFw2IsTekiyoKazeiKbnErrorInput

            Dim errKey As String = String.Empty

            Dim strErrKbn As String()

            Dim code As Integer


            For row As Integer = 0 To Me.dgdRensoTekiyo.MaxMRows - 1

                ' This pass tests the Kazei cell's Value rather than its Text, and does not look
                ' at whether the cell is enabled.
                If String.Empty.Equals(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Tekiyo).Text) = False AndAlso _
                        Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Value Is Nothing = False Then

                    '2015/09/07 追加------------------------------------------start
                    '選択された課税区分と税率が科目に適合した課税区分か判定
                    IsTekiyoKazeiKbnErrorInput = New ZaiFw2IsTekiyoKazeiKbnErrorInput

                    '会計共通り情報を設定
                    IsTekiyoKazeiKbnErrorInput.KazeiKbnDs = KazeiKubunData

                    '税率情報を設定
                    IsTekiyoKazeiKbnErrorInput.ZeiritsuDs = Me.zeiritsuData

                    '業種/課税タイプを取得
                    IsTekiyoKazeiKbnErrorInput.JigyobunruiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
                    ' Business type and taxation type always come from the first row of
                    ' komonsakiInfoData, so that table must hold at least one row.
                    IsTekiyoKazeiKbnErrorInput.KazeiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn

                    IsTekiyoKazeiKbnErrorInput.KazeiKbn = NullReplace.NInt(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei).Text)

                    ' The displayed rate, input and billing texts are converted back to codes.
                    ' Parts that match nothing are sent as empty strings.
                    strErrKbn = GetKbn(Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Zeiritsu).Text, Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input).Text, Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Seikyu).Text)
                    IsTekiyoKazeiKbnErrorInput.ZeiritsuKbn = strErrKbn(0)
                    IsTekiyoKazeiKbnErrorInput.InputKbn = strErrKbn(1)
                    IsTekiyoKazeiKbnErrorInput.SeikyuKbn = strErrKbn(2)
                    IsTekiyoKazeiKbnErrorInput.KariKashiKbn = "0"

                    '2016/07/25 追加 インボイス対応start
                    IsTekiyoKazeiKbnErrorInput.IsInvalidKazeiKbnUse = Me.isInvalidKazeiKbnUse
                    '2016/07/25 追加 インボイス対応end

                    '借受/借払消費税科目の場合、税額用課税区分かどうか判定する
                    If Me.IsKariukeKaribaraiShohizeiNaibuID = True Then
                        ' Accounts that match kariukeShohizeiNaibuID or karibaraiShohizeiNaibuID
                        ' are checked with the tax-amount variant of the rule. All other accounts
                        ' use the normal rule.
                        code = shohizeiKbnLogicGW.IsTekiyoKazeiKbnError_Zeigaku(userContext, IsTekiyoKazeiKbnErrorInput, basicInfoData)
                    Else
                        code = shohizeiKbnLogicGW.IsTekiyoKazeiKbnError(userContext, IsTekiyoKazeiKbnErrorInput, basicInfoData)
                    End If

                    ' Gateway codes 1 to 4 point to the Kazei, Input, Zeiritsu and Seikyu cells,
                    ' each with its own message key. A code of 0 means the row passes.
                    If code = 1 Then
                        activePosition = New MPosition(row, TekiyoRensoColumn.Kazei, 0)
                        errKey = ErrKazeiKbn

                    ElseIf code = 2 Then
                        activePosition = New MPosition(row, TekiyoRensoColumn.Input, 0)
                        errKey = ErrInputKbn

                        '2016/07/06追加 インボイス対応 start
                    ElseIf code = 3 Then
                        activePosition = New MPosition(row, TekiyoRensoColumn.Zeiritsu, 0)
                        errKey = ErrZeiritsuKbn

                    ElseIf code = 4 Then
                        activePosition = New MPosition(row, TekiyoRensoColumn.Seikyu, 0)

                        errKey = ErrSeikyuKbn
                    End If
                    '2016/07/06追加 インボイス対応 end

                    '2015/09/07 追加------------------------------------------end

                    If 0 < code Then

                        'メッセージガイドの場合繰り返し表示されるため、ここで抜ける
                        isKazeiKbnGuideDisplay = False

                        'ActiveなセルをエラーSetする
                        Me.dgdRensoTekiyo.Focus()
                        '対象セルを活性にする
                        Me.isNoLeaveCell = True
                        Me.dgdRensoTekiyo.ActivePosition = activePosition

                        'メッセージガイドの場合繰り返し表示されるため、ここで抜ける
                        isKazeiKbnGuideDisplay = True

                        Me.isNoLeaveCell = False

                        'エラーLineの色をかえる
                        Me.dgdRensoTekiyo.Controller.SetCellError(activePosition)

                        'エラーメッセージ表示
                        UIUtil.ShowMessage(userContext, errKey, "", "", "", "", "", "")

                        Me.dgdRensoTekiyo.Controller.ClearCellError(activePosition)

                        '経理区分セルの行を活性化し、ガイドを再表示します。
                        Me.isNoLeaveCell = True
                        Me.dgdRensoTekiyo.ActivePosition = New MPosition(row, TekiyoRensoColumn.Tekiyo, 0)

                        '2017/05/18 add si4-655-------------------------------------START
                        If code = 1 AndAlso IsTekiyoKazeiKbnErrorInput.KazeiKbn = 0 Then
                            Me.dgdRensoTekiyo(activePosition).Text = "0"
                            'セル再表示
                            Call SetKbn(activePosition.MRow, "0", "0", "2", String.Empty)
                        End If
                        '2017/05/18 add si4-655-------------------------------------END

                        '対象セルを活性にする
                        Me.dgdRensoTekiyo.ActivePosition = activePosition

                        Me.isNoLeaveCell = False

                        Return True

                    End If

                End If

            Next

        Finally
            ' This runs on every exit, including the early Return True, so the guide flag is
            ' always left True.
            shohizeiKbnLogicGW = Nothing

            'メッセージガイドの場合繰り返し表示されるため、ここで抜ける
            If isKazeiKbnGuideDisplay = False Then
                '課税区分ガイドは表示されます。
                isKazeiKbnGuideDisplay = True
            End If

        End Try

        Return False
        '2016/03/23 getDBの処理のみtry-----------------------------------------End------------------------
    End Function

    ''' <summary>
    ''' 編集中のデータを保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Saving the page only pushes the grid into tekiyoRensoData through GetData. Nothing is
        ' written to the database here.
        GetData()
    End Function

    ''' <summary>
    ''' グリッドから摘要DSに行追加されたデータをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        ' Nothing is rebuilt unless an edit set isUpdate. A kamokuNaibuID of -1 also skips the
        ' rebuild.
        If isUpdate = False Then
            Exit Sub
        End If

        If Me.kamokuNaibuID = -1 Then
            Exit Sub
        End If

        '既に更新対象になっているかを検索
        '更新対象ならば、フラグを更新登録としない
        Dim isUpdateKamoku As Boolean = False

        '2018/5/16 追加 パフォーマンス対応start
        Dim updateKamokuMaxIndex As Integer = Me.updateKamokuNaibuID.Count - 1
        ' The account ID is added to updateKamokuNaibuID only if it is not already listed, so each
        ' account is recorded at most once.
        For intIndex As Integer = 0 To updateKamokuMaxIndex
            '2018/5/16 追加 パフォーマンス対応end

            If Me.kamokuNaibuID = CInt(Me.updateKamokuNaibuID(intIndex)) Then
                isUpdateKamoku = True
                Exit For
            End If

        Next intIndex

        If isUpdateKamoku = False Then
            '更新対象ではなかった場合、更新対象に設定
            '※更新対象を画面終了。ＢＳ科目を使用する画面であれば補助科目IDというように保持することで、
            '重複INSERTを防ぐ
            Me.updateKamokuNaibuID.Add(Me.kamokuNaibuID)

        End If

        Dim rows() As Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow = _
            CType(tekiyoRensoData.M_ZaiTekiyoRenso.Select(String.Format("KamokuNaibuID = {0}", Me.kamokuNaibuID)), _
                  Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow())

        '2016/03/09 ZaiFw2TekiyoRensoKihoninputGW内で行っていた物をこちらに移植して不具合修正 START
        ' 科目内部IDで検索し結果があったら使用回数を引き継ぐ
        Dim newRencoData As New ZaiTekiyoRensoData

        If rows.Length <> 0 Then
            Dim dr As DataRow

            For i As Integer = 0 To rows.Length - 1
                dr = newRencoData.M_ZaiTekiyoRenso.NewM_ZaiTekiyoRensoRow
                dr.ItemArray = rows(i).ItemArray
                newRencoData.M_ZaiTekiyoRenso.AddM_ZaiTekiyoRensoRow(dr)
            Next

            ' Removing from the end keeps the lower indices valid. Going forwards would skip the
            ' row that shifts into a removed slot.
            For i As Integer = tekiyoRensoData.M_ZaiTekiyoRenso.Count - 1 To 0 Step -1
                If tekiyoRensoData.M_ZaiTekiyoRenso(i).KamokuNaibuID = Me.kamokuNaibuID Then
                    tekiyoRensoData.M_ZaiTekiyoRenso.RemoveM_ZaiTekiyoRensoRow(tekiyoRensoData.M_ZaiTekiyoRenso(i))
                End If
            Next
        End If

        ' 使用回数を引き継ぐuseCountを用意
        Dim useCount As Integer = 0
        ' 連想キーIDを利用する
        Dim tekiyoRensoNumber As Integer = 1

        'rowNumberの配列数分ループ
        ' nRow = 摘要連想キーデータ追加した行
        ' rowNumberは最終行まで追加を行った時点で最後が連想キーの行を指しているため、最後まで到達しない場合もあり
        ' つまり更新前DBの要素数と一致するわけでない

        ' 行削除した時点で再描画される為、rowNumberの要素数=グリッド内の最大行数と見ていい
        Dim counter As Integer = 0
        ' counter walks through rowNumber while nRow walks the grid. Only the grid row equal to
        ' the next rowNumber entry takes that entry's UseCount. For example, rowNumber {0, 2} on
        ' four rows gives rows 0 and 2 the first and second stored counts, and rows 1 and 3 get 0.
        ' This matching needs rowNumber in ascending order.
        For nRow As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
            useCount = 0

            ' removeするとcounterは存在しない行を空振るため、フラグで制御。つまり行空ぶら無ければ処理
            If rowNumber.Count <> 0 Then

                If counter < rowNumber.Count Then

                    If nRow.Equals(CInt(rowNumber(counter))) Then
                        ' DBから取得した使用数を設定
                        useCount = newRencoData.M_ZaiTekiyoRenso(counter).UseCount

                        ' 次のレコードへ移動
                        counter += 1

                    End If

                End If

            End If

            '摘要が未入力の時はDSに追加しない（区分選択しただけは追加しない）
            ' 0:摘要 1:振り仮名 2:課税区分 3:税率区分 4:入力区分 5:請求区分

            ' cellの値を摘要連想キーDSに追加
            '2015/09/04 取得時に空白文字を除外-----------------------------------------------------start
            If Not String.Empty.Equals(Jalnorex.Ixvorio.Framework.Library.Strings.RemoveSpace(Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Tekiyo).Text)) Then
                '2015/09/04 取得時に空白文字を除外-----------------------------------------------------End
                Dim drADO As Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow = Me.tekiyoRensoData.M_ZaiTekiyoRenso.NewM_ZaiTekiyoRensoRow

                drADO.NJimushoID = userContext.JimushoID
                drADO.NNaibuID = userContext.Komonsaki.NaibuID
                drADO.NKamokuNaibuID = Me.kamokuNaibuID
                drADO.NRensoTekiyoNumber = tekiyoRensoNumber
                drADO.NUseCount = useCount
                drADO.NTekiyo = Me.dgdRensoTekiyo.Controller.GetDBValue(New MPosition(nRow, TekiyoRensoColumn.Tekiyo, 0))
                drADO.NFurigana = Me.dgdRensoTekiyo.Controller.GetDBValue(New MPosition(nRow, TekiyoRensoColumn.Furigana, 0))
                drADO.NKazeiKbn = Me.dgdRensoTekiyo.Controller.GetDBValue(New MPosition(nRow, TekiyoRensoColumn.Kazei, 0))

                ' When all three category cells are blank, all three columns are stored as DBNull.
                ' Otherwise only codes that GetKbn resolved are set, and the other columns keep
                ' the new row's defaults.
                If Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Zeiritsu).Text.Equals(String.Empty) AndAlso _
                   Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Input).Text.Equals(String.Empty) AndAlso _
                   Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Seikyu).Text.Equals(String.Empty) Then
                    drADO.NZeiRituKbn = DBNull.Value
                    drADO.NInputKbn = DBNull.Value
                    drADO.NSeikyuKbn = DBNull.Value
                Else
                    Dim str() As String = GetKbn(Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Zeiritsu).Text, Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Input).Text, Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Seikyu).Text)

                    If str(0).Equals(String.Empty) = False Then

                        drADO.NZeiRituKbn = str(0)

                    End If

                    If str(1).Equals(String.Empty) = False Then

                        drADO.NInputKbn = str(1)

                    End If

                    If str(2).Equals(String.Empty) = False Then

                        drADO.NSeikyuKbn = str(2)

                    End If
                End If

                '特例名称の格納
                drADO.TokureiName = GetComboItemName(Me.dgdRensoTekiyo(nRow, TekiyoRensoColumn.Tokurei).Text)

                Me.tekiyoRensoData.M_ZaiTekiyoRenso.AddM_ZaiTekiyoRensoRow(drADO)

                tekiyoRensoNumber += 1

            End If

        Next
        '2016/03/09 ZaiFw2TekiyoRensoKihoninputGW内で行っていた物をこちらに移植して不具合修正 END

        Me.isUpdate = False

    End Sub

    ''' <summary>
    ''' グリッドに新しい行を追加します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddNewRow()

        ' Rows cannot be added while a tax-category error is pending.
        If Me.isKazeiKbnError = True Then
            Exit Sub
        End If

        Dim col As Integer
        Dim row As Integer

        With Me.dgdRensoTekiyo

            ' The cursor position is read before the insert, so row and col refer to where the
            ' user was.
            row = CType(.ActivePosition, MPosition).MRow
            col = CType(.ActivePosition, MPosition).Column

            ' Editing is switched off and redraw suspended while rows are inserted and the cursor
            ' moves. Both are restored at the end in reverse order.
            .EditType = GrapeCity.Win.ElTabelle.EditType.None

            Me.dgdRensoTekiyo.KeyAction(MKeyAction.RowInsert)

            Me.dgdRensoTekiyo.Redraw = False

            Me.isNoLeaveCell = True

            Me.dgdRensoTekiyo.ActivePosition = _
                                    New MPosition(row, TekiyoRensoColumn.Tekiyo, 0)

            Me.isNoLeaveCell = False

            '行追加時ガイドを消す
            If col = TekiyoRensoColumn.Kazei Then

                '変更前か変更後か不明なので消す
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False

                'ガイドを消す
                Me.guiKazeiKbnGuide.DeleteGuide()

            End If

            ' The cursor moves to the last row before AddLine and again afterwards, so
            ' RowAddInsert is called for the newly appended last row.
            Me.dgdRensoTekiyo.ActivePosition = _
                                    New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, _
                                                  TekiyoRensoColumn.Tekiyo, 0)

            Me.dgdRensoTekiyo.Controller.AddLine()


            Me.dgdRensoTekiyo.ActivePosition = _
                                    New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, _
                                                  TekiyoRensoColumn.Tekiyo, 0)
            Me.RowAddInsert(Me.dgdRensoTekiyo.MaxMRows - 1)

            ' Marks the grid as changed so that GetData rebuilds the rows on the next save.
            Me.isUpdate = True

            Me.dgdRensoTekiyo.Redraw = True

            Me.dgdRensoTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Text

        End With


    End Sub

    ''' <summary>
    ''' 軽減税率対応　常に税額なしなどの場合の対応
    ''' </summary>
    ''' <param name="row">行番号</param>
    ''' <param name="col">列番号</param>
    ''' <returns>True:処理実施 False:処理なし</returns>
    Private Function SetInPutKbnZeigai(ByVal row As Integer, ByVal col As Integer) As Boolean

        ' Column index 4 is handled as the input column. The method acts only when that cell shows
        ' InputKbnZeiGai and the account is not one of the two tax accounts. It returns True only
        ' after the reset; every other path ends with the Function's default of False.
        If col = 4 Then
            '入力区分セルの場合
            If Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Input, 0).Text.Equals(InputKbnZeiGai) Then
                '税外の場合、他の項目は薄いグレーにする。
                '課税区分用税額設定科目は処理の対象外
                If IsKariukeKaribaraiShohizeiNaibuID() = True Then
                    Return False
                End If
                Me.dgdRensoTekiyo.EditType = EditType.None
                Me.dgdRensoTekiyo.Redraw = False
                ' Outside-tax rows are forced to tax category "0", with codes "0", "0", "2"
                ' written through SetKbn, before the range is disabled.
                Me.dgdRensoTekiyo(row, TekiyoRensoColumn.Kazei, 0).Text = "0"
                '税率区分,入力区分,請求区分を設定
                SetKbn(row, "0", "0", "2", String.Empty)

                ' The loop covers every column whose enum value lies from Zeiritsu to Seikyu.
                ' Unlike KbnEnableFalse, the Kazei and Tokurei cells stay enabled.
                For index As Integer = TekiyoRensoColumn.Zeiritsu To TekiyoRensoColumn.Seikyu
                    Me.dgdRensoTekiyo(row, index, 0).Enabled = False
                Next

                '再表示
                Me.dgdRensoTekiyo.Redraw = True

                Me.dgdRensoTekiyo.EditType = EditType.Text

                Return True

            End If

        End If


    End Function

    ''' <summary>
    ''' 科目内部IDが借受/借払消費税科目内部IDかどうかチェックする
    ''' </summary>
    ''' <returns>科目内部IDが借受/借払消費税科目内部IDの場合True,それ以外はFalse</returns>
    ''' <remarks></remarks>
    ''' ver35.1 インボイス対応　追加
    Private Function IsKariukeKaribaraiShohizeiNaibuID() As Boolean

        ' True when the current account equals either of the two stored tax-account IDs.
        If kamokuNaibuID = kariukeShohizeiNaibuID OrElse kamokuNaibuID = karibaraiShohizeiNaibuID Then
            Return True
        End If

        Return False

    End Function


    ''' <summary>
    ''' フィルタ条件に合致する課税区分を使用する行の有無でインボイス対応の適用可否を判断
    ''' </summary>
    ''' <param name="filter">フィルタ条件</param>
    ''' <returns>検索結果あり：True  なし：False</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2016/07/25 インボイス対応
    ''' </history>
    Private Function GetInvalidKazeiKbnUse(filter As String) As ZaiFwInvalidKazeiKbnUseSettingData
        ' Counts rows in tekiyoRensoData that meet the caller's DataTable filter, joined with
        ' "and", and whose KazeiKbn is in each fixed list. The two flags are worked out
        ' independently, so both can be True. Compute returns 0 when no row matches, which leaves
        ' the flag False.
        Dim result As New ZaiFwInvalidKazeiKbnUseSettingData


        'インボイス対応前区分コンボボックス
        If NullReplace.NInt(Me.tekiyoRensoData.M_ZaiTekiyoRenso.Compute("count(KazeiKbn)", String.Format("{0} and KazeiKbn in({1})", filter, "16,26,46,47,56,57,66,67"))) <> 0 Then
            result.IsUseVer27_0 = True
        Else
            result.IsUseVer27_0 = False
        End If

        'インボイス対応後区分コンボボックス
        If NullReplace.NInt(Me.tekiyoRensoData.M_ZaiTekiyoRenso.Compute("count(KazeiKbn)", String.Format("{0} and KazeiKbn in({1})", filter, "42,43,44,52,53,54,62,63,64"))) <> 0 Then
            result.IsUseVer27_2 = True
        Else
            result.IsUseVer27_2 = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' Builds the combo text "ZeiritsuInputNo:ZeiritsuName" for one entry. SetKbn writes this text
    ''' and GetKbn matches against it.
    ''' </summary>
    Private Function GetZeiritsuText(index As Integer) As String
        'コンボリストの内部コードを保持
        Return Me.zeiritsuKbnList(index).ZeiritsuInputNo & ":" & Me.zeiritsuKbnList(index).ZeiritsuName
    End Function

#End Region

End Class
