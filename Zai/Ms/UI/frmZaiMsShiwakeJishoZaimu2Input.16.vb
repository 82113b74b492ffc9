' Partial form for editing one journal dictionary entry: a header (code, description, reading)
' plus a list of detail rows held in ShiwakeJishoMeisaiView. ReBindShiwakeDenpyo copies a window
' of that view into a fresh table that the grid shows. The window ends just before
' CurrentMeisaiIndex, and the method then hides or recolours cells per row depending on
' consumption-tax settings. Input guides are shown for the focused control unless the basic-info
' flag for that guide blocks them. WriteDB sends the header and all detail rows to the business
' gateway and then flags the change to the owner list or to the holder. ChildFormClosed reacts to
' the voucher-search form by importing the chosen vouchers, and to the list form by loading
' another dictionary's details.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' 仕訳辞書雑務②入力
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region "Method - Private"

#Region " 仕訳辞書明細 反映・登録 "

    ''' <summary>
    ''' 仕訳辞書明細を再描画します
    ''' </summary>
    ''' <param name="isFixPos">カーソル位置を固定するかどうか</param>
    ''' <remarks></remarks>
    Private Sub ReBindShiwakeDenpyo(Optional ByVal isFixPos As Boolean = False)

        ' 再描画を許容していない場合関数を抜ける
        If IsReBindEnable = False Then
            Return
        End If

        ' Number of grid rows that can be shown at once; it sizes both the empty grid and the
        ' window of detail rows copied below.
        Dim maxActiveRowCount As Integer
        Dim isRedraw As Boolean

        ' 現在の再描画状態を保持
        isRedraw = dgdShiwakeJishoMeisai.Redraw
        ' Redraw is only switched back on at the end if it was on here, so a caller that already
        ' stopped redrawing (such as ChangeImplantGuideArea) keeps control of it.
        If isRedraw = True Then
            ' 再描画が行われていた場合、
            ' 処理の間は再描画を停止する
            dgdShiwakeJishoMeisai.Redraw = False
        End If

        ' 編集可能な行数を取得する
        maxActiveRowCount = GetDispRowCount()

        ' スプレッドのデータを全てクリアする
        dgdShiwakeJishoMeisai.Controller.ClearData()

        ' 一覧に表示する情報を保持するデータセットを生成する
        Dim denpyoData As New VZaiShiwakeJishoMeisaiData
        ' The key columns must accept DBNull because blank padding rows are added below with no
        ' values set; with the columns left non-nullable, adding those rows would fail the
        ' constraint.
        denpyoData.V_ZaiShiwakeJishoMeisai.Columns("JimushoID").AllowDBNull = True
        denpyoData.V_ZaiShiwakeJishoMeisai.Columns("NaibuID").AllowDBNull = True
        denpyoData.V_ZaiShiwakeJishoMeisai.Columns("JishoID").AllowDBNull = True


        ' A missing view and an empty view are handled the same way: an empty table is bound, the
        ' scrollbar range collapses to 0, and MaxMRows is set explicitly so the grid still shows
        ' its full set of input rows.
        If ShiwakeJishoMeisaiView Is Nothing Then
            ' DataViewが取得出来なかった場合
            ' 一覧データをスプレッドに表示する
            vsbDenpyoIchiran.Maximum = 0
            dgdShiwakeJishoMeisai.DataSource = denpyoData.V_ZaiShiwakeJishoMeisai
            dgdShiwakeJishoMeisai.MaxMRows = maxActiveRowCount
            dgdShiwakeJishoMeisai.Controller.InitCell()
        Else
            If 0 = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count Then
                ' DataViewに件数が0件だった場合
                ' 一覧データをスプレッドに表示する
                vsbDenpyoIchiran.Maximum = 0
                dgdShiwakeJishoMeisai.DataSource = denpyoData.V_ZaiShiwakeJishoMeisai
                dgdShiwakeJishoMeisai.MaxMRows = maxActiveRowCount
                dgdShiwakeJishoMeisai.Controller.InitCell()
            Else

                ' スクロールバーを設定する
                vsbDenpyoIchiran.Maximum = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count

                '表示開始位置を算出する
                Dim index As Integer = CurrentMeisaiIndex - maxActiveRowCount
                ' The window is the maxActiveRowCount rows ending just before CurrentMeisaiIndex.
                ' For example, with 5 visible rows and CurrentMeisaiIndex 3, index is -2, so 2
                ' blank rows are added and then rows 0 to 2 are copied, giving 5 rows. With
                ' CurrentMeisaiIndex 8, rows 3 to 7 are copied and no padding is added.
                If index < 0 Then
                    For i As Integer = 0 To index * -1 - 1
                        denpyoData.V_ZaiShiwakeJishoMeisai.AddV_ZaiShiwakeJishoMeisaiRow _
                            (denpyoData.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow())
                    Next
                    index = 0
                End If
                '表示対象の明細を一覧用データに取り込む
                For i As Integer = index To CurrentMeisaiIndex - 1
                    ' ImportRow copies each view row into denpyoData, so later cell edits in the
                    ' grid act on the copies and leave the shared view's rows as they are.
                    denpyoData.V_ZaiShiwakeJishoMeisai.ImportRow(ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai(i))
                Next

                '一覧データをスプレッドに表示する
                dgdShiwakeJishoMeisai.DataSource = denpyoData.V_ZaiShiwakeJishoMeisai
                dgdShiwakeJishoMeisai.Controller.InitCell()

                ' 各明細行を精査する
                For rowIndex As Integer = 0 To dgdShiwakeJishoMeisai.MaxMRows - 1

                    ' With consumption tax off, the second-line cells of both sides are cleared,
                    ' together with the hidden Key20/Key19 flag columns. Only the cells are
                    ' cleared; the bound row values are not changed here.
                    If Not Me.IsUseShohizei Then
                        ' 消費税非表示の場合

                        ' 課税区分 消費税
                        dgdShiwakeJishoMeisai(rowIndex, 2, 2).Value = Nothing

                        ' 貸方　２行目　科目名
                        dgdShiwakeJishoMeisai(rowIndex, 3, 2).Value = Nothing
                        ' 貸方　２行目　補助科目コード
                        dgdShiwakeJishoMeisai(rowIndex, 4, 2).Value = Nothing
                        ' 貸方　２行目　補助科目名
                        dgdShiwakeJishoMeisai(rowIndex, 5, 2).Value = Nothing

                        ' 課税区分 消費税
                        dgdShiwakeJishoMeisai(rowIndex, 7, 2).Value = Nothing

                        ' 当方　３行目　科目名
                        dgdShiwakeJishoMeisai(rowIndex, 8, 2).Value = Nothing
                        ' 当方　３行目　補助科目コード
                        dgdShiwakeJishoMeisai(rowIndex, 9, 2).Value = Nothing
                        ' 当方　３行目　補助科目名
                        dgdShiwakeJishoMeisai(rowIndex, 10, 2).Value = Nothing

                        ' 隠し列クリア
                        dgdShiwakeJishoMeisai(rowIndex, "Key20").Value = Nothing '貸方　２行目　会計期間補助残高有効区分
                        dgdShiwakeJishoMeisai(rowIndex, "Key19").Value = Nothing '当方　３行目　会計期間補助残高有効区分

                    Else
                        ' 消費税表示の場合

                        ' 借方　課税区分 消費税,内税額
                        If Me.InputKbnZeigaiText.Equals(dgdShiwakeJishoMeisai(rowIndex, 2, 2).Text) Then
                            ' 入力区分が[外税]の場合
                            ' 課税区分 消費税を非表示にする
                            dgdShiwakeJishoMeisai(rowIndex, 2, 2).Value = Nothing
                        End If

                        ' The integer read from the in-tax cell is both the hide-when-zero test
                        ' and the argument passed to GetSeikyuKbn. A boxed Integer is never
                        ' DBNull, so GetSeikyuKbn always runs its table lookup for it.
                        Dim uchiZei As Integer
                        Dim seikyuKbn As Object
                        '内税額
                        uchiZei = NullReplace.NInt(dgdShiwakeJishoMeisai(rowIndex, 4, 2).Value)
                        If uchiZei = 0 Then
                            ' 内税額が0の場合
                            ' 内税額を非表示にする
                            dgdShiwakeJishoMeisai(rowIndex, 4, 2).Value = Nothing
                        End If
                        ' 請求区分を取得
                        seikyuKbn = Me.GetSeikyuKbn(uchiZei)
                        ' GetSeikyuKbn returns "1", "2" or DBNull; only "2" (SeikyuYukoKbn is
                        ' False) clears the billing-code cell, and DBNull from a failed lookup
                        ' leaves it as is.
                        If "2".Equals(seikyuKbn) Then
                            ' 請求非対象の場合
                            '借方　請求先コードを非表示にする
                            dgdShiwakeJishoMeisai(rowIndex, "Key21").Value = Nothing
                        End If

                        ' 貸方　課税区分 消費税,内税額
                        If Me.InputKbnZeigaiText.Equals(dgdShiwakeJishoMeisai(rowIndex, 7, 2).Text) Then
                            ' 入力区分が[外税]の場合
                            ' 課税区分 消費税を非表示にする
                            dgdShiwakeJishoMeisai(rowIndex, 7, 2).Value = Nothing
                        End If
                        '内税額
                        uchiZei = NullReplace.NInt(dgdShiwakeJishoMeisai(rowIndex, 9, 2).Value)
                        If uchiZei = 0 Then
                            ' 内税額が0の場合
                            ' 内税額を非表示にする
                            dgdShiwakeJishoMeisai(rowIndex, 9, 2).Value = Nothing
                        End If
                        ' 請求区分を取得
                        seikyuKbn = Me.GetSeikyuKbn(uchiZei)
                        If "2".Equals(seikyuKbn) Then
                            ' 請求非対象の場合
                            '貸方　請求先コードを非表示にする
                            dgdShiwakeJishoMeisai(rowIndex, "Key22").Value = Nothing
                        End If

                        ' Billing-code colouring runs only when the ShiwakeColor setting is "0".
                        ' The row comes from denpyoData by the same index as the grid row, so
                        ' padding rows at the top line up with the grid.
                        If Me.ShiwakeInputBaseDataHolder.ShiwakeColor = "0" Then
                            ' 請求先コードの背景色を特定条件でセットする（仕訳入力共通仕様 仮払・仮受金項目参照）
                            ' 借方請求先
                            Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(denpyoData.V_ZaiShiwakeJishoMeisai(rowIndex).KariSeikyuKbn)
                            ' Starts as an empty Color, and the cell receives it when no billing
                            ' data is found or ControlKbn is not 1, 2 or 3. Any earlier background
                            ' on the cell is therefore replaced on each rebind.
                            Dim kariSeikyuBackColor As Color = New Color
                            If kariSeikyuKbnData IsNot Nothing Then
                                'seikyuKbnData.ControlKbn:1 黄  2 オレンジ  3 緑
                                If kariSeikyuKbnData.ControlKbn = "1" Then
                                    kariSeikyuBackColor = Color.FromArgb(&HFFFFFF00)
                                ElseIf kariSeikyuKbnData.ControlKbn = "2" Then
                                    kariSeikyuBackColor = Color.FromArgb(&HFFFF8C00)
                                ElseIf kariSeikyuKbnData.ControlKbn = "3" Then
                                    kariSeikyuBackColor = Color.FromArgb(&HFF9ACD32)
                                End If
                            End If
                            dgdShiwakeJishoMeisai(rowIndex, "Key21").BackColor = kariSeikyuBackColor

                            ' 貸方請求先
                            Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(denpyoData.V_ZaiShiwakeJishoMeisai(rowIndex).KashiSeikyuKbn)
                            Dim kashiSeikyuBackColor As Color = New Color
                            If kashiSeikyuKbnData IsNot Nothing Then
                                'seikyuKbnData.ControlKbn:1 黄  2 オレンジ  3 緑
                                If kashiSeikyuKbnData.ControlKbn = "1" Then
                                    kashiSeikyuBackColor = Color.FromArgb(&HFFFFFF00)
                                ElseIf kashiSeikyuKbnData.ControlKbn = "2" Then
                                    kashiSeikyuBackColor = Color.FromArgb(&HFFFF8C00)
                                ElseIf kashiSeikyuKbnData.ControlKbn = "3" Then
                                    kashiSeikyuBackColor = Color.FromArgb(&HFF9ACD32)
                                End If
                            End If
                            dgdShiwakeJishoMeisai(rowIndex, "Key22").BackColor = kashiSeikyuBackColor

                        End If
                    End If

                    '請求書番号が空白の場合、未登録の表示にする
                    If dgdShiwakeJishoMeisai(rowIndex, "Key23").Text = Space(14) Then
                        ' A billing document number of exactly 14 spaces counts as blank and is
                        ' shown as the not-registered text; any other length of blanks is left
                        ' unchanged.
                        dgdShiwakeJishoMeisai(rowIndex, "Key23").Text = NotRegistedInvoiceNumber
                    End If

                Next

            End If
        End If

        ' The top row is moved only when the grid has rows and CurrentMeisaiIndex leaves a full
        ' page below it. For example, with MaxMRows 10 and 5 visible rows, indexes 0 to 5 are
        ' accepted and 6 is not.
        If isFixPos = True Then
            ' カーソル位置を明細に表示されている位置に設定する
            If dgdShiwakeJishoMeisai.MaxMRows > 0 _
                      AndAlso maxActiveRowCount > 0 _
                      AndAlso CurrentMeisaiIndex <= dgdShiwakeJishoMeisai.MaxMRows - maxActiveRowCount Then
                dgdShiwakeJishoMeisai.TopLeft = New GrapeCity.Win.ElTabelle.MPosition _
                    (CurrentMeisaiIndex, 0, 0)
            End If
        End If

        ' 再描画状態を元に戻す
        If isRedraw = True Then
            ' Pairs with the save at the start of the method, so each rebind leaves the redraw
            ' setting as it found it.
            dgdShiwakeJishoMeisai.Redraw = True
        End If

    End Sub

#End Region

#Region " 仕訳辞書ガイド表示・非表示 "

    '''------------------------------------------------------------------------------------
    ''' <summary>
    '''     ImplantGuideAreaの表示・非表示を切り替えます。</summary>
    ''' <param name="isVisible"></param>
    ''' <remarks>
    '''     表示状態が変わる場合、一覧再描画を行う</remarks>
    '''------------------------------------------------------------------------------------
    Private Sub ChangeImplantGuideArea(ByVal isVisible As Boolean)

        ' The grid is rebuilt with a fixed cursor position only when the guide area actually
        ' changes visibility, because that changes how many rows fit (GetDispRowCount). The
        ' rebuild is wrapped in sheet redraw off/on to avoid flicker.
        If Me.UseImplantGuideArea <> isVisible Then
            Me.SetSheetRedraw(False)
            Me.UseImplantGuideArea = isVisible
            Me.ReBindShiwakeDenpyo(True)
            Me.SetSheetRedraw(True)
        End If
        'ガイドを表示する
        If isVisible Then
            ' Runs on every call with isVisible True, even when visibility did not change, so the
            ' guide for the focused control is refreshed each time.
            ShowImplantGuide()
        End If
    End Sub


    '''------------------------------------------------------------------------------------
    ''' <summary>
    '''     ガイドを表示する</summary>
    ''' <remarks>
    ''' </remarks>
    '''------------------------------------------------------------------------------------
    Private Sub ShowImplantGuide()
        'コントロールにカーソルがある場合
        If Me.ActiveControl Is Nothing = False Then

            ' A True flag from the basic-info settings stops here before HideGuide, so any guide
            ' already open stays as it is. A focused control with no matching case gets False and
            ' goes on to HideGuide.
            If Me.GetGuideDispKbn() Then
                Return
            End If

            '表示されているガイドを隠す
            HideGuide()

            ' Debit and credit controls share one guide per kind. txtShohizeigaku has a flag in
            ' GetGuideDispKbn but no case here, so focusing it only hides guides.
            Select Case Me.ActiveControl.Name
                Case Me.uclKariKamokuCode.Name
                    '科目ガイドを表示する
                    KamokuGuide.ShowGuide()
                Case Me.uclKashiKamokuCode.Name
                    '科目ガイドを表示する
                    KamokuGuide.ShowGuide()
                Case Me.uclKariHojoCode.Name
                    '補助ガイドを表示する
                    HojoGuide.ShowGuide()
                Case Me.uclKashiHojoCode.Name
                    '補助ガイドを表示する
                    HojoGuide.ShowGuide()
                Case Me.uclKariBumonCode.Name
                    '部門ガイドを表示する
                    BumonGuide.ShowGuide()
                Case Me.uclKashiBumonCode.Name
                    '部門ガイドを表示する
                    BumonGuide.ShowGuide()
                Case Me.uclKariInputKbn.Name, Me.uclKariZeiritsuKbn.Name, Me.uclKariKazeiKbn.Name _
                    , Me.uclKariSeikyuKbn.Name, Me.uclKashiInputKbn.Name, Me.uclKashiZeiritsuKbn.Name _
                    , Me.uclKashiKazeiKbn.Name, Me.uclKashiSeikyuKbn.Name
                    '消費税ガイドを表示する
                    ShohizeiGuide.ShowGuide()
                Case Me.txtKingaku.Name, Me.uclTekiyo.Name
                    '連想摘要ガイドを表示する
                    RensoTekiyoGuide.ShowGuide()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' ガイド表示区分から有効/無効を返す。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetGuideDispKbn() As Boolean

        ' Defaults to False for any control not listed. Every case reads row 0 of M_ZaiBasicInfo,
        ' so that table must hold at least one row. The caller must also have checked
        ' ActiveControl for Nothing.
        Dim isGuideDispKbn As Boolean
        Select Case Me.ActiveControl.Name
            Case Me.uclKariKamokuCode.Name
                '科目ガイド
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn
            Case Me.uclKashiKamokuCode.Name
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn
            Case Me.uclKariHojoCode.Name
                '補助ガイド
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn
            Case Me.uclKashiHojoCode.Name
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn
            Case Me.uclKariBumonCode.Name
                '部門ガイド
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn
            Case Me.uclKashiBumonCode.Name
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn
            Case Me.uclKariInputKbn.Name, Me.uclKariZeiritsuKbn.Name, Me.uclKariKazeiKbn.Name _
                , Me.uclKariSeikyuKbn.Name, Me.uclKashiInputKbn.Name, Me.uclKashiZeiritsuKbn.Name _
                , Me.uclKashiKazeiKbn.Name, Me.uclKashiSeikyuKbn.Name
                '消費税ガイド
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn
            Case Me.txtKingaku.Name, Me.uclTekiyo.Name, Me.txtShohizeigaku.Name
                '連想摘要ガイド
                isGuideDispKbn = BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideDispKbn
        End Select

        Return isGuideDispKbn

    End Function

