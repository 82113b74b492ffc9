' Provides shared helpers for the journal-entry input screens built on this base form. They
' refresh mark names on the per-day info rows, reorder those rows, and resolve tax-rate and
' billing classes from loaded master data. They also copy temporary-DB journal data to the main DB
' and hand state to other screens. Most paths read and rewrite
' ShiwakeInterfaceData.TannitsuInfoDs. Screen changes put a holder object into
' ShiwakeInputBaseDataHolder before asking FormController to open the next form. Several
' overridable members (WriteDB, GetShiwakeSortKey, ShowInputArea and others) are empty here, so
' SortTannitsuData and BasicCheck depend on what derived screens put in them.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports System.Reflection
Imports System.Collections.Generic
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits frmZaiFwShiwakeInputBase
    Implements IMessageFilter
#Region "Constants used only in this class"

#End Region

#Region "Private variables"
#End Region

#Region "Gateway Instances"

#End Region

#Region "Functions used in this screen"
    ''' <summary>
    ''' Refreshes the confirmation-mark name on each per-day row from the master returned by the
    ''' gateway, matched on JimushoID, NaibuID and KakuninMarkNaibuID. Rows with no mark ID are left
    ''' untouched. Rows whose mark is no longer in the master get a null name instead of keeping a
    ''' stale one.
    ''' </summary>
    Protected Sub ReBindKakuninMark()
        Dim gw As New ZaiFwKakuninMarkLogicGW
        Dim mst As ZaiKakuninMarkData.M_ZaiKakuninMarkDataTable = gw.GetKakuninMark(UserContext).M_ZaiKakuninMark
        For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo
            If row.IsKakuninMarkNaibuIDNull Then
                Continue For
            End If
            Dim mstRow As ZaiKakuninMarkData.M_ZaiKakuninMarkRow = mst.FindByJimushoIDNaibuIDKakuninMarkNaibuID(row.JimushoID, row.NaibuID, row.KakuninMarkNaibuID)
            If mstRow IsNot Nothing Then
                row.NKakuninMarkName = mstRow.NKakuninMarkName
            Else
                row.SetKakuninMarkNameNull()
            End If
        Next

        ' Marks the refreshed names as unchanged, so a later change scan of this table does not
        ' treat them as user edits.
        ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 引数に渡されたオブジェクトが入力エラー状態かを返します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function IsError(ByVal sender As Object) As Boolean

        ' Checks the known editor types in order. Any other control, and Nothing, falls through to
        ' False, so a new editor type must be added here before its error state counts.
        If TypeOf (sender) Is JalnorexNumericEditor Then
            Return CType(sender, JalnorexNumericEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwKamokuIDTextEditor Then
            Return CType(sender, ZaiFwSwKamokuIDTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwHojoIDTextEditor Then
            Return CType(sender, ZaiFwSwHojoIDTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwBumonIDTextEditor Then
            Return CType(sender, ZaiFwSwBumonIDTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwInputKbnTextEditor Then
            Return CType(sender, ZaiFwSwInputKbnTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwZeiRitsuKbnTextEditor Then
            Return CType(sender, ZaiFwSwZeiRitsuKbnTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwKazeiKbnTextEditor Then
            Return CType(sender, ZaiFwSwKazeiKbnTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwSeikyuKbnTextEditor Then
            Return CType(sender, ZaiFwSwSeikyuKbnTextEditor).IsError
        ElseIf TypeOf (sender) Is ZaiFwSwTekiyoTextEditor Then
            Return CType(sender, ZaiFwSwTekiyoTextEditor).IsError
        End If

        Return False

    End Function

    ''' <summary>
    ''' 案内を表示する
    ''' </summary>
    ''' <param name="guideNumber">案内の番号</param>
    ''' <param name="targetControl">案内表示の基になる項目</param>
    ''' <remarks></remarks>
    Protected Sub ShowImplantGuide(ByVal guideNumber As ZaiFwConst.ImplantGuideNumber, ByVal targetControl As Control)
        ' Hides every guide first, so at most one guide is visible once the requested one is
        ' shown.
        HideGuide()
        DisplayGuide(guideNumber, targetControl, False)
        ' StackerBeforeImplantGuide is kept only when guideNumber equals KessanTsuki. Any other
        ' guide clears it.
        If guideNumber <> KessanTsuki Then
            StackerBeforeImplantGuide = Nothing
        End If
    End Sub

    ''' <summary>
    ''' 案内がある場合は隠す
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub HideGuide()
        ' Each guide instance is hidden one by one. A guide added to the form must also be added
        ' here, or it stays visible when another guide opens.
        KamokuGuide.HideGuide()
        HojoGuide.HideGuide()
        BumonGuide.HideGuide()
        ShohizeiGuide.HideGuide()
        RensoTekiyoGuide.HideGuide()
        KeyTekiyoGuide.HideGuide()
        CodeTekiyoGuide.HideGuide()
        TannitsuJishoGuide.HideGuide()
        ShiwakeStackerGuide.HideGuide()
    End Sub

    ''' <summary>
    ''' Reports a failure from the confirm button. SQL errors numbered -2 and 1205 only show the
    ''' wait message. Every other exception goes to the generic error dialog.
    ''' </summary>
    Protected Sub AffirmationException(ByVal ex As Exception)
        Dim isSqlException As Boolean = False

        ' Uses the innermost exception, so an SqlException wrapped in other exceptions still
        ' matches the number check.
        Dim nowException As System.Exception = ex.GetBaseException()

        If TypeOf nowException Is SqlClient.SqlException Then
            If CType(nowException, SqlClient.SqlException).Number = -2 OrElse CType(nowException, SqlClient.SqlException).Number = 1205 Then
                '接続がタイムアウトしたか、デッドロックが発生した
                'トランザクションは記帳画面で持っているので、記帳画面が死ねば解消されるはずである。
                'トランザクション期間中に更新をしない（数秒間のトランザクション）場合、発生率は低いと思われる。
                UIUtil.ShowMessage(UserContext, "Zai_Err_WriteWaitShiwake", "", "", "", "", "", "")
                Exit Sub
            End If
        End If
        ' Passes the original exception rather than the base one used for the SQL check.
        UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
    End Sub

    ''' <summary>
    ''' 仮DBに書き込まれた仕訳データを本DBに書き込む。
    ''' </summary>
    ''' <param name="isGetsujiSelecterMode"></param>
    ''' <remarks></remarks>
    Protected Overridable Sub WriteDB(Optional ByVal isGetsujiSelecterMode As Boolean = False)

    End Sub

    ''' <summary>
    ''' Empty in this class, so nothing happens unless a derived screen overrides it.
    ''' </summary>
    Protected Overridable Sub ReleaseFixKomoku()

    End Sub

    Protected Overridable Sub SetUpFixKomoku(ByVal targetCtrl As Control)

    End Sub

    ''' <summary>
    ''' 単日一覧で選択されたデータを入力エリアに表示する
    ''' </summary>
    ''' <param name="rowTannitsuInfo">単日情報データ行</param>
    Protected Overridable Sub ShowInputAreaTannitsuDenpyo(ByVal rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

    End Sub

    ''' <summary>
    ''' Has no body here, so this class returns Nothing rather than an empty array. Callers must
    ''' handle that unless a derived screen overrides it.
    ''' </summary>
    Public Overridable Function GetDenpyoNaibuID(ByVal searchDenpyoNo As Integer, ByVal searchTsukisu As Integer) As Integer()

    End Function

    ''' <summary>
    ''' Empty in this class. Derived screens decide how a slip is loaded into the input area.
    ''' </summary>
    Public Overridable Sub ShowInputArea(ByVal targetDenpyoNaibuID As Integer)

    End Sub

    ''' <summary>
    ''' 単日情報をソート
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SortTannitsuData()

        ' Rebuilds the per-day rows in the order given by GetShiwakeSortKey. The sorted rows are
        ' copied into a fresh dataset, then the shared dataset is cleared and refilled from that
        ' copy.
        Dim tanniData As CZaiTannitsuInfoData = Me.ShiwakeInterfaceData.TannitsuInfoDs
        Dim sortNumber As String = BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber
        Dim sortKey As String
        Dim rowTanni() As DataRow
        Dim newTanniData As New CZaiTannitsuInfoData

        ' The new table's primary key is cleared before importing rows into it.
        Dim tempCols As DataColumn() = newTanniData.C_ZaiTannitsuInfo.PrimaryKey

        newTanniData.C_ZaiTannitsuInfo.PrimaryKey = Nothing

        ' ソートキーを取得する
        sortKey = GetShiwakeSortKey()

        ' An empty filter selects every row, and the sort string comes from the overridable
        ' GetShiwakeSortKey, which returns Nothing in this class.
        rowTanni = tanniData.C_ZaiTannitsuInfo.Select("", sortKey)

        For Each r As DataRow In rowTanni
            newTanniData.C_ZaiTannitsuInfo.ImportRow(r)

        Next

        ' Clear empties every table of the shared dataset, so the Merge that follows adds the rows
        ' back in sorted order rather than matching them against existing ones.
        ShiwakeInterfaceData.TannitsuInfoDs.Clear()

        ' ソート結果を入れる
        ShiwakeInterfaceData.TannitsuInfoDs.Merge(newTanniData)

    End Sub

    ''' <summary>
    ''' ソートキーを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overridable Function GetShiwakeSortKey() As String

    End Function

    ''' <summary>
    ''' 指定された消費税区分に一致する軽減前の税率を返す
    ''' </summary>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function ReplaceZeiritsuKbn(ByVal zeiritsuKbn As Object) As Object
        ' A class that is not "*" and matches no rate record is treated as "*". For "*", the
        ' result is the class of the highest rate that is neither reduced nor IsBeforeTermNewTax.
        ' Example: rates 8 (reduced), 10 and 10 give the first 10-percent class, because only a
        ' strictly higher rate replaces the current pick. If no record qualifies, ret stays
        ' Nothing and Nothing is returned.
        Dim targetZeiritsuKbn As Object = zeiritsuKbn   ' アクション後に消費税区分が書き換わらないよう、束縛変数を用意する

        If NStr(targetZeiritsuKbn).Equals("*") = False Then
            ' 指定された消費税区分に一致する税率レコードが一つもない場合は未入力を返す
            If FwkZeiritsuData.Where(Function(row) row.ZeiritsuKbn.Equals(targetZeiritsuKbn)).Count = 0 Then
                targetZeiritsuKbn = "*"
            End If
        End If

        If NStr(targetZeiritsuKbn).Equals("*") Then
            ' Starting at -1 lets the first qualifying rate, including a zero rate, win the first
            ' comparison.
            Dim zeiritsu As Decimal = -1D
            Dim ret As Object
            For i As Integer = 0 To FwkZeiritsuData.Length - 1
                ' 軽減税率、課税取引后改正税率以外で率の高い消費税率
                If FwkZeiritsuData(i).IsReducedTax = False AndAlso FwkZeiritsuData(i).IsBeforeTermNewTax = False Then
                    If zeiritsu < FwkZeiritsuData(i).Zeiritsu Then
                        zeiritsu = FwkZeiritsuData(i).Zeiritsu
                        ret = FwkZeiritsuData(i).ZeiritsuKbn
                    End If
                End If
            Next
            Return ret
        End If

        Return targetZeiritsuKbn
    End Function

    ''' <summary>
    ''' 渡された値に一致する消費税区分情報行データから請求区分を取得する
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分　指定がない場合、呼び出し元ではDbNull.Value(null)を引数に指定する</param>
    ''' <returns>請求区分（null 一致する行がない場合,DBNull.ValueをセットしたObject　1　請求有りの場合　2　請求無しの場合。</returns>
    ''' <remarks></remarks>
    Protected Function GetSeikyuKbn(ByVal kazeiKbn As Object) As Object

        ' Returns DBNull.Value when the input is DBNull or no master row matches. Otherwise it
        ' returns the string "2" when SeikyuYukoKbn is False and "1" when it is True. Callers
        ' compare against strings, not integers.
        Dim retVal As Object = System.DBNull.Value

        If kazeiKbn Is System.DBNull.Value Then
            Return retVal
        End If
        ' The value is placed unquoted in the filter, so the comparison is numeric. Only the first
        ' matching row is used.
        Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow() = CType(KazeiKbnData.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", kazeiKbn)), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
        If 0 < kazeiKbnRow.Length Then
            If kazeiKbnRow(0).SeikyuYukoKbn = False Then
                retVal = CStr(2)
            Else
                retVal = CStr(1)
            End If
        End If
        Return retVal

    End Function

    ''' <summary>
    ''' Returns at once for the motocho and nikkicho screens and for an invalid transfer slip.
    ''' Otherwise it flushes the journal with WriteDB, builds the check holder for the
    ''' FromTsuki..ToTsuki range and replaces this screen with the basic-check screen. The holder
    ''' must be stored in ShiwakeInputBaseDataHolder before OpenReplace, because the new screen
    ''' receives that object.
    ''' </summary>
    Private Sub BasicCheck(ByVal checkType As ZaiFwConst.BasicCheckType)
        If TypeOf Me Is frmZaiSwMotochoInput Then Return
        If TypeOf Me Is frmZaiSwNikkichoInput Then Return

        If IsValidFurikaeDenpyo() = False Then
            Return
        End If

        WriteDB(False)

        CloseShiwakeStackerGuide()


        holderBasicCheck = New ZaiFwBasicCheckHolder
        ' Both summary holders are recreated on every launch, so no totals carry over from an
        ' earlier check.
        m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder
        m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
        holderBasicCheck.CheckType = checkType
        holderBasicCheck.Kikbn = CInt(KiKbn)
        holderBasicCheck.IsModified = False
        holderBasicCheck.ModifiedSerialNumber = Nothing
        holderBasicCheck.SlipSearchData = New ZaiSlipSearchData
        holderBasicCheck.SlipSearchData.DenpyoDateStr = TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, KiKbn, FromTsuki, ShiwakeInputStartMonth)
        ' A range edge that equals KessanTsuki is flagged as belonging to the settlement period.
        ' If FromTsuki equals KessanTsuki, the start date's kessan flag is True.
        If FromTsuki = KessanTsuki Then
            holderBasicCheck.SlipSearchData.DenpyoDateStrKessanKbn = True
        Else
            holderBasicCheck.SlipSearchData.DenpyoDateStrKessanKbn = False
        End If
        holderBasicCheck.SlipSearchData.DenpyoDateEnd = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, KiKbn, ToTsuki, ShiwakeInputStartMonth)
        If ToTsuki = KessanTsuki Then
            holderBasicCheck.SlipSearchData.DenpyoDateEndKessanKbn = True
        Else
            holderBasicCheck.SlipSearchData.DenpyoDateEndKessanKbn = False
        End If
        ShiwakeInputBaseDataHolder.DataHolder = holderBasicCheck
        ProtectGuideState()
        IsRenzokuSearch = False
        FormController.Instance.OpenReplace("frmZaiKcBasicCheck", Me, ShiwakeInputBaseDataHolder)

    End Sub

    ''' <summary>
    ''' 消費税額に補正がある場合、補正科目に振替伝票を入力してください。?の表示.
    ''' </summary>
    ''' <returns>補正がある場合にTrueを返す。</returns>
    Protected Function ShokutiZandakaCheck() As Boolean
        ' Returns True to stop the tax recalculation. In main or sub input with at least one month
        ' selected, the correction account's balance for the last selected month is checked.
        ' Otherwise the server checks the balance after distribution. A nonzero balance asks for
        ' confirmation, and any answer other than Yes yields True.
        Dim res As Boolean = False

        If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
            '元帳入力時、補正に伝票が入っている場合、繰越や年次決算繰越処理時に
            '仕訳データとして書き込まれるため消費税更正計算が誤ることに対する対応
            If 0 < Me.GetsujiSelector1.GetSelectedCount() Then
                Dim hoshuRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                Dim lowToTsuki As Integer
                Dim propInfo As PropertyInfo
                Dim cZaiKamokuZandakaGw As New ZaiFw2ZandakaLogicGW
                'この帳票に該当する科目残高データを取得
                Dim kamokuZadakaDs As CZaiKamokuZandakaData = _
                    cZaiKamokuZandakaGw.GetKamokuZandakaInfo(Me.UserContext, KiKbn, Nothing, Nothing, 0)

                '今回の処理で更新される残高の期末月インデックスをlowToTsukiに設定
                For lowToTsuki = 16 To 1 Step -1
                    ' Scans buttons 16 down to 1 and stops at the highest selected one. The
                    ' selector's runtime type must expose Button01SelectState through
                    ' Button16SelectState, or GetProperty returns Nothing and the next line
                    ' throws.
                    propInfo = Me.GetsujiSelector1.GetType().GetProperty(String.Format("Button{0}SelectState", lowToTsuki.ToString("00")))
                    If CBool(propInfo.GetValue(Me.GetsujiSelector1, Nothing)) = True Then
                        Exit For
                    End If
                Next

                '補正科目の残高データを取得
                hoshuRow = CType(kamokuZadakaDs.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", ShokutiKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                If hoshuRow.Length <> 0 Then
                    Dim AfterMustSaveZandakaFieldName As String
                    ' Example: if buttons 03 and 05 are selected, lowToTsuki is 5. For HonkiFw the
                    ' field is Zandaka5. For any other KiKbn it is Zandaka(5 minus KessanTsuki).
                    If KiKbn = ZaiFwConst.KiKbn.HonkiFw Then
                        '補正科目の入力可能終了月の次月から期末月までの残高フィールド名を取得
                        AfterMustSaveZandakaFieldName = "Zandaka" & lowToTsuki.ToString
                    Else
                        '補正科目の入力可能終了月の次月から期末月までの残高フィールド名を取得(決算月分を差し引く)
                        AfterMustSaveZandakaFieldName = "Zandaka" & (lowToTsuki - KessanTsuki).ToString
                    End If

                    '残高フィールド内容が0以外のとき、「該当ある」と判定
                    If NDec(hoshuRow(0)(AfterMustSaveZandakaFieldName)) <> 0 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_DifferenceFurikaeDenpyo", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            res = True
                        End If
                    End If
                End If

            End If

        Else

            ' 分散後の補正科目残高をチェック
            Dim md As New ZaiSwShiwakeInputBaseBusinessLogicGW
            Dim res2 As Boolean = md.CheckBunsanShokutiZandaka(Me.UserContext, Me.ShokutiKamokuNaibuID)

            If res2 Then
                ' メッセージを表示
                Dim btn As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_DifferenceFurikaeDenpyo", "", "", "", "", "", "")
                If btn <> DialogResult.Yes Then
                    ' 「いいえ」を選択された場合消費税更正計算を起動しない
                    res = True
                End If
            End If

        End If

        ' True - 問題あり。起動しない。 False - 問題なし。起動する
        Return res

    End Function

    ''' <summary>
    ''' Only the transfer-slip screen is validated, identified by comparing FormID with that class's
    ''' name. The cast relies on FormID matching the runtime type. All other screens pass.
    ''' </summary>
    Private Function IsValidFurikaeDenpyo() As Boolean
        Dim ret As Boolean = True

        If GetType(frmZaiSwFurikaeDenpyoInput).Name.Equals(Me.FormID) Then
            ret = CType(Me, frmZaiSwFurikaeDenpyoInput).ValidateFurikaeDenpyo(False)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' Chooses the department/project display mode from two facts: whether department and project
    ''' are used, and whether the selected account allows each. When no branch matches, DisplayMode
    ''' keeps its previous value. GetSelectRow must return a row, since r is read without a null
    ''' check.
    ''' </summary>
    Protected Sub SetBumonDisplayMode(ByVal uclKamokuCode As ZaiFwSwKamokuIDTextEditor, ByVal uclBumonCode As ZaiFwSwBumonIDTextEditor)
        Dim r As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKamokuCode.GetSelectRow()
        If IsUseBumon() AndAlso IsUseProject() Then
            If r.BumonShiyoKbn AndAlso r.ProjectShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.BumonProject
            ElseIf r.BumonShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.Bumon
            ElseIf r.ProjectShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.Project
            End If
        ElseIf IsUseBumon() AndAlso (Not IsUseProject()) Then
            If r.BumonShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.Bumon
            End If
        ElseIf (Not IsUseBumon()) AndAlso IsUseProject() Then
            If r.ProjectShiyoKbn Then
                uclBumonCode.DisplayMode = ZaiFwConst.BumonGuideType.Project
            End If
        End If
    End Sub

    ''' <summary>
    ''' 部門表示コントロールへの値コピー（ドラッグコピー　F2コピー専用）
    ''' </summary>
    ''' <param name="uclBumonCode">値コピーされる部門コントロール</param>
    ''' <param name="preKamokuNaibuID">コピー先の科目コントロールに設定されている科目内部ID</param>
    ''' <param name="preBumonCode">コピー元の部門コントロールに設定されている部門コード（プロジェクトコード）</param>
    ''' <remarks></remarks>
    Protected Sub CopyBumonCode(ByVal uclBumonCode As ZaiFwSwBumonIDTextEditor, ByVal preKamokuNaibuID As Integer, ByVal preBumonCode As Object)
        Dim nextBumonCode As Object

        ' The current value is kept so it can be restored if the copied code does not resolve.
        nextBumonCode = uclBumonCode.DBValue

        Dim rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = MyBase.KamokuGuide.GetSelectRow(preKamokuNaibuID)
        If Not rowKamoku Is Nothing Then
            ' The source code is copied only when the target account allows department or project
            ' entry.
            If rowKamoku.BumonShiyoKbn OrElse rowKamoku.ProjectShiyoKbn Then
                uclBumonCode.DBValue = preBumonCode
            End If
        End If
        ' If the value now in the control does not resolve to an ID (-1), the previous value is
        ' put back. Example: a project code copied onto an account where it does not exist is
        ' reverted.
        If uclBumonCode.GetBumonNaibuID() = -1 Then
            uclBumonCode.DBValue = nextBumonCode
        End If
    End Sub

    ''' <summary>
    ''' Copies the temporary-DB journal to the main DB and returns the serial numbers of the rows it
    ''' matched. Returned rows are matched to per-day rows by JimushoID and NaibuID, and returned
    ''' rows with no match are skipped. When the gateway returns Nothing, the result is an empty
    ''' list.
    ''' </summary>
    Protected Function ShiwakeWriteKariDBToHonDB() As List(Of Integer)
        '書き込まれたserialNumberを取得。
        Dim retList As New List(Of Integer)

        Dim progressDia As JalnorexProgressDialog
        Dim ds As DataSet
        Dim updateList As List(Of Integer())
        Dim row As DataRow
        Const PROGRESS_TITLE As String = "処理中....."
        Const PROGRESS_MSG As String = "原価計算処理中です。" & vbCrLf & _
                                "しばらくお待ちください。"
        Try

            '原価処理する場合はウィンドウを表示する
            If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso BasicInfoData.M_ZaiBasicInfo(0).ProjectCalcHoho Then
                ' The progress dialog appears only when project management and ProjectCalcHoho are
                ' both set.
                progressDia = New JalnorexProgressDialog
                progressDia.Title = PROGRESS_TITLE
                progressDia.Message = PROGRESS_MSG
                progressDia.UseWaitMessage = True
                progressDia.Show(Me)
            End If

            '書込
            ds = ShiwakeDataWriteLogicGW.ShiwakeWriteKariDBToHonDB(Me.UserContext, ZaiFwUIUtil.IsMultiUserEnable)

            If Not ds Is Nothing Then
                updateList = New List(Of Integer())

                For Each row In ds.Tables(0).Rows
                    Dim rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                        = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Where(Function(value) value.JimushoID = NStr(row("JimushoID")) AndAlso value.NaibuID = NInt(row("NaibuID"))).FirstOrDefault()

                    If Not rowTannitsuInfo Is Nothing Then
                        Dim serialNumber As Integer = NInt(row("SerialNumber"))
                        ' Pairs of {old serial, new serial} are collected only for rows whose
                        ' serial number changed.
                        If rowTannitsuInfo.SerialNumber <> serialNumber Then
                            updateList.Add(New Integer() {rowTannitsuInfo.SerialNumber, serialNumber})
                        End If
                        rowTannitsuInfo.NSerialNumber = row("SerialNumber")

                        retList.Add(serialNumber)
                    End If
                Next


                ' Accepts the serial-number writes, so they are not seen as pending edits.
                ShiwakeInterfaceData.TannitsuInfoDs.AcceptChanges()

                'シリアルナンバーをあれば、更新。
                If updateList.Count <> 0 Then
                    ' Sends the old-to-new serial pairs to the journal stacker, so its entries
                    ' follow the renumbered rows.
                    Call ZaiFwUIUtil.ShiwakeStaker.UpdateSerialNumber(UserContext, updateList)
                End If

            End If

            Return retList

        Finally

            ' Runs even when the write throws, so the progress dialog is always closed and the
            ' form reactivated.
            If Not progressDia Is Nothing Then
                progressDia.Close()
                progressDia = Nothing
            End If

            Me.Activate()
        End Try

    End Function

    '資金入力系画面の画面切り替え処理
    Public Sub CommonShiwakeInputChangeStyle(ByVal inputStyle As InputChangeStyle, _
                                         ByVal isFontSizeChange As Boolean, _
                                         ByVal jigyoNendoData() As ZaiFw6JigyoNendoData)

        ' 編集モードを解除
        ReleaseMultiUserHandler()

        ' The holder carries this screen's period, journal data and masters into the screen being
        ' opened.
        Dim holder As New ZaiSwZaimu2InputHolder

        ' Maps the selector's combo text to a processing-month class. Text that matches no case
        ' leaves the holder's default.
        Select Case GetsujiSelector1.ComboSelectItem
            Case ShoritsukiKbnStringGetsuji
                holder.ShoriTsukiKbn = ZaiFwConst.ShoriTsukiKbn.ShoriTsukiKbnGestuji
            Case ShoritsukiKbnStringGetsujiKessan
                holder.ShoriTsukiKbn = ZaiFwConst.ShoriTsukiKbn.shoriTsukiKbnKessan
            Case ShoritsukiKbnStringNenji
                holder.ShoriTsukiKbn = ZaiFwConst.ShoriTsukiKbn.ShoriTsukiKbnNenji
            Case Else

        End Select

        holder.FromShoriTsukisu = Me.FromTsukisu
        holder.ToShoriTsukisu = Me.ToTsukisu
        holder.ZeiGakuShiwakeAutoKbn = Me.ZeiGakuShiwakeAutoKbn

        ' DataHolderに全てのデータをセット
        holder.ShiwakeInterfaceData = Me.ShiwakeInterfaceData
        ' 帳票データも含まれており、メモリの効率化のためnullに設定
        holder.ShiwakeInterfaceData.ChoboInfoDs = Nothing

        ' 基本マスタ等を保持
        holder.KinoSelectHolder = New ZaiSwKinoSelectHolder()
        holder.KinoSelectHolder.CmmKomonsakiInfo = KomonsakiInfoData
        holder.KinoSelectHolder.ZaiBasicInfo = BasicInfoData

        holder.KinoSelectHolder.ZandakaPopupData = Me.ZandakaPopupData

        If inputStyle = InputChangeStyle.frmZaiSwSuitochoInput Then
            ' Display format 1 is used only when switching to the suitocho screen. Every other
            ' target gets 0.
            holder.ShiwakeInterfaceData.Hyojikeishiki = 1
        Else
            holder.ShiwakeInterfaceData.Hyojikeishiki = 0
        End If

        holder.IsAddedBunsan = Me.IsAddedBunsan

        holder.JigyoNendoData = jigyoNendoData


        If isFontSizeChange Then
            ' On a font-size change, the implant guides and the guides held in the data holder are
            ' released before the next screen opens.
            ReleaseImplantGuideInstance()

            ZaiFwUIUtil.ShiwakeInputBaseDataHolderGuideDispose(ShiwakeInputBaseDataHolder)
        End If

        ' Must be set before Open, because the new screen reads ShiwakeInputBaseDataHolder.
        Me.ShiwakeInputBaseDataHolder.DataHolder = holder

        ' Exclusion is released only for main or sub input.
        If MainInputKbn OrElse SubInputKbn Then
            Me.ReleaseExclusion()
        End If

        ' 切替先画面を表示
        FormController.Instance.Open(inputStyle.ToString(), _
                                     FormController.Instance.FindParentForm(Me), _
                                     ShiwakeInputBaseDataHolder)

        IsDataDispose = False

        ' Turning off validation on the focused control keeps Close from running that control's
        ' validation on a half-edited value.
        Me.ActiveControl.CausesValidation = False
        IsSilentClose = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' 課税業者データチェック
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ShohizeiKentoJohoKazeiGyoshaCheck()

        ' Runs only when the internal tax-check license is valid and the check flag in the basic
        ' info is still set.
        If OptionLicense(ZaiFwUserContext.Licence.Zai_12_ShohizeiNaibuKentoCheck) = ZaiFwUserContext.LicenseStatus.Valid Then

            Dim tokuteiKazeiKikan As Boolean
            Dim gw As ZaiSwShiwakeInputLogicGW
            Dim Tsukisu As Integer

            gw = New ZaiSwShiwakeInputLogicGW()

            '特定課税期間に該当するかを取得
            tokuteiKazeiKikan = gw.CheckShohizeiKentoTokuteiKazeiKikan(Me.UserContext)

            If (BasicInfoData.M_ZaiBasicInfo.Item(0).KazeiGyoshaCheckExecKbn = True) Then

                '２．起動完了しているライセンスが１～１２月分である。
                Const ZAI16Digits As String = "Kikbn = 1 AND 1 <= Tsukisu AND Tsukisu <= 12 AND YukoKbn = true"
                ' Counts the valid licensed months 1 to 12 for Kikbn 1. The check below needs at
                ' least 8.
                Tsukisu = NInt(GetsujiSelector1.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Compute("Count(Kikbn)", ZAI16Digits))

                '　1.特定課税期間に納税地を異動している場合 かつ８月～１２月分である。かつ起動しているライセンス数が８つ以上ある。
                If tokuteiKazeiKikan AndAlso Tsukisu >= 8 AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn = "0" AndAlso _
                    UserContext.Komonsaki.FromJigyoNendo >= Date.Parse("2012/1/1") AndAlso _
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_YokunenKazeiGyosha", Nothing, True).IsCheckBox Then

                    ' Because of AndAlso, the message appears only after the earlier conditions
                    ' pass. When its checkbox is ticked, the flag is cleared both locally and
                    ' through the gateway, so the check does not run again.
                    BasicInfoData.M_ZaiBasicInfo.Item(0).KazeiGyoshaCheckExecKbn = False
                    Call gw.UpdateKazeiGyoshaCheckExecKbn(Me.UserContext, False)

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' 機能一覧を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ShowKinoListMenu()

        ' Shows the function list as a modal dialog and disposes it afterwards. On OK, the chosen
        ' menu ID is looked up and its item clicked. An ID with no item does nothing.
        Using listMenu As New frmZaiSwKinoListMenu

            listMenu.ZaiMenuBarControl = ShiwakeInputBaseDataHolder.MenuBarData
            listMenu.DisableMenuList = mnuZaiShiwakeMenu.GetDisabledMenuID()

            If (FormController.Instance.ShowDialog(listMenu, Me, Nothing) = DialogResult.OK) Then

                Dim targetMenuItem As MenuItem = mnuZaiShiwakeMenu.FindShiwakeMenuItem(listMenu.TargetMenuID)

                If targetMenuItem IsNot Nothing Then
                    targetMenuItem.PerformClick()
                End If
            End If
        End Using

    End Sub
#End Region

End Class
