' Computes cash-flow adjustment account balances for the user's office and client by loading the
' target account rows, building a per-account balance table from joined CF balance data, and then
' filling in amounts in two passes. ChoseiKamokuCalc fixes the order: GetCFShukeisaki loads the
' target rows, GetInyoKomokuZandaka builds summary and detail balance rows, and rows with
' ChoseiKamokuKbn 0 take their summed summary balance. Only after that does
' GetShukeiCheckKomokuZandaka recompute rows of kind 2 and 3 from the settings table, because
' their inputs must already be filled. The typed datasets are handed between methods and updated
' in place. Failures in the public methods surface as Pap05DBException wrapping the original
' error.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data

Imports System.Data.SqlClient


<ClassVersionAttribute("1.2.3")>
Public Class ZaiCfChoseiKamokuLogic
	Inherits BusinessLogicBase


#Region " Define Section "
''' <summary>
''' Zero-based position of the Kingaku column in the joined CF balance table. SetKingakuInyo puts
''' its expression on the column at this index, so the value must match the typed table's column
''' order.
''' </summary>
Private Const ColKingaku As Integer = 15

#End Region

#Region " Constructor Section "
 Public Sub New()

End Sub
#End Region

#Region " Method Section "
 ''' <summary>
 ''' 残高計算
 ''' </summary>
 Public Overridable Function ChoseiKamokuCalc(userContext As UserContextData) As CZaiCfChoseiKamokuInfoData

   Dim zaiCfChoseiKamokuInfoData As CZaiCfChoseiKamokuInfoData = Nothing

   ' Any exception in these steps is wrapped again as Pap05DBException with the same message,
   ' including ones that are already Pap05 exceptions.
   Try
     'CF集計先を取得する
     zaiCfChoseiKamokuInfoData = GetCFShukeisaki(userContext)
     '因子項目別残高データの取得。
     Dim inyoKomokuZandakaData As CZaiCfInyoKomokuZandakaData = GetInyoKomokuZandaka(userContext)
     '集計先科目の算出処理
     For Each row As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow In zaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiKamokuKbn = 0")
       ' Only summary rows (ShikibetsuKamokuKbn 0) are summed, because each one already holds the
       ' total of its own detail rows. Adding the detail rows as well would count every amount
       ' twice.
       row.Kingaku = NullReplace.NDec(inyoKomokuZandakaData.C_ZaiCfInyoKomokuZandaka.Compute("Sum(Kingaku)", "ChoseiInputKbn = " & row.ChoseiInputKbn & " AND ChoseiKamokuNaibuID = " & row.ChoseiKamokuNaibuID & " AND ShikibetsuKamokuKbn = 0"))
     Next row

     '集計区分のある科目項目を抽出
     Dim zaiCFChoseiKamokuInyoSetteiData As ZaiCFChoseiKamokuInyoSetteiData = GetZaiCFChoseiKamokuInyoSetteiData(userContext)

     '集計項目科目残高算出
     Call GetShukeiCheckKomokuZandaka(userContext, zaiCfChoseiKamokuInfoData, zaiCFChoseiKamokuInyoSetteiData)


   Catch ex As Exception
     Throw New Pap05DBException(ex.Message, ex)
   End Try

   Return zaiCfChoseiKamokuInfoData

 End Function


 ''' <summary>
 ''' CF集計先の情報を取得
 ''' </summary>
 ''' <param name="userContext">ログインユーザー情報</param>
 Public Overridable Function GetCFShukeisaki(
                                              ByVal userContext As UserContextData
                                             ) As CZaiCfChoseiKamokuInfoData
   Dim zaiCfChoseiKamokuInfoData As CZaiCfChoseiKamokuInfoData = Nothing

   Try
     ' The Pap05Exception thrown for a missing user context is caught by the Catch below, so
     ' callers receive Pap05DBException.
     If (userContext Is Nothing) Then
       Throw New Pap05Exception
     End If

     Dim zaiCfCfChoseiKamokuDac As ZaiCfCfChoseiKamokuDac = New ZaiCfCfChoseiKamokuDac

     ' Rows are selected by the user's office ID and client internal ID. The result is cast to the
     ' typed dataset, so the data access call must return that type.
     zaiCfChoseiKamokuInfoData = CType(zaiCfCfChoseiKamokuDac.SelectInfoCZaiCfChoseiKamokuInfoData(
                                                                                             userContext.JimushoID,
                                                                                             userContext.Komonsaki.NaibuID
                                                                                             ), CZaiCfChoseiKamokuInfoData)

   Catch ex As Exception
     Throw New Pap05DBException(ex.Message, ex)
   End Try

   Return zaiCfChoseiKamokuInfoData

 End Function

 ''' <summary>
 ''' 因子項目別残高データの取得。
 ''' </summary>
 ''' <param name="userContext">ログインユーザー情報</param>
 Public Overridable Function GetInyoKomokuZandaka(
                                                   ByVal userContext As UserContextData
                                                  ) As CZaiCfInyoKomokuZandakaData

   Try
     'ｃｆ所属因子設定とｃｆ残高を取得する
     '因子科目設定に存在しないキーが残高データに存在する可能性を回避する
     '試算表のの残高で表示できない貸借科目があります。

     Dim zaiCfCfChoseiKamokuInyoSetteiDac As ZaiCfCfChoseiKamokuInyoSetteiDac = New ZaiCfCfChoseiKamokuInyoSetteiDac

     ' Each joined row carries previous, current, debit and credit amounts. SetKingakuInyo then
     ' turns its Kingaku column into an expression over those amounts.
     Dim CFZandakaData As CZaiCFChoseiKamokuInyoJoinCFZandakaData =
     CType(zaiCfCfChoseiKamokuInyoSetteiDac.SelectInfoJoinCFZaimuZandaka(userContext), CZaiCFChoseiKamokuInyoJoinCFZandakaData)

     'kingakuに因子区分の設定をする
     SetKingakuInyo(CFZandakaData)

     Dim zaiCfCfChoseiKamokuDac As ZaiCfCfChoseiKamokuDac = New ZaiCfCfChoseiKamokuDac

     Dim zaiCfkamokuData As ZaiCFChoseiKamokuData
     ' Master account rows for the same office and client drive the outer loop, so an account with
     ' no balance rows still gets a summary row.
     zaiCfkamokuData = CType(zaiCfCfChoseiKamokuDac.SelectInfoInyo(
                                                     userContext.JimushoID,
                                                     userContext.Komonsaki.NaibuID
                                                     ), ZaiCFChoseiKamokuData)


     ' Result table built row by row: for each master account, one summary row followed by its
     ' detail rows.
     Dim inyoKomokuZandaka As New CZaiCfInyoKomokuZandakaData

     ' Sorting by input kind and then account code fixes the order in which summary and detail
     ' rows are appended.
     For Each kamokuRow As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow _
     In zaiCfkamokuData.M_ZaiCFChoseiKamoku.Select("", "ChoseiInputKbn,ChoseiKamokuCode")
       Dim infoRow As CZaiCfInyoKomokuZandakaData.C_ZaiCfInyoKomokuZandakaRow
       infoRow = inyoKomokuZandaka.C_ZaiCfInyoKomokuZandaka.NewC_ZaiCfInyoKomokuZandakaRow()
       infoRow.ChoseiInputKbn = kamokuRow.ChoseiInputKbn
       infoRow.ChoseiKamokuNaibuID = kamokuRow.ChoseiKamokuNaibuID
       infoRow.ChoseiKamokuCode = kamokuRow.ChoseiKamokuCode
       infoRow.ChoseiKamokuName = kamokuRow.ChoseiKamokuName
       ' Marks the summary row. The code and name columns stay null because the row stands for the
       ' whole account.
       infoRow.ShikibetsuKamokuKbn = "0"
       infoRow.NKanjoGokeiCodeChar = DBNull.Value
       infoRow.NKanjoGokeiHyojiName = DBNull.Value
       infoRow.NHojoCode = DBNull.Value
       infoRow.NHojoName = DBNull.Value
       ' Total of the expression-based Kingaku over every joined row with this account key. For
       ' example, detail amounts of 500 and -120 give a summary of 380.
       infoRow.Kingaku =
         NullReplace.NDec(CFZandakaData.C_ZaiCFChoseiKamokuInyoJoinCFZandaka.Compute("Sum(Kingaku)", "ChoseiInputKbn = " & kamokuRow.ChoseiInputKbn & " AND ChoseiKamokuNaibuID = " & kamokuRow.ChoseiKamokuNaibuID))
       inyoKomokuZandaka.C_ZaiCfInyoKomokuZandaka.AddC_ZaiCfInyoKomokuZandakaRow(infoRow)

       '0付きの勘定コード保持項目を、DBの登録内容に戻す
       'ただし、行はまとめて登録する
       SetZeroFomatGokeiCode(CFZandakaData)

       ' Kind 2 codes were padded to four digits just before this Select, so the text sort on
       ' KanjoGokeiCodeChar follows numeric order. For example, "0005" sorts before "0012",
       ' whereas unpadded "12" would come before "5".
       For Each zaiCFChoseiKamokuInyoJoinCFZandakaRow As CZaiCFChoseiKamokuInyoJoinCFZandakaData.C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow _
         In CFZandakaData.C_ZaiCFChoseiKamokuInyoJoinCFZandaka.Select("ChoseiInputKbn = " & kamokuRow.ChoseiInputKbn & " AND ChoseiKamokuNaibuID = " & kamokuRow.ChoseiKamokuNaibuID, "ShikibetsuKamokuKbn,KanjoGokeiCodeChar,HojoCode")

         infoRow = inyoKomokuZandaka.C_ZaiCfInyoKomokuZandaka.NewC_ZaiCfInyoKomokuZandakaRow()
         infoRow.ChoseiInputKbn = zaiCFChoseiKamokuInyoJoinCFZandakaRow.ChoseiInputKbn
         infoRow.ChoseiKamokuNaibuID = zaiCFChoseiKamokuInyoJoinCFZandakaRow.ChoseiKamokuNaibuID
         infoRow.ChoseiKamokuCode = kamokuRow.ChoseiKamokuCode
         infoRow.ChoseiKamokuName = kamokuRow.ChoseiKamokuName
         infoRow.ShikibetsuKamokuKbn = zaiCFChoseiKamokuInyoJoinCFZandakaRow.ShikibetsuKamokuKbn
         ' Kind 2 rows carry the padded code in KanjoGokeiCodeChar, so the zeros are stripped
         ' again for display, e.g. "0012" becomes "12". Other kinds copy the stored nullable code
         ' unchanged.
         If (infoRow.ShikibetsuKamokuKbn = "2") Then
           infoRow.NKanjoGokeiCodeChar = ClearZeroFomatGokeiCode(zaiCFChoseiKamokuInyoJoinCFZandakaRow.KanjoGokeiCodeChar)
         Else
           infoRow.NKanjoGokeiCodeChar = zaiCFChoseiKamokuInyoJoinCFZandakaRow.NKanjoGokeiCodeChar
         End If
         infoRow.NKanjoGokeiHyojiName = zaiCFChoseiKamokuInyoJoinCFZandakaRow.NKanjoGokeiHyojiName
         infoRow.NHojoCode = zaiCFChoseiKamokuInyoJoinCFZandakaRow.NHojoCode
         infoRow.NHojoName = zaiCFChoseiKamokuInyoJoinCFZandakaRow.NHojoName
         infoRow.NInyoKbn = zaiCFChoseiKamokuInyoJoinCFZandakaRow.NInyoKbn
         infoRow.Kingaku = zaiCFChoseiKamokuInyoJoinCFZandakaRow.Kingaku
         inyoKomokuZandaka.C_ZaiCfInyoKomokuZandaka.AddC_ZaiCfInyoKomokuZandakaRow(infoRow)

       Next zaiCFChoseiKamokuInyoJoinCFZandakaRow

     Next kamokuRow
     '勘定科目名の削除処理
     ClearKanjoKamokuName(inyoKomokuZandaka)

     ' Returned after ClearKanjoKamokuName has blanked repeated account codes among the kind 1
     ' detail rows.
     Return inyoKomokuZandaka

   Catch ex As Exception
     Throw New Pap05DBException(ex.Message, ex)
   End Try

 End Function


 ''' <summary>
 ''' 集計項目残高合計算出処理
 ''' </summary>
 ''' <param name="userContext">ログインユーザー情報</param>
 Public Overridable Function GetShukeiCheckKomokuZandaka(
                                                        ByVal userContext As UserContextData,
                                                        ByVal zaiCfChoseiKamokuInfoData As CZaiCfChoseiKamokuInfoData,
                                                        ByVal zaiCFChoseiKamokuInyoSetteiData As ZaiCFChoseiKamokuInyoSetteiData
                                                        ) As CZaiCfChoseiKamokuInfoData

   Try

     Dim cZaiCfChoseiKamokuInfo As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow

     ' Recomputes every aggregate row (ChoseiKamokuKbn 2 or 3) from its setting rows. Rows of kind
     ' 0 must already hold their balances from ChoseiKamokuCalc.
     For Each cZaiCfChoseiKamokuInfo In zaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiKamokuKbn = 2" & " OR ChoseiKamokuKbn = 3")
       ' Zeroing first means that when the depth limit stops recursion on this row (for example in
       ' a cycle of settings), it reads 0 rather than its earlier amount.
       cZaiCfChoseiKamokuInfo.Kingaku = Decimal.Zero

       ' Passing 0 starts the depth counter. Aggregate rows handled earlier in this loop already
       ' hold their new totals when they are read.
       cZaiCfChoseiKamokuInfo.Kingaku = CalcShukeiZandaka(cZaiCfChoseiKamokuInfo.ChoseiInputKbn, cZaiCfChoseiKamokuInfo.ChoseiKamokuNaibuID, zaiCfChoseiKamokuInfoData, zaiCFChoseiKamokuInyoSetteiData, 0)

     Next

   Catch ex As Exception
     Throw New Pap05DBException(ex.Message, ex)
   End Try

   Return zaiCfChoseiKamokuInfoData

 End Function