#End Region

#Region " 仕訳辞書 登録 "

    ''' <summary>
    ''' 仕訳辞書を登録します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteDB(ByVal kbn As Koushin)

        '未更新チェック
        If tmpJishoCode.Equals(txtJishoCode.Text) = True AndAlso _
            tmpTekiyoName.Equals(txtTorihikiTekiyoName.Text) = True AndAlso _
            tmpTekiyoNameFurigana.Equals(txtTorihikiTekiyoNameFurigana.Text) = True AndAlso _
            Me.isMeisaiModified = False Then
            ' The early return happens whatever kbn is: when none of the code, description,
            ' reading or details changed since the tmp values were taken, nothing is sent to the
            ' gateway and neither the owner list nor the holder is flagged.
            Return
        End If

        '登録用データセットを生成
        Dim dataHolder As New ZaiMsShiwakeJishoZaimu2InputResultData
        Dim ds As ZaiShiwakeJishoMeisaiData
        ' JishoID is always set. Header and detail data are added only for Koushin.Ari, so for
        ' other kbn values the gateway receives just the ID.
        dataHolder.JishoID = KanriJishoID
        '登録処理データ設定
        '   修正の場合
        If kbn = Koushin.Ari Then
            Dim JishoDs As New ZaiShiwakeJishoData
            Dim JishoDr As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow

            ' A single header row is built from the screen and the user context. EntryStyleKbn is
            ' fixed at 0, and the description fields use DBValue rather than Text.
            JishoDr = JishoDs.M_ZaiShiwakeJisho.NewM_ZaiShiwakeJishoRow()
            JishoDr.NJimushoID = Me.UserContext.JimushoID
            JishoDr.NNaibuID = Me.UserContext.Komonsaki.NaibuID
            JishoDr.NEntryStyleKbn = 0
            JishoDr.NJishoID = Me.KanriJishoID
            JishoDr.NJishoCode = Me.txtJishoCode.Text
            JishoDr.NTorihikiTekiyoName = txtTorihikiTekiyoName.DBValue()
            JishoDr.NTorihikiTekiyoNameFurigana = txtTorihikiTekiyoNameFurigana.DBValue()
            JishoDs.M_ZaiShiwakeJisho.AddM_ZaiShiwakeJishoRow(JishoDr)

            dataHolder.ZaiShiwakeJisho = JishoDs

            '  明細設定
            ds = New ZaiShiwakeJishoMeisaiData
            Dim dr As DataRow

            ' Every row in the view is sent, not just the rows shown in the grid. ImportRow
            ' matches columns by name, so view columns that the master table lacks are dropped.
            ' ShiwakeJishoMeisaiView must not be Nothing on this path.
            For Each dr In ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Rows
                ds.M_ZaiShiwakeJishoMeisai.ImportRow(dr)
            Next
            dataHolder.ZaiShiwakeJishoMeisai = ds
        End If
        Dim gateway As New ZaiMsShiwakeJishoZaimu2InputBusinessLogicGW
        gateway.SetData(Me.UserContext, dataHolder)

        ' In multi-user mode, the dictionary master is also marked as updated through the common
        ' gateway after the save call.
        If ZaiFwUIUtil.IsMultiUserEnable Then
            Dim comGw As New ZaiFwCommonLogicGW
            comGw.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.Jisho, "", "", Nothing, Nothing)
        End If

        ' When TransitionKbn is False the owner form must be a frmZaiMsShiwakeJishoList, or the
        ' CType cast throws. Otherwise the change is recorded on m_ShiwakeJishoZaimu2InputHolder.
        If TransitionKbn = False Then  '会計以外

            '呼出元の仕訳辞書一覧に更新を通知する
            CType(myOwnerForm, frmZaiMsShiwakeJishoList).IsShiwakeJishoKoushin = True

        Else                         '会計

            m_ShiwakeJishoZaimu2InputHolder.IsModified = True

        End If

    End Sub

