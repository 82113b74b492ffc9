' Fills rows of the C_ZaiMotochoResult table from a C_ZaiTannitsuInfo entry row and from the
' account, sub-account, department, tax and name masters. SetOutSideData builds a whole result row
' from the first entry row, resolving codes, names and usage flags through master lookups, and
' marks the row as outside data. SetMotochoZeigakuShiwakeRow fills only the own-side and
' counter-side fields, taking the debit or credit columns of the entry according to a flag.
' SetJiInvoiceAddName, which it calls, reads IsMenzei from the target row, so that flag must
' already be set. The Select-based helpers return the first matching master row or Nothing, and
' MotoCopyRowSetDefault resets a row to neutral values.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "本帳メンバ"

    ''' <summary>
    '''     仕訳行データを移送する
    ''' </summary>
    ''' <param name="isJiKari">自科目が借方かどうか</param>
    ''' <param name="targetRow">移送先データテーブル</param>
    ''' <param name="baseRow">移送元データテーブル</param>
    ''' <param name="jiKamokuRow">自科目配列テーブル(null可)</param>
    ''' <param name="aiteKamokuRow">相手科目配列テーブル(null可)</param>
    ''' <param name="kariSeikyuData">借方請求区分データ</param>
    ''' <param name="kashiSeikyuData">貸方請求区分データ</param>
    Private Sub SetMotochoZeigakuShiwakeRow(ByVal isJiKari As Boolean,
                                            ByRef targetRow As CZaiMotochoResultData.C_ZaiMotochoResultRow,
                                            ByRef baseRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow,
                                            ByVal jiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
                                            ByVal aiteKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
                                            ByRef kariSeikyuData As ZaiFwSeikyuKbnData,
                                            ByRef kashiSeikyuData As ZaiFwSeikyuKbnData)

        ' The flag picks which side of baseRow feeds each part of the row. True takes the Kari
        ' columns for the own tax rate, taxation and seikyu fields, and the Kashi columns for the
        ' counter-side fallback; False swaps them. For example, isJiKari True with aiteKamokuRow
        ' Nothing gives AiteKamokuNaibuID = baseRow.KashiKamokuNaibuID.
        If isJiKari Then
            ' With no own account row the ID becomes 0 and the display name DBNull, so callers may
            ' pass Nothing. On this path the own sub-account is always 0 and the own department
            ' null.
            targetRow.JiKamokuNaibuID = If(jiKamokuRow Is Nothing, 0, jiKamokuRow.KamokuNaibuID)
            targetRow.JiHojoNaibuID = 0
            targetRow.NJiBumonNaibuID = DBNull.Value
            targetRow.JiInputKbn = "0"
            targetRow.JiZeiritsuKbn = baseRow.KariZeiritsuKbn
            targetRow.JiKazeiKbn = baseRow.KariKazeiKbn
            targetRow.JiSeikyuKbn = baseRow.KariSeikyuKbn

            targetRow.NJiHyojiName = If(jiKamokuRow Is Nothing, DBNull.Value, DirectCast(jiKamokuRow.NHyojiName, Object))
            targetRow.SetJiHojoHyojiNameNull()

            targetRow.JiZeiritsuKbnName = baseRow.KariZeiritsuKbnName
            targetRow.JiKazeiKbnName = baseRow.KariKazeiKbnName
            targetRow.JiSeikyuKbnCode = baseRow.KariSeikyuKbnCode
            targetRow.JiSeikyuKbnName = baseRow.KariSeikyuKbnName

            targetRow.IsMotoKariShohizeiKingakuNull()
            targetRow.IsMotoKashiShohizeiKingakuNull()
            ' Uses the debit seikyu data because the own side is the debit here. The result
            ' depends on targetRow.IsMenzei as it stands at this point, and this method does not
            ' set it.
            SetJiInvoiceAddName(targetRow, baseRow.TokureiName, kariSeikyuData)
            ' A given counter account row overrides baseRow. Only its ID and display name are
            ' used, with sub-account 0 and the department and sub-account name null. Otherwise the
            ' whole counter side, including sub-account and department, is copied from the credit
            ' columns of baseRow.
            If aiteKamokuRow IsNot Nothing Then
                targetRow.AiteKamokuNaibuID = aiteKamokuRow.KamokuNaibuID
                targetRow.AiteHojoNaibuID = 0
                targetRow.SetAiteBumonNaibuIDNull()
                targetRow.NAiteHyojiName = DirectCast(aiteKamokuRow.NHyojiName, Object)
                targetRow.SetAiteHojoHyojiNameNull()
            Else
                targetRow.AiteKamokuNaibuID = baseRow.KashiKamokuNaibuID
                targetRow.AiteHojoNaibuID = baseRow.KashiHojoNaibuID
                targetRow.NAiteBumonNaibuID = DirectCast(baseRow.NKashiBumonNaibuID, Object)
                targetRow.NAiteHyojiName = DirectCast(baseRow.NKashiKamokuName, Object)
                targetRow.NAiteHojoHyojiName = DirectCast(baseRow.NKashiHojoName, Object)
            End If
        Else
            ' Mirror of the debit branch: the own side takes the Kashi columns and the fallback
            ' counter side takes the Kari columns.
            targetRow.JiKamokuNaibuID = If(jiKamokuRow Is Nothing, 0, jiKamokuRow.KamokuNaibuID)
            targetRow.JiHojoNaibuID = 0
            targetRow.SetJiBumonNaibuIDNull()
            targetRow.JiInputKbn = "0"
            targetRow.JiZeiritsuKbn = baseRow.KashiZeiritsuKbn
            targetRow.JiKazeiKbn = baseRow.KashiKazeiKbn
            targetRow.JiSeikyuKbn = baseRow.KashiSeikyuKbn

            targetRow.NJiHyojiName = If(jiKamokuRow Is Nothing, DBNull.Value, DirectCast(jiKamokuRow.NHyojiName, Object))
            targetRow.SetJiHojoHyojiNameNull()

            targetRow.JiZeiritsuKbnName = baseRow.KashiZeiritsuKbnName
            targetRow.JiKazeiKbnName = baseRow.KashiKazeiKbnName
            targetRow.JiSeikyuKbnCode = baseRow.KashiSeikyuKbnCode
            targetRow.JiSeikyuKbnName = baseRow.KashiSeikyuKbnName

            '自科目請求セット
            targetRow.IsMotoKariShohizeiKingakuNull()
            targetRow.IsMotoKashiShohizeiKingakuNull()
            ' Credit seikyu data here, matching the own side.
            SetJiInvoiceAddName(targetRow, baseRow.TokureiName, kashiSeikyuData)
            If aiteKamokuRow IsNot Nothing Then
                targetRow.AiteKamokuNaibuID = aiteKamokuRow.KamokuNaibuID
                targetRow.AiteHojoNaibuID = 0
                targetRow.SetAiteBumonNaibuIDNull()
                targetRow.NAiteHyojiName = DirectCast(aiteKamokuRow.NHyojiName, Object)
                targetRow.SetAiteHojoHyojiNameNull()
            Else
                targetRow.AiteKamokuNaibuID = baseRow.KariKamokuNaibuID
                targetRow.AiteHojoNaibuID = baseRow.KariHojoNaibuID
                targetRow.NAiteBumonNaibuID = DirectCast(baseRow.NKariBumonNaibuID, Object)
                targetRow.NAiteHyojiName = DirectCast(baseRow.NKariKamokuName, Object)
                targetRow.NAiteHojoHyojiName = DirectCast(baseRow.NKariHojoName, Object)
            End If
        End If
    End Sub

    ''' <summary>
    '''     科目IDから科目テーブル行を返す
    ''' </summary>
    ''' <param name="sourceDataTable">科目テーブル</param>
    ''' <returns>科目テーブル行</returns>
    Private Function SelectDataRowByKamokuNaibuID(sourceDataTable As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable, targetKamokuNaibuID As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' DataTable.Select runs with a filter built from the integer ID, and the array is cast to
        ' the typed row type. Only the first match is returned, so duplicate IDs resolve to
        ' whichever row Select lists first.
        Dim dataRowList As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = DirectCast(sourceDataTable.Select(String.Format("KamokuNaibuID = {0}", targetKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        ' No match gives Nothing rather than an exception, so callers must check the result.
        If dataRowList.Length <= 0 Then
            Return Nothing
        End If
        Return dataRowList(0)
    End Function

    ''' <summary>
    '''     科目IDと補助IDから補助科目テーブル行を返す
    ''' </summary>
    ''' <param name="sourceDataTable">補助科目テーブル</param>
    ''' <returns>補助科目テーブル行</returns>
    Private Function SelectDataRowByHojoKamokuNaibuID(sourceDataTable As ZaiHojoKamokuData.M_ZaiHojoKamokuDataTable, targetKamokuNaibuID As Integer, targetHojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' Same pattern keyed on both IDs, and the pair must match within one row. For example,
        ' KamokuNaibuID 10 with HojoNaibuID 3 finds only a row that holds both values.
        Dim dataRowList As ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = DirectCast(sourceDataTable.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID = {1}", targetKamokuNaibuID, targetHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
        If dataRowList.Length <= 0 Then
            Return Nothing
        End If
        Return dataRowList(0)
    End Function
    ''' <summary>
    '''     課税区分から課税区分テーブル行を返す
    ''' </summary>
    ''' <param name="sourceDataTable">課税区分テーブル</param>
    ''' <returns>課税区分テーブル行</returns>
    Private Function SelectDataRowByKazeiKubun(sourceDataTable As ZaiKazeiKbnData.M_ZaiKazeiKbnDataTable, targetKazeiKubun As Integer) As ZaiKazeiKbnData.M_ZaiKazeiKbnRow
        ' Filters on KazeiKbn and gives Nothing when the table has no row for that value.
        Dim dataRowList As ZaiKazeiKbnData.M_ZaiKazeiKbnRow() = DirectCast(sourceDataTable.Select(String.Format("KazeiKbn = {0}", targetKazeiKubun)), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
        If dataRowList.Length <= 0 Then
            Return Nothing
        End If
        Return dataRowList(0)
    End Function
    ''' <summary>
    '''     補助内部ID⇒補助コード
    ''' </summary>
    ''' <param name="hojoData">補助科目データ</param>
    ''' <param name="targetKamokuNaibuID">補助科目内部ID</param>
    ''' <param name="targetHojoNaibuID">補助内部ID</param>
    ''' <returns>補助コード</returns>
    Private Function ConvertHojoNaibuIDToCode(hojoData As ZaiHojoKamokuData, targetKamokuNaibuID As Integer,
                                              targetHojoNaibuID As Integer) As String

        ' 表示用コードの取得
        Dim hojoDataRow = SelectDataRowByHojoKamokuNaibuID(hojoData.M_ZaiHojoKamoku, targetKamokuNaibuID, targetHojoNaibuID)
        ' An unknown ID pair yields Nothing, not an empty string.
        If hojoDataRow Is Nothing Then
            Return Nothing
        End If

        Return hojoDataRow.HojoCode

    End Function

    ''' <summary>
    '''     部門内部ID⇒部門コード＆部門名
    ''' </summary>
    ''' <param name="bumonData">部門データ</param>
    ''' <param name="targetBumonNaibuID">部門内部ID</param>
    ''' <returns>部門コードと部門名</returns>
    Private Function ConvertBumonNaibuIDToCodeNameArray(bumonData As CmmZaiKomonsakiBumonInfoData, targetBumonNaibuID As Integer) As String()

        ' 部門情報の取得
        Dim bumonDataRowList As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                DirectCast(bumonData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID = {0}", targetBumonNaibuID)), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        ' Returns a two-element array from the first matching row: index 0 holds the code and
        ' index 1 the name. The result is Nothing when the department ID is absent.
        If bumonDataRowList.Length > 0 Then
            Dim rtnList As New List(Of String)(2)
            rtnList.Add(bumonDataRowList(0).BumonCode)
            rtnList.Add(bumonDataRowList(0).BumonName)
            Return rtnList.ToArray()
        End If

        Return Nothing

    End Function

    ''' <summary>
    '''     税率区分⇒税率情報
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="zeiritsuData">税率データ</param>
    ''' <param name="basicDs">基本設定データ</param>
    ''' <param name="targetDate">対象日付</param>
    ''' <param name="targetZeiritsuKubun">税率区分</param>
    ''' <returns>税率情報</returns>
    Private Function GetZeiritsu(userContext As UserContextData, zeiritsuData As ZaiZeiritsuData, basicDs As ZaiBasicInfoData, targetDate As DateTime, targetZeiritsuKubun As String) As ZaiFwZeiritsuListData
        Dim fwShohizeiKbnLogic As New ZaiFwShohizeiKbnLogic
        ' Delegates to ZaiFwShohizeiKbnLogic, passing the UseBeforeTermNewTax flag from the first
        ' basic-info row, so basicDs must hold at least one row.
        Return fwShohizeiKbnLogic.GetZeiritsu(userContext, zeiritsuData, basicDs.M_ZaiBasicInfo(0).UseBeforeTermNewTax, targetDate, targetZeiritsuKubun)
    End Function

    ''' <summary>
    ''' 自科目行を登録する際に請求セットを行う
    ''' </summary>
    ''' <param name="setRow"></param>
    ''' <param name="tokureiName"></param>
    ''' <param name="seikyuData"></param>
    Private Sub SetJiInvoiceAddName(setRow As CZaiMotochoResultData.C_ZaiMotochoResultRow, tokureiName As String, seikyuData As ZaiFwSeikyuKbnData)
        ' Cleared first so that tax-exempt rows, and control values other than 1, 2 or 3, end with
        ' an empty name instead of a previous one.
        setRow.JiInvoceAddName = String.Empty
        ' IsMenzei is read from the row itself. SetOutSideData and MotoCopyRowSetDefault write it,
        ' so it must be set before this call.
        If setRow.IsMenzei Then
            Exit Sub
        End If
        ' ControlKbn "1" shows the special-case name passed in, while "2" or "3" show the seikyu
        ' name. These are string comparisons, so a value such as "01" matches none of them.
        If seikyuData.ControlKbn = "1" Then
            setRow.JiInvoceAddName = tokureiName
        ElseIf seikyuData.ControlKbn = "2" OrElse seikyuData.ControlKbn = "3" Then
            setRow.JiInvoceAddName = seikyuData.Name
        End If
    End Sub

    ''' <summary>
    ''' Resets a result row to neutral values: zero IDs and numbers, "0" kubun codes, empty names,
    ''' and nulls for optional references. JiSeikyuKbn defaults to "2". Fields not listed here keep
    ''' their current values.
    ''' </summary>
    Private Sub MotoCopyRowSetDefault(ByRef row As CZaiMotochoResultData.C_ZaiMotochoResultRow)

        '補足説明データ
        row.SerialNumber = 0
        row.NaibuTorihikiKbn = False
        row.InputSortNumber = 0
        row.DenpyoNumber = 0
        row.SetKakuninMarkNaibuIDNull()
        row.SetKakuninMarkNameNull()
        row.InputStyleKbn = "0"
        row.ModeKbn = "0"
        row.IsZeinukiSeparation = False

        '自科目
        row.JiInputKbn = "0"
        row.JiInputKbnName = String.Empty
        row.JiZeiritsuKbn = "0"
        row.JiZeiritsu = 0
        row.JiZeiritsuKbnName = String.Empty
        row.JiKazeiKbn = 0
        row.JiKazeiKbnName = String.Empty
        row.JiSeikyuKbn = "2"
        row.JiSeikyuKbnName = String.Empty
        row.JiJodanInputKazeiKbnName = String.Empty
        row.JiGedanZeiritsuKbnName = String.Empty

        '相手科目
        row.AiteKamokuNaibuID = 0
        ' The numeric counter code becomes 0, while the character code is set to an empty string
        ' further down.
        row.AiteKamokuCode = 0
        row.AiteHyojiName = String.Empty
        row.AiteHojoNaibuID = 0
        row.SetAiteHojoCodeNull()
        row.SetAiteHojoHyojiNameNull()
        row.SetAiteBumonNaibuIDNull()
        row.SetAiteBumonCodeNull()
        row.SetAiteBumonNameNull()
        row.AiteHojoShiyoKbn = False

        '金額
        row.MotoKariShohizeiKingaku = 0
        row.MotoKashiShohizeiKingaku = 0

        '付箋
        row.SetFusenColorKbnNull()
        row.SetFusenColorKbnNameNull()

        ' 残高
        row.SetZandakaNull()

        ' 色替えフラグ
        row.ColorFlg = False
        row.AnMatchKbn = String.Empty
        row.AiteKamokuCodeChar = String.Empty
        ' IsMenzei False means a later SetJiInvoiceAddName on this row will not skip the name.
        row.IsMenzei = False

        row.JiInvoceAddName = String.Empty
        row.SetTokureiNameNull()
    End Sub

    ''' <summary>
    ''' 仕訳付随データ以外のセット
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="setteimaisu"></param>
    ''' <param name="IsMenzei"></param>
    ''' <param name="cZaiTannitsuInfo"></param>
    ''' <param name="cZaiMotochoResult"></param>
    ''' <param name="basicDs"></param>
    ''' <param name="kanjoKamokuData"></param>
    ''' <param name="hojoKamokuData"></param>
    ''' <param name="zaiBumon"></param>
    ''' <param name="inputKbnNameData"></param>
    ''' <param name="zeiritsuData"></param>
    ''' <param name="kazeiKubunData"></param>
    ''' <param name="fusenColorNameData"></param>
    Private Sub SetOutSideData(ByVal userContext As UserContextData, ByVal setteimaisu As Integer, ByVal IsMenzei As Boolean, ByVal cZaiTannitsuInfo As CZaiTannitsuInfoData, ByVal cZaiMotochoResult As CZaiMotochoResultData, ByVal basicDs As ZaiBasicInfoData, ByVal kanjoKamokuData As ZaiKanjoKamokuData, ByVal hojoKamokuData As ZaiHojoKamokuData, ByVal zaiBumon As CmmZaiKomonsakiBumonInfoData, ByVal inputKbnNameData As ZaiKbnNameInfoData, ByVal zeiritsuData As ZaiZeiritsuData, ByVal kazeiKubunData As ZaiKazeiKbnData, ByVal fusenColorNameData As ZaiKbnNameInfoData)

        ' Only the first entry row is used, so the table must hold at least one row.
        Dim tannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0)

        ' 出力データの行を取得
        Dim row As CZaiMotochoResultData.C_ZaiMotochoResultRow = cZaiMotochoResult.C_ZaiMotochoResult(setteimaisu)

        row.KessanKbn = tannitsuInfoRow.KessanKbn
        row.NaibuTorihikiKbn = tannitsuInfoRow.NaibuTorihikiKbn
        row.DenpyoNumber = tannitsuInfoRow.DenpyoNumber

        ' Copied through the N-prefixed properties, which accept Object values, so DBNull from the
        ' entry row passes through.
        row.NDenpyoDate = tannitsuInfoRow.NDenpyoDate
        row.NTekiyo = tannitsuInfoRow.NTekiyo
        row.NTokureiName = tannitsuInfoRow.NTokureiName

        row.NKakuninMarkNaibuID = tannitsuInfoRow.NKakuninMarkNaibuID
        row.IsMenzei = IsMenzei

        row.Tsukisuu = tannitsuInfoRow.Tsukisu

        ' The debit and credit amounts and the balance are left null; the entry amount goes into
        ' NOutsideKingaku at the end instead.
        row.SetMotoKariKingakuNull()
        row.SetMotoKashiKingakuNull()
        row.SetZandakaNull()

        '契約時データにもkanjoKamokuData.M_ZaiKanjoKamokuに存在するが使われていない科目が入っている
        row.NJiKamokuNaibuID = tannitsuInfoRow.NKariKamokuNaibuID
        ' The own side is the debit account of the entry. FirstOrDefault returns Nothing when that
        ' ID is not in the account master.
        Dim hitjikamokuRow = kanjoKamokuData.M_ZaiKanjoKamoku.FirstOrDefault(Function(x) x.KamokuNaibuID = tannitsuInfoRow.KariKamokuNaibuID)

        ' When the master has the account, the codes, name and the sub-account, department and
        ' project usage flags come from it. Otherwise the codes and name fall back to the entry
        ' row and all three flags become False, which nulls the sub-account and department fields
        ' below.
        If hitjikamokuRow IsNot Nothing Then
            row.NJiKamokuCode = hitjikamokuRow.NKamokuCode
            row.NJiKamokuCodeChar = hitjikamokuRow.NKamokuCodeChar
            row.NJiHyojiName = hitjikamokuRow.NHyojiName
            row.JiHojoShiyoKbn = hitjikamokuRow.HojoShiyoKbn
            row.JiBumonShiyoKbn = hitjikamokuRow.BumonShiyoKbn
            row.JiProjectShiyoKbn = hitjikamokuRow.ProjectShiyoKbn
        Else
            row.NJiKamokuCode = tannitsuInfoRow.NKariKamokuCode
            ' The fallback text code is the numeric code right-padded to four characters; for
            ' example, 12 becomes "12" followed by two spaces.
            row.JiKamokuCodeChar = tannitsuInfoRow.KariKamokuCode.ToString().PadRight(4)
            row.NJiHyojiName = tannitsuInfoRow.NKariKamokuName
            row.JiHojoShiyoKbn = False
            row.JiBumonShiyoKbn = False
            row.JiProjectShiyoKbn = False
        End If

        row.NJiHojoNaibuID = tannitsuInfoRow.NKariHojoNaibuID
        ' The sub-account code and name are kept only when the account uses sub-accounts; the
        ' sub-account ID itself is copied either way.
        If (row.JiHojoShiyoKbn = True) Then
            row.NJiHojoCode = tannitsuInfoRow.NKariHojoCode
            row.NJiHojoHyojiName = tannitsuInfoRow.NKariHojoName
        Else
            row.SetJiHojoCodeNull()
            row.SetJiHojoHyojiNameNull()
        End If
        Dim hitJiKomonBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        row.NJiBumonNaibuID = tannitsuInfoRow.NKariBumonNaibuID

        ' Department data is kept when the account uses departments or projects. The code comes
        ' from the entry row and the name from the department master, looked up by office, client
        ' and department ID. A missing master row gives a DBNull name but keeps the ID and code.
        If row.JiBumonShiyoKbn OrElse row.JiProjectShiyoKbn Then
            hitJiKomonBumon = zaiBumon.M_CmmZaiKomonsakiBumonInfo. _
                FindByJimushoIDNaibuIDBumonNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, tannitsuInfoRow.KariBumonNaibuID)
            row.NJiBumonCode = tannitsuInfoRow.NKariBumonCode
            row.NJiBumonName = If(hitJiKomonBumon Is Nothing, DirectCast(DBNull.Value, Object), hitJiKomonBumon.NBumonName)
        Else
            row.SetJiBumonNaibuIDNull()
            row.SetJiBumonCodeNull()
            row.SetJiBumonNameNull()
        End If

        ' The input, tax rate, taxation and seikyu fields are copied before the name lookups
        ' below, which read them back from the row. Moving these assignments after the lookups
        ' would resolve the names from stale values.
        row.NJiInputKbn = tannitsuInfoRow.NKariInputKbn
        row.NJiZeiritsuKbn = tannitsuInfoRow.NKariZeiritsuKbn
        row.NJiKazeiKbn = tannitsuInfoRow.NKariKazeiKbn
        row.NJiKazeiKbnName = tannitsuInfoRow.NKariKazeiKbnName
        row.NJiSeikyuKbn = tannitsuInfoRow.NKariSeikyuKbn
        row.NJiSeikyuKbnCode = tannitsuInfoRow.NKariSeikyuKbnCode
        row.NJiSeikyuKbnName = tannitsuInfoRow.NKariSeikyuKbnName

        '入力区分の名称の取得
        Dim hitInputKbnName As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = inputKbnNameData.M_ZaiKbnNameInfo.
            FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, 1,
            CStr(row.JiInputKbn))
        ' The lookup uses category 1 with JiInputKbn as text; no match leaves an empty name.
        row.JiInputKbnName = If(hitInputKbnName Is Nothing, String.Empty, hitInputKbnName.KbnNameItemName2)

        ' 税率区分名称の取得
        Dim hitZeiritsu As ZaiFwZeiritsuListData = GetZeiritsu(userContext, zeiritsuData, basicDs, row.DenpyoDate, row.JiZeiritsuKbn)

        ' The rate and its name depend on the slip date and tax rate kubun already written to the
        ' row. No match gives rate 0 and an empty name.
        If hitZeiritsu IsNot Nothing Then
            row.JiZeiritsu = hitZeiritsu.Zeiritsu
            row.JiZeiritsuKbnName = hitZeiritsu.ZeiritsuName
        Else
            row.JiZeiritsu = 0
            row.JiZeiritsuKbnName = String.Empty
        End If

        ' 課税区分名称２の取得
        Dim hitKazeiKubun As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
            kazeiKubunData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.JiKazeiKbn)

        ' The lookup is keyed by office, client and the row's taxation kubun. Its ShiwakeKazeiName
        ' becomes JiKazeiKbnName2, which is empty when nothing is found.
        If hitKazeiKubun IsNot Nothing Then
            row.JiKazeiKbnName2 = hitKazeiKubun.ShiwakeKazeiName
        Else
            row.JiKazeiKbnName2 = String.Empty
        End If

        ' The upper and lower display names are always blank for rows built here.
        row.JiJodanInputKazeiKbnName = ""
        row.JiGedanZeiritsuKbnName = ""

        '相手(貸)科目
        row.NAiteKamokuNaibuID = tannitsuInfoRow.NKashiKamokuNaibuID
        ' The counter side is the credit account of the entry, resolved the same way as the own
        ' side: master values when found, and entry values with all three usage flags False
        ' otherwise.
        Dim hitAiteKamoku = kanjoKamokuData.M_ZaiKanjoKamoku.FirstOrDefault(Function(x) x.KamokuNaibuID = tannitsuInfoRow.KashiKamokuNaibuID)

        If hitAiteKamoku IsNot Nothing Then
            row.NAiteKamokuCode = hitAiteKamoku.NKamokuCode
            row.NAiteKamokuCodeChar = hitAiteKamoku.NKamokuCodeChar
            row.NAiteHyojiName = hitAiteKamoku.NHyojiName
            row.AiteHojoShiyoKbn = hitAiteKamoku.HojoShiyoKbn
            row.AiteBumonShiyoKbn = hitAiteKamoku.BumonShiyoKbn
            row.AiteProjectShiyoKbn = hitAiteKamoku.ProjectShiyoKbn
        Else
            row.NAiteKamokuCode = tannitsuInfoRow.NKashiKamokuCode
            ' Uses the same four-character padding as the own side.
            row.AiteKamokuCodeChar = tannitsuInfoRow.KashiKamokuCode.ToString().PadRight(4)
            row.NAiteHyojiName = tannitsuInfoRow.NKashiKamokuName
            row.AiteHojoShiyoKbn = False
            row.AiteBumonShiyoKbn = False
            row.AiteProjectShiyoKbn = False
        End If

        '補助
        row.NAiteHojoNaibuID = tannitsuInfoRow.NKashiHojoNaibuID
        ' The sub-account code and name are kept only when the counter account uses sub-accounts.
        If (row.AiteHojoShiyoKbn = True) Then
            row.NAiteHojoCode = tannitsuInfoRow.NKashiHojoCode
            row.NAiteHojoHyojiName = tannitsuInfoRow.NKashiHojoName
        Else
            row.SetAiteHojoCodeNull()
            row.SetAiteHojoHyojiNameNull()
        End If

        ' 部門
        Dim hitAiteKomonBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        row.NAiteBumonNaibuID = tannitsuInfoRow.NKashiBumonNaibuID
        ' Unlike the own side, both the code and the name come from the department master here. A
        ' missing master row also clears the department ID, so the three counter department fields
        ' are either all set or all null.
        If row.AiteBumonShiyoKbn OrElse row.AiteProjectShiyoKbn Then
            hitAiteKomonBumon = zaiBumon.M_CmmZaiKomonsakiBumonInfo. _
                FindByJimushoIDNaibuIDBumonNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, tannitsuInfoRow.KashiBumonNaibuID)
            If hitAiteKomonBumon IsNot Nothing Then
                row.NAiteBumonCode = hitAiteKomonBumon.NBumonCode
                row.NAiteBumonName = hitAiteKomonBumon.NBumonName
            Else
                row.SetAiteBumonNaibuIDNull()
                row.SetAiteBumonCodeNull()
                row.SetAiteBumonNameNull()
            End If
        Else
            row.SetAiteBumonNaibuIDNull()
            row.SetAiteBumonCodeNull()
            row.SetAiteBumonNameNull()
        End If

        ' The copied input, tax rate and taxation names are replaced below by master lookups that
        ' fall back to empty strings. The seikyu code and name keep the entry's values.
        row.NAiteInputKbn = tannitsuInfoRow.NKashiInputKbn
        row.NAiteInputKbnName = tannitsuInfoRow.NKashiInputKbnName
        row.NAiteZeiritsuKbn = tannitsuInfoRow.NKashiZeiritsuKbn
        row.NAiteZeiritsuKbnName = tannitsuInfoRow.NKashiZeiritsuKbnName
        row.NAiteKazeiKbn = tannitsuInfoRow.NKashiKazeiKbn
        row.NAiteKazeiKbnName2 = tannitsuInfoRow.NKashiKazeiKbnName
        row.NAiteSeikyuKbn = tannitsuInfoRow.NKashiSeikyuKbn
        row.NAiteSeikyuKbnCode = tannitsuInfoRow.NKashiSeikyuKbnCode
        row.NAiteSeikyuKbnName = tannitsuInfoRow.NKashiSeikyuKbnName

        '入力区分の名称の取得
        hitInputKbnName = _
            inputKbnNameData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, 1, _
                                                                                           CStr(row.AiteInputKbn))
        row.AiteInputKbnName = If(hitInputKbnName Is Nothing, String.Empty, hitInputKbnName.KbnNameItemName2)

        ' 税率区分名称の取得
        hitZeiritsu = GetZeiritsu(userContext, zeiritsuData, basicDs, row.DenpyoDate, row.AiteZeiritsuKbn)

        ' Only the name is set for the counter side; no counter rate field is written.
        If hitZeiritsu IsNot Nothing Then
            row.AiteZeiritsuKbnName = hitZeiritsu.ZeiritsuName
        Else
            row.AiteZeiritsuKbnName = String.Empty
        End If

        ' 課税区分名称２の取得
        hitKazeiKubun = _
            kazeiKubunData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.AiteKazeiKbn)

        If hitKazeiKubun IsNot Nothing Then
            row.AiteKazeiKbnName2 = hitKazeiKubun.ShiwakeKazeiName
        Else
            row.AiteKazeiKbnName2 = String.Empty
        End If

        '付箋題名
        row.NFusenTitle = tannitsuInfoRow.NFusenTitle
        '付箋色
        row.NFusenColorKbn = tannitsuInfoRow.NFusenColorKbn

        '付箋色名称
        Dim hitFusenColorNameData As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = _
            fusenColorNameData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, _
                              95, row.FusenColorKbn)
        ' The lookup uses category 95 with the row's FusenColorKbn. No match gives DBNull here,
        ' whereas the input kubun names above fall back to an empty string.
        row.NFusenColorKbnName = If(hitFusenColorNameData Is Nothing, DirectCast(DBNull.Value, Object), hitFusenColorNameData.NKbnNameItemName1)

        '色替えフラグ
        row.ColorFlg = False

        ' 外部データであること
        row.IsOutsideData = True
        ' The entry amount is kept here because the debit and credit amounts were nulled above.
        row.NOutsideKingaku = tannitsuInfoRow.NKingaku
        row.IsFilterEdit = True


    End Sub
#End Region

End Class
