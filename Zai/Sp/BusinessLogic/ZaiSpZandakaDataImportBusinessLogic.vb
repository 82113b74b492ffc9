' Imports account balance rows from the first table of a DataSet into the account-balance table
' for the current office and client. Input rows for period 1 only set opening balances on existing
' period-1 records, which are loaded and zeroed first. Rows for other periods become monthly
' debit/credit movement rows, derived from differences between consecutive month-end balances of
' two series (ZAN and ZANK) over 13 slots. Both sets are merged into insertZandakaData and written
' in one transaction on "Pap05DB", followed by a balance recalculation when period 1 is present.
Option Explicit On
Option Strict On

Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 財務データ SS→S9 単体表データインポートのビジネスロジッククラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpZandakaDataImportBusinessLogic
  Inherits BusinessLogicBase

#Region "Public Method"
  ''' <summary>
  ''' データをセットする
  ''' </summary>
  ''' <param name="userContext">処理を行ったユーザのコンテキスト</param>
  ''' <param name="zandakaDataSet">中分類ステータスデータ</param>
  ''' <param name="isExistsZanList">現計があるかどうかを表すArrayList</param>
  ''' <param name="isExistsZankList">元本があるかどうかを表すArrayList</param>
  ''' <remarks></remarks>
  Public Sub SetData(ByVal userContext As UserContextData, ByVal zandakaDataSet As DataSet, ByVal isExistsZanList As ArrayList, ByVal isExistsZankList As ArrayList)

    Dim dt As DataTable = zandakaDataSet.Tables(0)

    Dim kiTargetList As New ArrayList

    ' Records which periods 1 to 5 occur in the input. The list decides whether period-1 handling
    ' and recalculation run, and it is passed to WriteKamokuZandaka.
    Dim ki As Integer = 1
    While ki <= 5
      If 0 < dt.Select(String.Format("{0} = {1}", "KI", ki)).Length Then
        kiTargetList.Add(ki)
      End If
      ki += 1
    End While

    ' Both lists must hold Boolean values and at least 13 entries, because indexes 0 to 12 are
    ' read. A shorter list throws when the month loops reach the missing index.
    Dim isExistsZanArray() As Boolean = CType(isExistsZanList.ToArray(GetType(Boolean)), Boolean())
    Dim isExistsZankArray() As Boolean = CType(isExistsZankList.ToArray(GetType(Boolean)), Boolean())

    Dim insertZandakaData As New ZaiKamokuZandakaData
    ' The DataSet's string comparisons, including lookups on the string KiKbn key, become
    ' case-sensitive.
    insertZandakaData.CaseSensitive = True
    With insertZandakaData.M_ZaiKamokuZandaka
      ' The default values fill JimushoID and NaibuID on each row created for this table, since
      ' the rows built later set only KiKbn, KamokuNaibuID and amounts.
      .Columns("JimushoID").DefaultValue = userContext.JimushoID
      .Columns("NaibuID").DefaultValue = userContext.Komonsaki.NaibuID
    End With

    ' Each array has 13 elements, indexes 0 to 12, matching ZAN01 to ZAN13. The arrays are reused
    ' across rows, but a slot is read only when its flag is set, and flagged slots are reloaded
    ' for every row.
    Dim zan(12) As Decimal
    Dim zank(12) As Decimal

    Dim dataNum As Integer = dt.Rows.Count - 1

    ' This is the month the journal input starts. It is used as both bounds of the recalculation
    ' after the write.
    Dim kaishiTsuki As Integer = New ZaiFwBasicInfoLogic().GetShiwakeInputKaishiTsuki(userContext)

    Dim dac As New ZaiSpZandakaDataImportResultDac
    Dim kamokuZandakaCalcLogic As New ZaiFw2ZandakaCalcLogic()

    Dim conn As SqlConnection = Nothing
    Dim trans As SqlTransaction
    Dim kamokuZandakaData As ZaiKamokuZandakaData = Nothing
    Try
      ' The existing period-1 records are loaded and their opening balances set to 0, so only
      ' balances supplied by this import remain non-zero. Their stored monthly amounts are kept.
      If kiTargetList.Contains(1) Then
        'Init Kamoku zandaka data for year1
        kamokuZandakaData = DirectCast((New ZaiFw2KamokuZandakaDac()).SelectInfoFw2Kikbn(userContext, _
                                                                                        1, _
                                                                                        CType(Nothing, SqlConnection), _
                                                                                        CType(Nothing, SqlTransaction), _
                                                                                        0), _
                                       ZaiKamokuZandakaData)

        For Each KamokuZandakaRow As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow In kamokuZandakaData.M_ZaiKamokuZandaka
          KamokuZandakaRow.KishuZandaka = 0
        Next
      End If

      For rowIndex As Integer = 0 To dataNum
        Dim dataRow As DataRow = dt.Rows(rowIndex)
        Dim isZero As Boolean = True

        Dim kishuZandaka As Decimal
        ' Rows with BSPLKbn "P" always get an opening balance of 0. Other rows read KSZAN, which
        ' must convert to Decimal.
        If "P".Equals(dataRow("BSPLKbn")) Then
          kishuZandaka = 0
        Else
          kishuZandaka = Convert.ToDecimal(dataRow("KSZAN"))
        End If

        '0クリア
        If dataRow("KI").Equals("1") Then
          ' Period-1 rows use only the opening balance and ignore the monthly columns. Zero
          ' balances and rows whose ShiyoKbn is not "1" leave the zeroed value in place.
          If Not kishuZandaka = 0 Then
            If dataRow("ShiyoKbn").Equals("1") Then
              'data duplicate check
              Dim kamokuZandakaRow As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow = kamokuZandakaData.M_ZaiKamokuZandaka.FindByJimushoIDNaibuIDKamokuNaibuIDKiKbn(userContext.JimushoID, _
                                                                                                                                                       userContext.Komonsaki.NaibuID, _
                                                                                                                                                       NullReplace.NInt(dataRow("KamokuNaibuID")), _
                                                                                                                                                       NullReplace.NStr(dataRow("KI")))
              ' If no record exists for the account, a new one is created with all 13 months of
              ' both movement series set to 0. This lets the later scan compare numbers instead of
              ' nulls.
              If kamokuZandakaRow Is Nothing Then
                kamokuZandakaRow = kamokuZandakaData.M_ZaiKamokuZandaka.NewM_ZaiKamokuZandakaRow
                kamokuZandakaRow.NJimushoID = userContext.JimushoID
                kamokuZandakaRow.NNaibuID = userContext.Komonsaki.NaibuID

                kamokuZandakaRow.NKiKbn = dataRow("KI")
                kamokuZandakaRow.NKamokuNaibuID = dataRow("KamokuNaibuID")

                Dim colMonth As Integer = 1
                While True
                  kamokuZandakaRow("KarikataHasseiGaku" & colMonth.ToString & "KessanNashi") = 0D
                  kamokuZandakaRow("KashikataHasseiGaku" & colMonth.ToString & "KessanNashi") = 0D

                  kamokuZandakaRow("KarikataHasseiGaku" & colMonth.ToString) = 0D
                  kamokuZandakaRow("KashikataHasseiGaku" & colMonth.ToString) = 0D

                  If colMonth = 13 Then
                    Exit While
                  End If
                  colMonth += 1
                End While
                kamokuZandakaData.M_ZaiKamokuZandaka.AddM_ZaiKamokuZandakaRow(kamokuZandakaRow)
              End If

              ' When the input has several period-1 rows for the same account, the last one's
              ' opening balance wins.
              kamokuZandakaRow.KishuZandaka = kishuZandaka
            End If
          End If

          '0以外がある
        Else
          If Not kishuZandaka = 0 Then
            isZero = False
          End If

          ' isZero stays True only if the opening balance and every flagged monthly value are 0.
          ' In that case no row is produced for this input row.
          Dim colMonth As Integer = 0

          While True

            If isExistsZanArray(colMonth) Then
              'get zan data
              zan(colMonth) = Convert.ToDecimal(dataRow(String.Format("ZAN{0:00}", colMonth + 1)))
              If Not zan(colMonth) = 0 Then
                isZero = False
              End If
            End If

            If isExistsZankArray(colMonth) Then
              'get zank data
              zank(colMonth) = Convert.ToDecimal(dataRow(String.Format("ZANK{0:00}", colMonth + 1)))
              If Not zank(colMonth) = 0 Then
                isZero = False
              End If
            End If

            If colMonth = 12 Then
              Exit While
            End If
            colMonth += 1
          End While

          If Not isZero AndAlso Convert.ToString(dataRow("ShiyoKbn")).Equals("1") Then
            Dim zandakaDataRow As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow = insertZandakaData.M_ZaiKamokuZandaka.NewM_ZaiKamokuZandakaRow
            zandakaDataRow.KiKbn = Convert.ToString(dataRow("KI"))
            zandakaDataRow.KamokuNaibuID = Convert.ToInt32(dataRow("KamokuNaibuID"))
            zandakaDataRow.KishuZandaka = kishuZandaka
            Dim karikashiKbn As String = Convert.ToString(dataRow("KariKashiKbn"))

            ' Each movement is the difference from the previous balance, starting from the opening
            ' balance. Example: opening 100, ZAN01 150 and ZAN02 120 give movements of 50 and then
            ' -30.
            Dim nextZan As Decimal = kishuZandaka
            Dim nextZank As Decimal = kishuZandaka

            Dim cc As Integer = 0
            While True
              Dim chogakuGaku As Decimal
              Dim chogakuGakuK As Decimal

              If isExistsZanArray(cc) Then
                chogakuGaku = zan(cc) - nextZan
                nextZan = zan(cc)
              End If

              If isExistsZankArray(cc) Then
                chogakuGakuK = zank(cc) - nextZank
                nextZank = zank(cc)
              End If

              ' When one series lacks a slot, it copies the other series' movement and advances
              ' its running balance by the same amount. Example: nextZan 100 and a ZANK difference
              ' of 20 give a ZAN movement of 20, with nextZan becoming 120. When both series lack
              ' the slot, both movements are 0.
              If Not isExistsZanArray(cc) AndAlso Not isExistsZankArray(cc) Then
                chogakuGaku = 0
                chogakuGakuK = 0
              ElseIf Not isExistsZanArray(cc) Then
                'zan data not found. insert zank data to zan data to calculate
                chogakuGaku = chogakuGakuK
                nextZan += chogakuGaku
              ElseIf Not isExistsZankArray(cc) Then
                'zank data not found. insert zan data to zank data to calculate
                chogakuGakuK = chogakuGaku
                nextZank += chogakuGakuK
              End If

              'fix chogaku gaku sign
              If karikashiKbn = "1" Then
                chogakuGaku = -chogakuGaku
                chogakuGakuK = -chogakuGakuK
              End If
              ' Each movement passes through DecimalUtil.CutDecimal with the limits ±9999999999999
              ' before it is stored.
              chogakuGaku = DecimalUtil.CutDecimal(chogakuGaku, 9999999999999D, -9999999999999D)
              chogakuGakuK = DecimalUtil.CutDecimal(chogakuGakuK, 9999999999999D, -9999999999999D)

              '前期計区分
              If 0 <= chogakuGaku Then
                zandakaDataRow("KarikataHasseiGaku" & (cc + 1).ToString & "KessanNashi") = chogakuGaku
                zandakaDataRow("KashikataHasseiGaku" & (cc + 1).ToString & "KessanNashi") = 0
              Else
                zandakaDataRow("KarikataHasseiGaku" & (cc + 1).ToString & "KessanNashi") = 0
                zandakaDataRow("KashikataHasseiGaku" & (cc + 1).ToString & "KessanNashi") = -chogakuGaku
              End If

              '今期計区分
              If 0 <= chogakuGakuK Then
                zandakaDataRow("KarikataHasseiGaku" & (cc + 1).ToString) = chogakuGakuK
                zandakaDataRow("KashikataHasseiGaku" & (cc + 1).ToString) = 0
              Else
                zandakaDataRow("KarikataHasseiGaku" & (cc + 1).ToString) = 0
                zandakaDataRow("KashikataHasseiGaku" & (cc + 1).ToString) = -chogakuGakuK
              End If
              If cc = 12 Then
                Exit While
              End If
              cc += 1
            End While

            insertZandakaData.M_ZaiKamokuZandaka.AddM_ZaiKamokuZandakaRow(zandakaDataRow)
          End If
        End If
      Next

      ' A period-1 record is copied into the insert set only if its opening balance or any of its
      ' 52 monthly amounts is non-zero. Records left entirely at 0 are omitted.
      If kiTargetList.Contains(1) Then
        For Each kamokuZandakaRow As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow In kamokuZandakaData.M_ZaiKamokuZandaka
          Dim insertDataFlag As Boolean = False
          If Not kamokuZandakaRow.KishuZandaka = 0 Then
            insertDataFlag = True
          Else
            Dim cc As Integer = 1
            While cc <= 13
              If NullReplace.NDec(kamokuZandakaRow("KarikataHasseiGaku" & cc.ToString & "KessanNashi")) = 0 AndAlso _
                 NullReplace.NDec(kamokuZandakaRow("KashikataHasseiGaku" & cc.ToString & "KessanNashi")) = 0 AndAlso _
                 NullReplace.NDec(kamokuZandakaRow("KarikataHasseiGaku" & cc.ToString)) = 0 AndAlso _
                 NullReplace.NDec(kamokuZandakaRow("KashikataHasseiGaku" & cc.ToString)) = 0 Then
              Else
                insertDataFlag = True
                Exit While
              End If
              cc += 1
            End While
          End If

          If insertDataFlag Then
            insertZandakaData.M_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow)
          End If
        Next
      End If

      ' The connection opens only after every row has been built, so the transaction covers just
      ' the write and the recalculation.
      conn = Connection.Create("Pap05DB")
      conn.Open()

      'Begin Transaction
      trans = conn.BeginTransaction()

      Try
        '全未処理データ削除を実施した上で新規遷移で入力された表示に存在するデータを登録する
        dac.WriteKamokuZandaka(userContext, insertZandakaData, kiTargetList, conn, trans)

        'Recalculate Zandaka
        If kiTargetList.Contains(1) Then
          ' The recalculation runs only when period 1 was imported, and it uses kaishiTsuki as
          ' both the start and end month.
          kamokuZandakaCalcLogic.ZandakaRecalcOnly(userContext, kaishiTsuki, kaishiTsuki, conn, trans, 0)
        End If
        trans.Commit()
      Catch ex As Exception
        trans.Rollback()
        Throw
      End Try

    Catch ex As Exception
      Throw
    Finally
      ' The connection is closed whether the transaction committed or rolled back. conn is still
      ' Nothing if a failure occurred before it was created.
      If conn IsNot Nothing Then
        conn.Close()
        conn.Dispose()
      End If
      dac = Nothing
    End Try
  End Sub

  ''' <summary>
  ''' 科目マスタ取得
  ''' </summary>
  ''' <param name="userContext"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function GetKanjoKamokuTable(ByVal userContext As UserContextData) As ZaiKanjoKamokuData
    Try
      Dim dac As New ZaiFw2KanjoKamokuDac
      ' Returns the account master for the current office and client. No connection or transaction
      ' is passed, so this call runs outside the transaction used in SetData.
      Return DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, CType(Nothing, SqlConnection), CType(Nothing, SqlTransaction), 0), ZaiKanjoKamokuData)
    Catch ex As Exception
      Throw
    End Try
  End Function
#End Region

End Class