#End Region

#End Region

#Region "Method - Protected"

    ''' <summary>
    ''' 帳票の初期値設定後に呼び出されます。
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub FormOpend()

        ' スプレッドのサイズが変更されたかどうかのフラグを初期化します。
        Me.m_MRowSheetSizeChanged = False

        ' ActiveControl is read without a Nothing check, so the form must have a focused control
        ' when this runs. The guide opens only when the debit account code has focus.
        If ActiveControl.Name.Equals(uclKariKamokuCode.Name) Then

            ShowImplantGuide()

        End If

    End Sub

    ''' <summary>
    ''' 子画面から戻ってきたときの処理を行います
    ''' </summary>
    ''' <param name="childFormName">戻ってきた子画面名</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        ' Only a search result with at least one voucher is applied. A result with zero rows
        ' returns early and is neither disposed nor cleared.
        If childFormName.Equals(GetType(frmZaiMsShiwakeJishoShiwakeSearchShiji).Name) = True Then
            If SelectTannitsuDenpyo IsNot Nothing Then
                If SelectTannitsuDenpyo.C_ZaiTannitsuInfo.Count = 0 Then
                    Return
                End If
                '選択された伝票を、仕訳辞書明細に反映する
                ImportShiwakeJishoMeisai(SelectTannitsuDenpyo)
                RefreshForm()
                ' Disposed and reset after the import and refresh, so the same selection cannot be
                ' applied again on a later close.
                SelectTannitsuDenpyo.Dispose()
                SelectTannitsuDenpyo = Nothing
            End If

        ElseIf childFormName.Equals(GetType(frmZaiMsShiwakeJishoList).Name) = True Then

            ' A JishoID of 0 or the same ID as before means no new dictionary was chosen, and the
            ' current details are kept.
            If JishoID = 0 Then

                Return

            End If

            If JishoID = beforeJishoID Then

                Return

            End If

            ' The snapshot is taken before ShiwakeJishoMeisaiView is replaced below. On the first
            ' switch (beforeJishoID 0) it copies the current details; after that it copies
            ' TannitsuMeisaiView, and only if that exists.
            If beforeJishoID = 0 Then

                TmpJishoMeisaiView = CType(ShiwakeJishoMeisaiView.Copy(), VZaiShiwakeJishoMeisaiData)

            Else

                If TannitsuMeisaiView IsNot Nothing Then
                    TmpJishoMeisaiView = CType(TannitsuMeisaiView.Copy(), VZaiShiwakeJishoMeisaiData)
                End If

            End If

            Dim srv As New ZaiMsShiwakeJishoZaimu2InputBusinessLogicGW
            Dim dataHolder As ZaiMsShiwakeJishoZaimu2InputResultData
            '選択された仕訳辞書の情報を取得する
            dataHolder = srv.GetDataShiwakeJishoMeisai(Me.UserContext, JishoID)
            '取得した明細情報を設定する
            Me.ShiwakeJishoMeisaiView = dataHolder.VZaiShiwakeJishoMeisai
            ' The next detail ID continues after the loaded rows. For example, if the highest
            ' MeisaiID is 7, KanriMeisaiID becomes 8.
            KanriMeisaiID = NullReplace.NInt(ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Compute("MAX(MeisaiID)", String.Empty)) + 1

            '変更フラグを落とす
            isMeisaiModified = False

            '辞書明細を生成する
            ImportTannitsuToJishoMeisai()
            ' 処理区分の設定
            SetShiwakeJishoArea()

            '画面をリフレッシュする
            RefreshForm()

        End If

    End Sub