#End Region

#Region " Private method"
 ''' <summary>
 ''' ShukeiZandaka を算出する
 ''' </summary>
 ''' <param name="choseiInputKbn">入力区分</param>
 ''' <param name="choseiKamokuNaibuID">科目内部ID</param>
 Private Function CalcShukeiZandaka(
     ByVal choseiInputKbn As String,
     ByVal choseiKamokuNaibuID As Integer,
     ByVal choseiKamokuInfo As CZaiCfChoseiKamokuInfoData,
     ByVal choseiKamokuInyoSettei As ZaiCFChoseiKamokuInyoSetteiData,
     ByVal count As Integer
     ) As Decimal


   ' The first call runs with 1, and nested aggregates are expanded only while the counter is
   ' below 50, which bounds recursion depth even when settings refer back to themselves.
   count = count + 1
   Dim shukeiZandaka As Decimal = 0D
   ' Each setting row matched by this filter links the aggregate key to one contributing account
   ' key, through ShosaiChoseiInputKbn and ShikibetsuKamokuNaibuID.
   Dim dv As New DataView(choseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei)
   With dv
     .RowFilter = "ChoseiInputKbn = " & choseiInputKbn & " AND ChoseiKamokuNaibuID = " & choseiKamokuNaibuID
     For i As Integer = 0 To .Count - 1
       Dim reftMZaiCFInyoSetteiRow As ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow _
               = CType(.Item(i).Row, ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow)
       Dim setteiShosaiChoseiInputKbn As String = reftMZaiCFInyoSetteiRow.ShosaiChoseiInputKbn
       Dim setteiShikibetsuKamokuNaibuID As Integer = reftMZaiCFInyoSetteiRow.ShikibetsuKamokuNaibuID
       ' Finds the contributing account among the target rows. If there is no match, the setting
       ' row adds nothing to the total.
       Dim choseiKamokuRow() As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow _
       = CType(choseiKamokuInfo.C_ZaiCfChoseiKamokuInfo.Select("choseiInputKbn = " & setteiShosaiChoseiInputKbn & " AND choseiKamokuNaibuID = " & setteiShikibetsuKamokuNaibuID.ToString()), CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow())
       Dim GetKingaku As Decimal = 0D
       If (choseiKamokuRow.Length > 0) Then
         ' Only a single matching aggregate row is expanded. When several rows match, the first
         ' row's stored Kingaku is used without recursion.
         If (choseiKamokuRow.Length = 1) Then
           If ("2".Equals(choseiKamokuRow(0).ChoseiKamokuKbn) OrElse "3".Equals(choseiKamokuRow(0).ChoseiKamokuKbn)) Then
             ' At the depth limit, the nested aggregate's stored Kingaku is used instead, whatever
             ' value that row holds at that moment in the outer loop.
             If (count < 50) Then
               GetKingaku = CalcShukeiZandaka(choseiKamokuRow(0).ChoseiInputKbn, choseiKamokuRow(0).ChoseiKamokuNaibuID, choseiKamokuInfo, choseiKamokuInyoSettei, count)
               ' Jumps past the stored-amount line so the recursive total is not overwritten,
               ' while still applying the sign below.
               GoTo BIKOUGOU
             End If
           End If
         End If

         GetKingaku = NullReplace.NDec(choseiKamokuRow(0).Kingaku)
BIKOUGOU:
         ' KagenKbn "1" subtracts the contribution. For example, settings pointing to accounts of
         ' 300 (KagenKbn 0) and 100 (KagenKbn 1) give 300 - 100 = 200.
         If reftMZaiCFInyoSetteiRow.KagenKbn = "1" Then
           GetKingaku = GetKingaku * (-1)
         End If
         shukeiZandaka = shukeiZandaka + GetKingaku
       End If
     Next i
   End With

   ' Stays 0 when no setting row matches this key.
   CalcShukeiZandaka = shukeiZandaka
 End Function

 ''' <summary>
 ''' Within each account key's kind 1 detail rows, blanks a code and its display name when it
 ''' repeats the code of the row just before it.
 ''' </summary>
 Private Function ClearKanjoKamokuName(ByVal targetDataSet As CZaiCfInyoKomokuZandakaData) As CZaiCfInyoKomokuZandakaData
   ' -1 serves as "no previous code", so the first row of each group keeps its code.
   Dim prevGokeiCode As Integer = -1
   ' Collects NOT(...) clauses for keys already handled. Appending them to the inner filter makes
   ' each key group processed once, even though the outer loop visits every kind 1 row of that
   ' group.
   Dim orderByDesc As New Text.StringBuilder
   Dim currentChoseiInputKbn As String
   Dim currentChoseiKamokuNaibuID As Integer
   For Each currentDataRow As CZaiCfInyoKomokuZandakaData.C_ZaiCfInyoKomokuZandakaRow _
     In targetDataSet.C_ZaiCfInyoKomokuZandaka.Select("ShikibetsuKamokuKbn = " & "1")

     currentChoseiInputKbn = currentDataRow.ChoseiInputKbn
     currentChoseiKamokuNaibuID = currentDataRow.ChoseiKamokuNaibuID
     prevGokeiCode = -1
     For Each clearLastRow As CZaiCfInyoKomokuZandakaData.C_ZaiCfInyoKomokuZandakaRow _
       In targetDataSet.C_ZaiCfInyoKomokuZandaka.Select("ChoseiInputKbn = " & "'" & currentChoseiInputKbn & "'" & " AND ChoseiKamokuNaibuID = " & currentChoseiKamokuNaibuID & " AND ShikibetsuKamokuKbn = " & "1" & orderByDesc.ToString())
       ' Only a code equal to the one just before it is cleared. Codes 100, 100, 200, 100
       ' therefore keep the first 100, the 200 and the last 100, following the order Select
       ' returns.
       If (prevGokeiCode = NullReplace.NInt(clearLastRow.KanjoGokeiCodeChar)) Then
         clearLastRow.NKanjoGokeiCodeChar = DBNull.Value
         clearLastRow.NKanjoGokeiHyojiName = DBNull.Value
       Else
         prevGokeiCode = NullReplace.NInt(clearLastRow.KanjoGokeiCodeChar)
       End If
     Next

     ' Excludes the key just handled from every later inner query.
     orderByDesc.Append(" AND NOT(ChoseiInputKbn = '")
     orderByDesc.Append(currentChoseiInputKbn)
     orderByDesc.Append("' AND ChoseiKamokuNaibuID = ")
     orderByDesc.Append(currentChoseiKamokuNaibuID)
     orderByDesc.Append(")")
   Next currentDataRow
   Return targetDataSet

 End Function


 ''' <summary>
 ''' kingakuに因子区分の判別とデータのセットを行い戻り値を返す
 ''' </summary>
 ''' <param name="targetDataSet">kingakuに因子区分の設定を行う元となるデータ</param>
 ''' <returns>kingakuに因子区分の設定を行いコードを追加したデータ</returns>
 Private Function SetKingakuInyo(ByVal targetDataSet As CZaiCFChoseiKamokuInyoJoinCFZandakaData) As CZaiCFChoseiKamokuInyoJoinCFZandakaData
   '項目IDを条件に式をセットする
   '式のための文字列を作る。
   Dim StringNinyokbn As New System.Text.StringBuilder("")

   'IIF(inyoKbn=0，[TogetsuZandaka] - [ZengetsuZandaka],
   StringNinyokbn.Append("IIF(inyoKbn=")
   ' Setting an Expression makes Kingaku a computed column, so every row and every later
   ' Compute("Sum(Kingaku)") sees the selected amount without values being written into rows.
   StringNinyokbn.Append("0")
   StringNinyokbn.Append(",[TogetsuZandaka] - [ZengetsuZandaka]")
   'IIF(inyoKbn=1，[KariHasseiGaku],
   StringNinyokbn.Append(",IIF(inyoKbn=")
   StringNinyokbn.Append("1")
   StringNinyokbn.Append(",[KariHasseiGaku]")
   'IIF(inyoKbn=2，[KashiHasseiGaku],
   StringNinyokbn.Append(",IIF(inyoKbn=")
   StringNinyokbn.Append("2")
   StringNinyokbn.Append(",[KashiHasseiGaku]")
   'IIF(inyoKbn=3，[ZengetsuZandaka],
   StringNinyokbn.Append(",IIF(inyoKbn=")
   StringNinyokbn.Append("3")
   ' The finished expression maps inyoKbn codes 0 to 3 and falls back to TogetsuZandaka for any
   ' other value. For example, inyoKbn 0 with a previous balance of 1,000 and a current balance of
   ' 1,400 gives Kingaku 400.
   StringNinyokbn.Append(",[ZengetsuZandaka]")
   '[TogetsuZandaka]))))
   StringNinyokbn.Append(",[TogetsuZandaka]))))")

   'endコードを追加する列にkingakuを指定して式を追加する。
   targetDataSet.C_ZaiCFChoseiKamokuInyoJoinCFZandaka.Columns(ColKingaku).Expression = StringNinyokbn.ToString()

 End Function


 ''' <summary>
 ''' 集計科目計算に必要なデータを取得する
 ''' </summary>
 ''' <param name="userContext">ログインユーザー情報</param>
 ''' <returns>集計科目計算に必要なデータ</returns>
 Protected Overridable Function GetZaiCFChoseiKamokuInyoSetteiData(userContext As UserContextData) As ZaiCFChoseiKamokuInyoSetteiData
   ' There is no Try here; an error reaches the Catch in ChoseiKamokuCalc, which wraps it as
   ' Pap05DBException.
   Dim zaiCFChoseiKamokuInyoSetteiDac As New ZaiCFChoseiKamokuInyoSetteiDac
   Dim dataset As ZaiCFChoseiKamokuInyoSetteiData = CType(zaiCFChoseiKamokuInyoSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFChoseiKamokuInyoSetteiData)
   Return dataset
 End Function

 ''' <summary>
 ''' 0付きの科目コードに0を設定する。
 ''' </summary>
 Private Sub SetZeroFomatGokeiCode(ByVal choseiKamokuInyoJoinCFZandakaData As CZaiCFChoseiKamokuInyoJoinCFZandakaData)
   ' Rewrites KanjoGokeiCodeChar in place for kind 2 rows as a zero-padded string of at least four
   ' digits, e.g. "5" becomes "0005". Codes longer than four digits keep all their digits.
   For Each row As CZaiCFChoseiKamokuInyoJoinCFZandakaData.C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow In choseiKamokuInyoJoinCFZandakaData.C_ZaiCFChoseiKamokuInyoJoinCFZandaka
     If (row.ShikibetsuKamokuKbn.Equals("2")) Then
       row.KanjoGokeiCodeChar = String.Format("{0:0000}", NullReplace.NInt(row.KanjoGokeiCodeChar))
     End If
   Next row
 End Sub

 ''' <summary>
 ''' コードの設定値を0で埋められたまま設定する
 ''' </summary>
 Private Function ClearZeroFomatGokeiCode(ByVal value As String) As String
   'ゼロが含んでいる場合は、取り除いて処理を返す
   ClearZeroFomatGokeiCode = String.Empty

   ' An empty code stays empty. Any other value goes through NInt and back through NStr, which
   ' drops leading zeros.
   If (Not value.Equals(String.Empty)) Then
     ClearZeroFomatGokeiCode = NullReplace.NStr(NullReplace.NInt(value))
   End If
 End Function


#End Region

End Class
