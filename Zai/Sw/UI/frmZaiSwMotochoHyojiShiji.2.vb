' Runs the ledger display-instruction screen. Load first takes the parent holder values from the
' DataHolder, fetches one result-data object through ZaiSwMotochoHyojiShijiBusinessLogicGW, and
' enables or disables the search controls according to the first rows of the basic-info and
' komonsaki tables. The read-only properties below all read through that one result object, so
' they only work between Load assigning it and Disposed clearing it. Function-key handlers open
' dialogs (colour instruction, print style, search-pattern entry), write accepted values back into
' the shared holders, and refresh the screen. Closing hands the result data back to the same
' gateway only when isDataModified is set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports Infragistics.Win.Misc
Imports System.ComponentModel

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits frmZaiFwFormBase

#Region "プロパティ"

    ''' <summary>
    ''' データホルダー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property MotochoHyojiShijiResultData() As ZaiSwMotochoHyojiShijiResultData
        Get
            ' Backing field shared by every data property below; in this file it is assigned in
            ' Load and set to Nothing in Disposed.
            Return m_MotochoHyojiShijiResultData
        End Get
        Set(ByVal value As ZaiSwMotochoHyojiShijiResultData)
            m_MotochoHyojiShijiResultData = value
        End Set
    End Property

    ''' <summary>
    ''' 顧問先情報格納領域
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            ' No null check: reading this before Load has assigned the result data, or after
            ' Disposed has cleared it, throws a NullReferenceException. Load reads it through
            ' Item(0), so the table must hold at least one row.
            Return m_MotochoHyojiShijiResultData.CmmKomonsakiInfo
        End Get
    End Property

    ''' <summary>
    ''' 基本情報格納領域
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property BasicInfoData() As ZaiBasicInfoData
        Get
            ' Same lifetime rule as KomonsakiInfoData; callers index row 0 of M_ZaiBasicInfo, so
            ' an empty table throws inside Load's Try and the form closes.
            Return m_MotochoHyojiShijiResultData.ZaiBasicInfo
        End Get
    End Property

    ''' <summary>
    ''' 課税区分格納領域
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KazeiKbnData() As ZaiKazeiKbnData
        Get
            ' Delegates to the result data like the other accessors; it has no cache of its own.
            Return m_MotochoHyojiShijiResultData.ZaiKazeiKbn
        End Get
    End Property

    ''' <summary>
    ''' 検索パターン格納領域
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property MotoChoSearchPatternData() As ZaiMotoChoSearchPatternData
        Get
            ' Search patterns live inside the shared result object, so edits to this table travel
            ' with it when Closing passes the object to SetData.
            Return m_MotochoHyojiShijiResultData.ZaiMotoChoSearchPattern
        End Get
        Set(ByVal value As ZaiMotoChoSearchPatternData)
            ' Replacing the table here swaps the reference held by the result data, so the next
            ' save sends the new table, not the old one.
            m_MotochoHyojiShijiResultData.ZaiMotoChoSearchPattern = value
        End Set
    End Property

    ''' <summary>
    ''' 追加機能ライセンス有り無しフラグ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property HasOptionLicenceVer27() As Boolean
        Get
            ' Read-only outside Load; it is fixed once per form instance by the option-licence
            ' check there and decides whether SF4 is offered.
            Return m_HasOptionLicenceVer27
        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' 画面ロード時に発生する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoHyojiShiji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '2020/11/26 Add検索パターン MSTier Start

        Try
            '自分のデータホルダーを取り出す。
            m_ShiwakeInputBaseDataHolder = CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)

            '親画面のデータホルダーをメンバーに取り出す。
            myDataHolder = CType(m_ShiwakeInputBaseDataHolder.DataHolder(), ZaiSwMotochoHyojiShijiHolder)

            ''管理項目設定マスタ情報取得処理
            MotochoHyojiShijiResultData = New ZaiSwMotochoHyojiShijiBusinessLogicGW().GetData(Me.UserContext)

            '2023/02/21 追加機能ライセンス製品 Start
            If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27") = FwkConst.OptionLicenceKbn.Licence Then
                ' Only an exact match with FwkConst.OptionLicenceKbn.Licence counts as licensed;
                ' any other kbn value leaves the flag False and SF4 disabled.
                m_HasOptionLicenceVer27 = True
            Else
                m_HasOptionLicenceVer27 = False
            End If
            '2023/02/21 追加機能ライセンス製品 End

            '2021/07/30 Add 特例処理対応 Start
            '特例コンボボックスに値を設定する。
            SetCmbTokurei()
            '2021/07/30 Add 特例処理対応 End

            '発生取込として取り込める仕訳の種類を発生取込コンボボックスに設定する。
            SetCboImportShiwake()

            'メニューの初期設定
            InitShiwakeMenu()

            '案内コントロールの初期設定を行う
            guiShiwakeGuide.InitializeGuide()

            ' The combo is rebuilt from the pattern table before an index is chosen; index 0 is
            ' the blank entry that F7 skips and F8 refuses to delete, so the screen opens with no
            ' pattern selected.
            SetSearchPatternNameItems()
            cboSearchPatternName.SelectedIndex = 0

            'シリアルナンバーの取得
            maxSerialNumber = NullReplace.NInt(MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.Compute("MAX(SerialNumber)", String.Empty))

            '会計期間区分設定
            If myDataHolder.KiKbn = ZaiFwConst.KiKbn.Zaigen Then
                ' The label shows one of two fixed period names; a KiKbn that is neither Zaigen
                ' nor Yokuki leaves the label text untouched.
                lblKiKbn.Text = "当期"
            ElseIf myDataHolder.KiKbn = ZaiFwConst.KiKbn.Yokuki Then
                lblKiKbn.Text = "翌期"
            End If

            '　上部：期間From(From月)と期間To(To月)
            uclFromMonth.KiKbn = myDataHolder.KiKbn
            ' On each month editor KiKbn is assigned before Value, so the period kbn is already
            ' set when the month from the parent holder is written.
            uclFromMonth.Value = myDataHolder.FromTsuki
            uclToMonth.KiKbn = myDataHolder.KiKbn
            uclToMonth.Value = myDataHolder.ToTsuki

            '上部：科目CD・科目枝番CDと補助科目CD・補助科目枝番CD
            Me.uclKamokuHojoCode.SetKamokuNaibuIDDBValue(myDataHolder.KamokuNaibuID)
            Me.uclKamokuHojoCode.SetHojoNaibuIDDBValue(myDataHolder.HojoNaibuID)

            '色分表示指示の設定
            SetColorShiji()   '2020/10/20 ★★修正 Test200 検索パターンの色、色分表示指示の色が異なる場合がある

            ' Every tax-kbn setting comes from row 0 of the komonsaki table, and both the From and
            ' To editors get identical KazeiType, JigyoBunnruiType and KiKbn values so the range
            ' shares one context.
            uclFromSearchKazeiKbn.KazeiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn
            uclFromSearchKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).JigyobunruiKbn
            uclFromSearchKazeiKbn.KiKbn = myDataHolder.KiKbn
            uclToSearchKazeiKbn.KazeiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn
            uclToSearchKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).JigyobunruiKbn
            uclToSearchKazeiKbn.KiKbn = myDataHolder.KiKbn

            ' The tax-rate kbn editor gets a valid date worked out from the same KiKbn as the
            ' month editors, so both follow the period chosen on the parent screen.
            uclSearchZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, myDataHolder.KiKbn)

            '部門管理使用区分設定
            If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
                If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                    uclFromSearchBumonCode.IsHasseiBumon = False
                    uclFromSearchBumonCode.IsKyotsuhiBumon = False
                    uclFromSearchBumonCode.IsProject = True
                    uclFromSearchBumonCode.IsKansetsuhi = True

                    uclToSearchBumonCode.IsHasseiBumon = False
                    uclToSearchBumonCode.IsKyotsuhiBumon = False
                    uclToSearchBumonCode.IsProject = True
                    uclToSearchBumonCode.IsKansetsuhi = True
                End If
            Else
                '2012/03/14 修正 -------------------
                If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                    ' Bumon and project both on: all four entry kinds (hassei, kyotsuhi, project,
                    ' kansetsuhi) are allowed in both range editors.
                    uclFromSearchBumonCode.IsHasseiBumon = True
                    uclFromSearchBumonCode.IsKyotsuhiBumon = True
                    uclFromSearchBumonCode.IsProject = True
                    uclFromSearchBumonCode.IsKansetsuhi = True

                    uclToSearchBumonCode.IsHasseiBumon = True
                    uclToSearchBumonCode.IsKyotsuhiBumon = True
                    uclToSearchBumonCode.IsProject = True
                    uclToSearchBumonCode.IsKansetsuhi = True
                Else
                    '2012/03/14 修正 -------------------
                    uclFromSearchBumonCode.IsHasseiBumon = True
                    ' Bumon on and project off: only hassei and kyotsuhi bumon are allowed;
                    ' project and kansetsuhi are turned off in both editors.
                    uclFromSearchBumonCode.IsKyotsuhiBumon = True
                    uclFromSearchBumonCode.IsProject = False
                    uclFromSearchBumonCode.IsKansetsuhi = False

                    uclToSearchBumonCode.IsHasseiBumon = True
                    uclToSearchBumonCode.IsKyotsuhiBumon = True
                    uclToSearchBumonCode.IsProject = False
                    uclToSearchBumonCode.IsKansetsuhi = False
                End If
            End If

            ' A KamokuCode of -1 after the ID was set disables the bumon inputs. The next check
            ' disables them too when bumon management is off, so either condition on its own is
            ' enough.
            If uclKamokuHojoCode.KamokuCode = -1 Then
                uclBumon.Enabled = False
                uclBumonCode.Enabled = False
            End If

            ' Runs even if the previous check has already disabled the controls; setting Enabled
            ' to False twice has no other effect.
            If Not BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
                uclBumon.Enabled = False
                uclBumonCode.Enabled = False
            End If

            '2013/08/09 総取引処理対応 Add Start
            If Not BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso Not BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                ' The bumon search range is usable whenever either bumon or project management is
                ' on, which matches the flag combinations set above.
                uclSearchBumonCode.Enabled = False
                uclFromSearchBumonCode.Enabled = False
                uclToSearchBumonCode.Enabled = False
            End If
            '2013/08/09 総取引処理対応 Add End

            'requirement_0377 Start    非課税/消費税考慮なしの場合の制控除項目に関する制御
            '非課税の場合は制控除項目を使用しない。
            If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso Not BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
                ' Runs only when the komonsaki KazeiKbn is the string "0" and
                ' MenzeiShohizeiCalcKbn is False. Every tax-related colour and search control is
                ' then disabled, together with the F5 key below.
                gpbColorShiji.Enabled = False
                gpbKeigenZeiColorShiji.Enabled = False
                uclSearchInputKbn.Enabled = False
                pnlSearchInputKbn.Enabled = False
                uclSearchZeiritsu.Enabled = False
                uclSearchZeiritsuKbn.Enabled = False
                uclSearchKazeiKbn.Enabled = False
                uclFromSearchKazeiKbn.Enabled = False
                uclToSearchKazeiKbn.Enabled = False
                uclSearchSeikyuKbn.Enabled = False
                cmbSeikyuKbn.Enabled = False
                uclSearchZeikomiSanmanKbn.Enabled = False
                pnlSearchZeikomiSanmanKbn.Enabled = False
                '2021/07/30 Change 特例処理対応 Start
                uclTokurei.Enabled = False
                cmbTokurei.Enabled = False
                '2021/07/30 Change 特例処理対応 End

                'F5:色分表示指示コントロールの利用不可とする。
                Me.uclBaseFunction.F5KeyText = String.Empty
                ' Clearing the key text as well as disabling it leaves F5 blank on the function
                ' bar. The F5 handler has no enabled check of its own, so this flag is what keeps
                ' it from being used.
                Me.uclBaseFunction.F5Enabled = False

            End If
            'requirement_0377 End

            '追加機能を利用する場合のみSF4が有効になる.
            If HasOptionLicenceVer27 Then
                ' The key caption spans two lines through vbCrLf; both caption and enabled state
                ' follow the licence flag, and the SF4 handler checks SF4Enabled again before
                ' opening the menu.
                Me.uclBaseFunction.SF4KeyText = "機能一覧" & vbCrLf & "メニュー"
                Me.uclBaseFunction.SF4Enabled = True
            Else
                Me.uclBaseFunction.SF4KeyText = String.Empty
                Me.uclBaseFunction.SF4Enabled = False
            End If

            '2013/05/20 追加 -- 未処理行・バックアップデータからの呼び出しの場合
            If m_ShiwakeInputBaseDataHolder.MainInputKbn = False Then
                '検索パターン登録を使用不可とする
                Me.uclBaseFunction.F7KeyText = String.Empty
                ' When MainInputKbn is False, pattern registration (F7) and deletion (F8) are both
                ' switched off; their handlers check these Enabled flags and return at once.
                Me.uclBaseFunction.F7Enabled = False
                '検索パターン削除を使用不可とする
                Me.uclBaseFunction.F8KeyText = String.Empty
                Me.uclBaseFunction.F8Enabled = False
            End If
            '2013/05/20 追加 --

            '2013/06/26 モード設定追加
            optMotoChoKinoKbn0.Checked = True

            '2021/05/14 追加 入力注意表示対応 Start
            CautionVisibleControl()
            '2021/05/14 追加 入力注意表示対応 End

        Catch ex As Exception
            ' Any failure during setup shows the message, closes the form and returns, so no
            ' control is left half-initialized and visible.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
            Return
        End Try

        '2020/11/26 Add検索パターン MSTier End

    End Sub

    ''' <summary>
    ''' キー押下時に発生する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoHyojiShiji_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            ' Only Shift+F4 is marked Handled; plain F4 and every other key pass through
            ' unchanged.
            Select Case e.KeyCode
                Case System.Windows.Forms.Keys.F4
                    If e.Shift Then
                        e.Handled = True
                    End If
                Case Else
                    '' なにもしない
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 画面終了時に発生する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoHyojiShiji_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Closing is never cancelled here. A failed save is reported, but the form still closes
        ' and the data is not retried.
        Try
            '検索パターンデータを保存する
            If isDataModified Then
                ' The whole result object, including any pattern table replaced through
                ' MotoChoSearchPatternData, goes to the gateway; nothing is sent when
                ' isDataModified is False.
                Dim data As ZaiSwMotochoHyojiShijiBusinessLogicGW = New ZaiSwMotochoHyojiShijiBusinessLogicGW()
                data.SetData(UserContext, MotochoHyojiShijiResultData)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs in Finally, so the holder reference is dropped whether or not the save
            ' succeeded.
            motochoInputHolder = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 画面閉じた時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoHyojiShiji_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Clearing these references after dispose makes any later property access fail fast with a
        ' NullReferenceException, since every data property reads m_MotochoHyojiShijiResultData.
        m_MotochoHyojiShijiResultData = Nothing
        motochoInputHolder = Nothing
        m_ShiwakeInputBaseDataHolder = Nothing
        myDataHolder = Nothing

    End Sub

    ''' <summary>
    ''' F5キーが押された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        Try
            ' The colour dialog is seeded from the current ColorSearchShijiData. The row and
            ' keigen back colours sit on the outer holder object, and the kbn values sit on its
            ' inner ColorSearchShijiData.
            Using f As New frmZaiSwMotochoColorSearchShiji
                f.KomonsakiInfoData = KomonsakiInfoData
                f.KiKbn = myDataHolder.KiKbn

                f.InputKbn = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn
                f.ZeiritsuKbn = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn
                f.KazeiKbnFrom = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom
                f.KazeiKbnTo = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo
                f.SeikyuKbn = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn
                f.RowBackColor = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor
                f.KeigenZeiColorDisplayKbn = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.KeigenZeiColorDisplayKbn
                f.KeigenZeiBackColor = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor
                ' ForcedUseZeiritsuKbn is passed as Nothing, so the dialog gets no forced tax-rate
                ' kbn from this screen.
                f.ForcedUseZeiritsuKbn = Nothing
                ' Values are written back only on DialogResult.OK; any other result leaves both
                ' holder objects exactly as they were.
                If FormController.Instance.ShowDialog(f, Me, Nothing) = System.Windows.Forms.DialogResult.OK Then
                    With m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
                        ' The kbn values go to the inner object and the two colours to the outer
                        ' one, mirroring how the dialog was seeded.
                        .ColorInputKbn = f.InputKbn
                        .ColorZeiritsuKbn = f.ZeiritsuKbn
                        .ColorKazeiKbnFrom = f.KazeiKbnFrom
                        .ColorKazeiKbnTo = f.KazeiKbnTo
                        .ColorSeikyuKbn = f.SeikyuKbn
                        .KeigenZeiColorDisplayKbn = f.KeigenZeiColorDisplayKbn
                    End With

                    With m_ShiwakeInputBaseDataHolder.ColorSearchShijiData
                        .BackColor = f.RowBackColor
                        .KeigenBackColor = f.KeigenZeiBackColor
                    End With

                    '色分表示の設定
                    SetColorShiji()
                End If
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("色分表示指示画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    '''  F6:出力様式キータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        '2020/11/26 Change検索パターン MSTier Start

        Try
            ' Checks the key state first, so a disabled F6 does nothing even if the event is
            ' raised.
            If Not Me.uclBaseFunction.F6Enabled Then Return

            ' The dialog's result is ignored; the caution display is refreshed after the dialog
            ' closes however it was left.
            Using frm As New frmZaiFw2PrintStyleInput
                '出力様式入力画面を開く
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

            '2021/05/14 追加 入力注意表示対応 Start
            CautionVisibleControl()
            '2021/05/14 追加 入力注意表示対応 End

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

        '2020/11/26 Change検索パターン MSTier End

    End Sub

    ''' <summary>
    ''' F7:検索パターン登録キータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        '2020/11/26 Change検索パターン MSTier Start

        Try

            ' Also covers the case where Load disabled F7 because MainInputKbn was False.
            If Not Me.uclBaseFunction.F7Enabled Then Return

            '検索パターン登録画面を開く
            Using frm As New frmZaiSwNikkichoSearchPatternInput

                'バリデーションチェック、仕訳存在チェックを行い、NGの場合は終了
                If Not Me.Validate OrElse Not IsValidMotochoHyojiShiji() Then
                    Return
                End If

                'コンボボックスの項目をString型配列で表す(ただし、先頭の0番目の空白項目を除く)
                Dim searchPatternNameList(cboSearchPatternName.Items.Count - 2) As String
                For j As Integer = 1 To cboSearchPatternName.Items.Count - 1
                    searchPatternNameList(j - 1) = CType(cboSearchPatternName.Items(j).Content, String)
                Next

                '画面項目を設定
                frm.SearchPatternName = cboSearchPatternName.DisplayText
                frm.SearchPatternNameList = searchPatternNameList

                '検索パターン登録画面を開く
                FormController.Instance.ShowDialog(frm, Me, Nothing)

                '登録処理か更新処理が行われた場合にコンボボックスを更新する
                Select Case frm.ResultValue

                    ' Cancel returns before the combo is rebuilt, so the list and the selection
                    ' stay exactly as they were.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Cancel
                        'キャンセルの場合は終了
                        Return

                    ' A new name is appended and selected as the last item before SaveData, so
                    ' SaveData works with the new selection; the combo is then rebuilt below.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Insert
                        '行追加の場合
                        isChagePattern = False
                        'コンボボックス項目追加
                        cboSearchPatternName.Items.Add(New ComboItem(frm.SearchPatternName))
                        '表示インデックスを一番後ろにする
                        cboSearchPatternName.SelectedIndex = cboSearchPatternName.Items.Count - 1
                        '保存
                        SaveData()

                    ' For an update the existing entry is located by name through FindString from
                    ' index 0, selected, and saved.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Update
                        '行更新の場合
                        isChagePattern = False
                        '更新された項目の選択
                        cboSearchPatternName.SelectedIndex = cboSearchPatternName.FindString(frm.SearchPatternName, 0, CType(0, TargetMember))
                        '保存
                        SaveData()

                End Select

                'コンボボックス更新
                SetSearchPatternNameItems()
                '表示項目を該当行に設定
                cboSearchPatternName.SelectedIndex = cboSearchPatternName.FindString(frm.SearchPatternName, 0, CType(0, TargetMember))

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:検索パターン登録が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

        '2020/11/26 Change検索パターン MSTier End

    End Sub

    ''' <summary>
    '''  F8:検索パターン削除キータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        '2020/11/26 Change検索パターン MSTier Start

        Try

            ' The Enabled check also blocks deletion when Load disabled F8 for non-main input.
            If Not Me.uclBaseFunction.F8Enabled Then Return

            '先頭の0番目(空白項目)ではない場合
            If cboSearchPatternName.SelectedIndex <> 0 Then

                'メッセージを表示、はい(yes)の場合選択パターンを削除
                If UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    DeleteSearchPatternNameItem()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:検索パターン削除が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

        '2020/11/26 Change検索パターン MSTier End

    End Sub

    ''' <summary>
    ''' F10キーが押された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            ' Only moves focus; nothing is validated or saved at this step.
            If Not Me.uclBaseFunction.F10Enabled Then Return

            '2012/01/29 追加 ---
            '確認ボタンへフォーカスを移動する
            btnBaseAffirmation.Focus()
            '2012/01/29 追加 ---
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へが押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' F12キーが押された時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' EvasionValid runs before Close, so whatever it sets up is already in place when the
            ' Closing handler decides whether to save.
            If Not Me.uclBaseFunction.F12Enabled Then Return

            EvasionValid()

            ' Close raises Closing, which may pass the result data to SetData, and then Disposed,
            ' which clears the references.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' SF2案内前進キータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try
            ' Returns quietly when SF2 is disabled.
            If Not uclBaseFunction.SF2Enabled Then
                Return
            End If

            Dim tsuki As ZaiFwTsukiAppointTextEditor = New ZaiFwTsukiAppointTextEditor
            Dim kamokuHojo As ZaiFwKamokuHojoIDTextEditor = New ZaiFwKamokuHojoIDTextEditor
            Dim bumon As ZaiFwBumonIDTextEditor = New ZaiFwBumonIDTextEditor
            Dim Kazei As ZaiFwKazeiKbnTextEditor = New ZaiFwKazeiKbnTextEditor

            ' The active control is tested against four editor types in turn; the first match
            ' scrolls its own list forward and returns, so the guide scrolls only when the focus
            ' is on none of them.
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                tsuki = CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                tsuki.PageScroll(True)
                Return
            End If
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                kamokuHojo = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                kamokuHojo.PageScroll(True)
                Return
            End If

            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                bumon = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                bumon.PageScroll(True)
                Return
            End If

            If TypeOf Me.ActiveControl Is ZaiFwKazeiKbnTextEditor Then
                Kazei = CType(Me.ActiveControl, ZaiFwKazeiKbnTextEditor)
                Kazei.PageScroll(True)
                Return
            End If


            ' Fallback when the focused control is not one of the four editor types: the shared
            ' guide scrolls forward.
            guiShiwakeGuide.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' SF3案内後退キータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try
            If Not uclBaseFunction.SF3Enabled Then
                Return
            End If

            Dim tsuki As ZaiFwTsukiAppointTextEditor = New ZaiFwTsukiAppointTextEditor
            Dim kamokuHojo As ZaiFwKamokuHojoIDTextEditor = New ZaiFwKamokuHojoIDTextEditor
            Dim bumon As ZaiFwBumonIDTextEditor = New ZaiFwBumonIDTextEditor
            Dim kazei As ZaiFwKazeiKbnTextEditor = New ZaiFwKazeiKbnTextEditor

            ' Same dispatch as SF2, but PageScroll(False) scrolls backward; the check order and
            ' the guide fallback are identical.
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                tsuki = CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                tsuki.PageScroll(False)
                Return
            End If
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                kamokuHojo = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                kamokuHojo.PageScroll(False)
                Return
            End If

            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                bumon = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                bumon.PageScroll(False)
                Return
            End If

            If TypeOf Me.ActiveControl Is ZaiFwKazeiKbnTextEditor Then
                kazei = CType(Me.ActiveControl, ZaiFwKazeiKbnTextEditor)
                kazei.PageScroll(False)
                Return
            End If


            ' The guide scrolls backward only when no editor type matched.
            guiShiwakeGuide.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' SF4:機能一覧メニューキータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF4KeyDown() Handles uclBaseFunction.SF4KeyDown

        Try
            ' SF4Enabled follows the licence flag set in Load, so the menu opens only for a
            ' licensed option.
            If Not Me.uclBaseFunction.SF4Enabled Then Return

            'メニューボタンが押下された時の処理
            ShowKinoListMenu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF4:機能一覧メニューが押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub


    ''' <summary>
    ''' SF12全終了キータイプされた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            ' Returns quietly when SF12 is disabled.
            If Not uclBaseFunction.SF12Enabled Then
                Return
            End If

            ' This clears only the parent holder's IsModified. This form's Closing checks its own
            ' isDataModified, so search patterns may still be saved while AllClose closes the
            ' screens.
            EvasionValid()

            'データを変更されていないことにし、全ての画面を閉じることが可能にする
            myDataHolder.IsModified = False
            '全ての画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

#End Region

End Class