#End Region

#Region "Method - Private"

    ''' <summary>
    ''' 仕訳伝票一覧のスクロール処理を行います
    ''' </summary>
    ''' <param name="value">移動先のインデックス</param>
    ''' <remarks></remarks>
    Private Sub ScrollDenpyo(ByVal value As Integer)

        ' 表示されている伝票の件数を超える位置への移動指示がある場合は、
        ' スクロールバーの範囲内に移動位置を補正する
        If vsbDenpyoIchiran.Maximum < value Then
            ' Only the upper bound is clamped to Maximum; a value below the scrollbar's Minimum is
            ' passed on unchanged.
            value = vsbDenpyoIchiran.Maximum
        End If

        ' スクロールバーが同じ値だったらイベントが実行されないため
        ' 自力で実行する
        If vsbDenpyoIchiran.Value = value Then
            ' 値をセットする
            vsbDenpyoIchiran.Value = value
            ' Setting Value to its current value does not raise ValueChanged, so the handler is
            ' called directly to make sure the list is still scrolled or redrawn.
            Me.vsbDenpyoIchiran_ValueChanged(vsbDenpyoIchiran, New EventArgs)
        Else
            ' 指定された位置へスクロールする
            vsbDenpyoIchiran.Value = value
        End If

    End Sub


    ''' <summary>
    ''' 勘定科目コード情報を取得します
    ''' </summary>
    ''' <returns>勘定科目コードX2（同一の場合、2つ目は存在しない）</returns>
    Private Function GetKanjoKamokuData() As ZaiKanjoKamokuData

        ' Returns zero, one or two rows: the debit account first, then the credit account only if
        ' there is no debit account or its KamokuNaibuID differs. For example, both sides set to
        ' the same account give one row.
        Dim kanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim retKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kanjoKamokuData As New ZaiKanjoKamokuData

        kanjoKamoku = uclKariKamokuCode.GetSelectRow()
        retKanjoKamoku = uclKashiKamokuCode.GetSelectRow()

        If kanjoKamoku IsNot Nothing Then
            kanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(kanjoKamoku)
        End If

        If retKanjoKamoku IsNot Nothing Then
            If kanjoKamoku IsNot Nothing Then
                If kanjoKamoku.KamokuNaibuID <> retKanjoKamoku.KamokuNaibuID Then
                    kanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(retKanjoKamoku)
                End If
            Else
                kanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(retKanjoKamoku)
            End If
        End If

        Return kanjoKamokuData

    End Function

    ''' <summary>
    ''' 補助科目コード情報を取得します
    ''' </summary>
    ''' <returns>補助科目コードX2（同一の場合、2つ目は存在しない）</returns>
    Private Function GetHojoKamokuData() As ZaiHojoKamokuData

        Dim kanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim retKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim hojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim retHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim hojoKamokuData As New ZaiHojoKamokuData

        kanjoKamoku = uclKariKamokuCode.GetSelectRow()
        retKanjoKamoku = uclKashiKamokuCode.GetSelectRow()
        hojoKamoku = uclKariHojoCode.GetSelectRow()
        retHojoKamoku = uclKashiHojoCode.GetSelectRow()

        ' Same de-duplication as for accounts, but a credit row counts as a duplicate only when
        ' both KamokuNaibuID and HojoNaibuID equal the debit row's.
        If hojoKamoku IsNot Nothing Then
            hojoKamokuData.M_ZaiHojoKamoku.ImportRow(hojoKamoku)
        End If

        If retHojoKamoku IsNot Nothing Then
            If hojoKamoku IsNot Nothing Then
                If hojoKamoku.KamokuNaibuID <> retHojoKamoku.KamokuNaibuID OrElse hojoKamoku.HojoNaibuID <> retHojoKamoku.HojoNaibuID Then
                    hojoKamokuData.M_ZaiHojoKamoku.ImportRow(retHojoKamoku)
                End If
            Else
                hojoKamokuData.M_ZaiHojoKamoku.ImportRow(retHojoKamoku)
            End If
        End If

        Return hojoKamokuData

    End Function

    ''' <summary>
    ''' 部門コード情報を取得します
    ''' </summary>
    ''' <returns>部門コードX2（同一の場合、2つ目は存在しない）</returns>
    Private Function GetBumonData() As CmmZaiKomonsakiBumonInfoData

        Dim bumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim retBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim bumonData As New CmmZaiKomonsakiBumonInfoData

        bumon = uclKariBumonCode.GetSelectRow()
        retBumon = uclKashiBumonCode.GetSelectRow()

        If bumon IsNot Nothing Then
            bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumon)
        End If

        ' The credit department is added only when no debit department is selected or its
        ' BumonNaibuID differs, so the table never holds the same department twice.
        If retBumon IsNot Nothing Then
            If bumon IsNot Nothing Then
                If bumon.BumonNaibuID <> retBumon.BumonNaibuID Then
                    bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(retBumon)
                End If
            Else
                bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(retBumon)
            End If
        End If

        Return bumonData

    End Function

    ''' <summary>
    ''' 請求区分の値を返す
    ''' </summary>
    ''' <returns>請求区分の値</returns>
    ''' <remarks>課税区分から取得する</remarks>
    Private Function GetSeikyuKbn(ByVal kazeiKbn As Object) As Object

        Dim retVal As Object = DBNull.Value

        ' DBNull is returned unchanged; a lookup that finds no row also returns DBNull, which
        ' callers treat as neither "1" nor "2".
        If kazeiKbn Is DBNull.Value Then
            Return retVal
        End If

        Dim dr As ZaiKazeiKbnData.M_ZaiKazeiKbnRow()
        ' The argument is formatted straight into the filter text. For example, 3 becomes
        ' "KazeiKbn = 3", and an argument of 0 matches a KazeiKbn of 0.
        dr = DirectCast(Me.KazeiKbnData.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", kazeiKbn)), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
        ' Only the first matching row is used: SeikyuYukoKbn False gives "2" and True gives "1".
        If dr.Length > 0 Then
            If dr(0).SeikyuYukoKbn = False Then
                retVal = "2"
            Else
                retVal = "1"
            End If
        End If

        Return retVal

    End Function

#End Region

End Class
