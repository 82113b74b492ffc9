' Fetches period balance datasets for accounts, sub-accounts, summary accounts and departments
' from the data access classes, and computes some figures from them. Most public methods create a
' new data access object, pass their arguments through and cast the result, so calls share no
' state beyond the constants. GetBumonHojoZandakaInfo adds child departments' sub-account rows
' together and then recomputes HasseiGaku and Zandaka month by month. AddGokeiBumonZandakaInfo
' folds department rows into summary accounts, rolls those up their hierarchy and copies the
' totals into a new dataset; its input has the type GetGokeiBumonZandakaInfo returns.
' GetZandakaInfo checks the account, the month and the sub-account or department, then adds up a
' single balance. Option Strict Off allows the implicit conversions used below, such as an Integer
' count serving as an If condition.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data



''' <summary>
''' Reads period balances through the data access classes. For department and summary figures it
''' also sums and derives amounts in memory. Amount columns come per month, 1 to 13, each with
''' and without the KessanNashi suffix.
''' </summary>
Public Class ZaiFw2ZandakaLogic
	Inherits BusinessLogicBase
       ''' <summary>
       ''' Compared with KariKashiKbn. "0" takes Karikata minus Kashikata, "1" takes Kashikata
       ''' minus Karikata.
       ''' </summary>
       Private Const Karikata As String = "0"
       ''' <summary>
       ''' These two constants are used only in GetZandakaInfo. GetBumonHojoZandakaInfo compares
       ''' KariKashiKbn against the literals "0" and "1" directly, so a change to these values does
       ''' not reach that method.
       ''' </summary>
       Private Const Kashikata As String = "1"
       '未承認取引計算区分
       Private Const ProcessKbnKamokuZandaka As Integer = 0        '科目残高用
       ''' <summary>
       ''' The three ProcessKbn values are compared with parmZandaka.ProcessKbn in GetZandakaInfo.
       ''' There they choose both the existence check that runs and the data access class that is
       ''' read: 0 for the account, 1 for the sub-account, 2 for the department account.
       ''' </summary>
       Private Const ProcessKbnHojoZandaka As Integer = 1          '補助科目残高用
       Private Const ProcessKbnBumonKamokuZandaka As Integer = 2   '部門科目残高用
       '拡張区分
       Private Const KakuchoKbnTsujo As String = "0"
       ''' <summary>
       ''' The two CreateKanjoAndHojoZandakaTable methods differ only in which of these values they
       ''' pass.
       ''' </summary>
       Private Const KakuchoKbnKakucho As String = "1"

	'''****************************************************************************
	''' <summary>管理科目残高情報（部門計含む）を取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
       ''' <param name="kiKbn">期区分</param>
	''' <returns>管理科目残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	'''****************************************************************************
       Public Function GetKamokuZandakaInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, _
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal dataVersion As Integer = 0) As CZaiKamokuZandakaData

           ' The result is whatever the data access call returns, cast with CType. A returned
           ' object of another type makes CType throw InvalidCastException, and Nothing is passed
           ' through as Nothing.
           Dim ds As CZaiKamokuZandakaData

           ' A new data access object is created on each call and dropped at the end, so
           ' concurrent callers share no instance state here.
           Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac

           ' con, trans and dataVersion are passed unchanged to the data access call.
           ds = CType(dac.SelectInfoFw2KamokuZandaka(userContext, kiKbn, con, trans, dataVersion), CZaiKamokuZandakaData)

           ' Returned as read; this method neither sorts nor changes any row.
           Return ds
       End Function

	'''****************************************************************************
	''' <summary>補助科目残高情報（補助科目部門計）を取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
       ''' <param name="kiKbn">期区分</param>
	''' <returns>補助科目残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	'''****************************************************************************
       Public Function GetHojoZandakaInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As CZaiKamokuZandakaData

           ' This method mirrors GetKamokuZandakaInfo. It calls the sub-account query in place of
           ' the account query and returns the same dataset type.
           Dim ds As CZaiKamokuZandakaData

           ' Created per call, as in the other pass-through methods.
           Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac

           ' The optional connection, transaction and dataVersion go to the data access call as
           ' given, Nothing included, exactly as in GetKamokuZandakaInfo.
           ds = CType(dac.SelectInfoFw2HojoZandaka(userContext, kiKbn, con, trans, dataVersion), CZaiKamokuZandakaData)

           ' The caller receives the cast dataset unchanged.
           Return ds
       End Function
	''' <summary>管理科目・補助科目残高情報（補助科目部門計）を取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <returns>管理科目残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	Public Function CreateKanjoAndHojoZandakaTable(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuZandakaData
		
		' Unlike the Get methods above, this method takes no connection, transaction or
		' dataVersion, so it cannot join a caller's transaction.
		Dim ds As CZaiKamokuZandakaData
		
		' The data access object is used for one call only.
		Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac
		'管理科目・補助科目部門残高データ取得
           ds = CType(dac.SelectInfoFw2KanjoAndHojoZandaka(userContext, kiKbn, KakuchoKbnTsujo), Fw2.Data.CZaiKamokuZandakaData)

		' Returns the cast result of the query run with KakuchoKbnTsujo.
		Return ds

	End Function
	
	''' <summary>
	''' This is the variant that passes KakuchoKbnKakucho. It returns the same dataset type, so a
	''' caller can swap one method for the other without changing how it reads the rows.
	''' </summary>
	Public Function CreateKanjoAndHojoZandakaTableEx(ByVal userContext As UserContextData, ByVal kikbn As Integer) As CZaiKamokuZandakaData
		
		' Holds the cast query result.
		Dim ds As CZaiKamokuZandakaData
		
		Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac
		'管理科目・補助科目部門残高データ取得
           ds = CType(dac.SelectInfoFw2KanjoAndHojoZandaka(userContext, kikbn, KakuchoKbnKakucho), Fw2.Data.CZaiKamokuZandakaData)

		' Returned without further processing.
		Return ds
		
	End Function
	
	'''****************************************************************************
	''' <summary>管理科目部門残高情報を取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <returns>管理科目部門残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	Public Function GetBumonZandakaInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal zandakaBumonNaibuID() As Integer) As CZaiBumonZandakaData

		' Runs one query per department ID and merges the results into one set, returned
		' ordered by BumonCode then KamokuCodeChar. An empty ID array gives an empty set.
		Dim dac As ZaiFw2KanjoKamokuDac = New ZaiFw2KanjoKamokuDac
		' The per-ID results are merged in here. If the typed table has a primary key,
		' DataSet.Merge replaces a row that has the same key as an earlier one; otherwise it
		' appends the row, so the same department passed twice appears twice.
		Dim ret As CZaiBumonZandakaData = New CZaiBumonZandakaData    '検索結果初期化
		Dim rowSelect As DataRow()
		Dim dsTemp As DataSet
		
		Dim i As Integer
		' zandakaBumonNaibuID must not be Nothing, because .Length on Nothing throws
		' NullReferenceException.
		For i = 0 To zandakaBumonNaibuID.Length - 1

               ' Each department is queried separately. The order of IDs in the array does not
               ' affect the result, because the rows are sorted afterwards.
               dsTemp = dac.SelectInfoFw2BumonKamokuZandakaJoin2(userContext, kiKbn, zandakaBumonNaibuID(i))
               ' Merge into ret may add tables or columns that the returned DataSet has and ret
               ' lacks, following the default MissingSchemaAction.
               ret.Merge(dsTemp)

		Next
		' Clearing the reference only releases the local variable; nothing is closed or disposed
		' here.
		dac = Nothing
		
		' A fresh dataset is needed because sorting a Select result does not reorder the rows
		' stored in ret's table.
		Dim dsx As New CZaiBumonZandakaData
		'部門コード、科目コード順にソート
           rowSelect = ret.C_ZaiBumonZandaka.Select("", "BumonCode , KamokuCodeChar")
		' DataSet.Merge with a DataRow array copies the rows into the table of the same name in
		' dsx. The table starts empty, so the rows keep the sorted order.
		dsx.Merge(rowSelect)
		
		' Only the sorted copy is returned, and ret is discarded.
		Return dsx
		
	End Function
	'''****************************************************************************
	''' <summary>補助科目部門残高情報を取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function GetBumonHojoZandakaInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal zandakaBumonNaibuID() As Integer) As CZaiBumonHojoZandakaData
		' Returns sub-account rows per requested department. A department whose BumonLevel is
		' "0" is read directly. Any other department is built by summing the rows of the
		' departments that GetChildBumon returns for it. HasseiGaku and Zandaka of every row
		' are then derived again from the Karikata and Kashikata columns.
		Dim dac As ZaiFw2KanjoKamokuDac = New ZaiFw2KanjoKamokuDac
           ' Collects every requested department's rows. Level-"0" departments are merged as read,
           ' while other departments arrive through retTemp once their children have been summed.
           Dim ret As Fw2.Data.CZaiBumonHojoZandakaData = New Fw2.Data.CZaiBumonHojoZandakaData    '検索結果初期化
           ' Holds the summed rows of one department that is built from children. It is replaced
           ' at the start of each such department, so sums never carry over from one department to
           ' the next.
           Dim retTemp As Fw2.Data.CZaiBumonHojoZandakaData
           ' Holds the rows returned by the most recent single-department query.
           Dim retkaisou As Fw2.Data.CZaiBumonHojoZandakaData
		Dim newRow As Fw2.Data.CZaiBumonHojoZandakaData.C_ZaiBumonHojoZandakaRow
           Dim bfBumon As CmmZaiKomonsakiBumonInfoData
           Dim dacBumon As CmmZaiKomonsakiBumonInfoDac
           Dim bumonLogic As ZaiFw2BumonLogic
           ' The ID actually queried: either the requested department or one of its children.
           Dim bfBumonNaibuID As Integer
           Dim bfResultBumon As CmmZaiKomonsakiBumonInfoData
           Dim i As Integer
           Dim j As Integer

           dacBumon = New CmmZaiKomonsakiBumonInfoDac
           ' Used only for GetChildBumon when a department is not level "0".
           bumonLogic = New ZaiFw2BumonLogic
           retTemp = New Fw2.Data.CZaiBumonHojoZandakaData
           '戻り値と同じスキーマを作成
           For i = 0 To zandakaBumonNaibuID.Length - 1

               ' Reads the requested department's record under the user's JimushoID and Komonsaki
               ' NaibuID.
               bfBumon = dacBumon.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, zandakaBumonNaibuID(i))
               '部門が存在しない場合は処理しない
               If bfBumon.M_CmmZaiKomonsakiBumonInfo.Count Then   '0かどうか？
                   ' Only the first record returned is consulted, and BumonLevel is compared as
                   ' the string "0".
                   If bfBumon.M_CmmZaiKomonsakiBumonInfo(0).BumonLevel.Equals("0") Then
                       bfBumonNaibuID = zandakaBumonNaibuID(i)   '総管理の場合はそのまま処理
                       ' These rows keep their queried HasseiGaku and Zandaka only until the
                       ' recomputation loop after the department loop overwrites them.
                       retkaisou = CType(dac.SelectInfoFw2BumonHojoKamokuZandakaJoin(userContext, kiKbn, bfBumonNaibuID), Fw2.Data.CZaiBumonHojoZandakaData)
                       ret.Merge(retkaisou)
                   Else    '部課管理など配下を持っている場合は、配下を再利用する
                       ' Emptying retTemp here is required, because the Count check below treats
                       ' an empty retTemp as meaning that no child has been copied yet.
                       retTemp = New Fw2.Data.CZaiBumonHojoZandakaData
                       ' Each record returned here is treated as a department to query. The rows
                       ' of all these departments are summed under the requested ID.
                       bfResultBumon = bumonLogic.GetChildBumon(userContext, CInt(zandakaBumonNaibuID(i)), "0")
                       ' If no child records come back, retTemp stays empty, merging it adds
                       ' nothing, and the department has no rows in the result.
                       For j = 0 To bfResultBumon.M_CmmZaiKomonsakiBumonInfo.Count - 1
                           bfBumonNaibuID = bfResultBumon.M_CmmZaiKomonsakiBumonInfo(j).BumonNaibuID
                           ' Every child is queried with the same period kiKbn as the parent.
                           retkaisou = CType(dac.SelectInfoFw2BumonHojoKamokuZandakaJoin(userContext, kiKbn, bfBumonNaibuID), Fw2.Data.CZaiBumonHojoZandakaData)
                           '.merge(2回目以降)を使用すると既存行は保持されてしまうため、自力で行う。
                           '科目コードが一致したら、行は作成せず加算する。
                           If retTemp.C_ZaiBumonHojoZandaka.Count.Equals(0) Then '1件目の場合
                               Dim kaisouIndex As Integer
                               For kaisouIndex = 0 To retkaisou.C_ZaiBumonHojoZandaka.Count - 1
                                   ' NewC_ZaiBumonHojoZandakaRow returns a detached row with the
                                   ' table's schema. The row joins the table only when it is added
                                   ' after its columns are filled.
                                   newRow = retTemp.C_ZaiBumonHojoZandaka.NewC_ZaiBumonHojoZandakaRow
                                   ' Rows are filed under the requested department's ID, not the
                                   ' child's, so the children's figures appear as that
                                   ' department.
                                   newRow.BumonNaibuID = zandakaBumonNaibuID(i)
                                   ' The key and descriptive columns are copied as they stand.
                                   ' KamokuCode and HojoCode are the columns later children are
                                   ' matched against.
                                   newRow.KamokuNaibuID = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).KamokuNaibuID
                                   newRow.HojoNaibuID = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).HojoNaibuID
                                   newRow.KamokuCode = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).KamokuCode
                                   newRow.KamokuCodeChar = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).KamokuCodeChar
                                   newRow.HojoCode = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).HojoCode
                                   newRow.KamokuHyojiName = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).KamokuHyojiName
                                   newRow.HojoHyojiName = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).HojoHyojiName
                                   ' KariKashiKbn is copied because the recomputation loop at the
                                   ' end chooses its subtraction direction from it.
                                   newRow.KariKashiKbn = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).KariKashiKbn
                                   Dim shibori As Integer
                                   ' Column names are built from the month number, 1 to 13, with
                                   ' and without the KessanNashi suffix. Every such column must
                                   ' exist in both tables, or the indexer throws.
                                   For shibori = 1 To 13
                                       newRow("KarikataHasseiGaku" & CStr(shibori) & "KessanNashi") = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KarikataHasseiGaku" & CStr(shibori) & "KessanNashi")
                                       newRow("KashikataHasseiGaku" & CStr(shibori) & "KessanNashi") = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KashikataHasseiGaku" & CStr(shibori) & "KessanNashi")
                                       newRow("HasseiGaku" & CStr(shibori) & "KessanNashi") = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("HasseiGaku" & CStr(shibori) & "KessanNashi")
                                       newRow("Zandaka" & CStr(shibori) & "KessanNashi") = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("Zandaka" & CStr(shibori) & "KessanNashi")
                                       newRow("KarikataHasseiGaku" & CStr(shibori)) = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KarikataHasseiGaku" & CStr(shibori))
                                       newRow("KashikataHasseiGaku" & CStr(shibori)) = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KashikataHasseiGaku" & CStr(shibori))
                                       newRow("HasseiGaku" & CStr(shibori)) = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("HasseiGaku" & CStr(shibori))
                                       newRow("Zandaka" & CStr(shibori)) = retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("Zandaka" & CStr(shibori))
                                   Next
                                   ' Once this row is added, Count is above zero and every later
                                   ' child takes the summing branch.
                                   retTemp.C_ZaiBumonHojoZandaka.AddC_ZaiBumonHojoZandakaRow(newRow)
                               Next
                           Else
                               '既存行に一致する行があれば加算
                               Dim kaisouIndex As Integer
                               ' The rows this department ends with are the KamokuCode and
                               ' HojoCode pairs of the first child that returned any rows. Later
                               ' children only add into those rows and never create new ones.
                               Dim tempIndex As Integer
                               ' Each child row is compared with every row already in retTemp, and
                               ' the inner loop does not stop at a match.
                               For kaisouIndex = 0 To retkaisou.C_ZaiBumonHojoZandaka.Count - 1
                                   For tempIndex = 0 To retTemp.C_ZaiBumonHojoZandaka.Count - 1
                                       ' Rows are matched on KamokuCode together with HojoCode.
                                       ' Only the Karikata and Kashikata columns are summed here;
                                       ' HasseiGaku and Zandaka are left for the loop below,
                                       ' which derives them from these sums.
                                       If retTemp.C_ZaiBumonHojoZandaka(tempIndex).KamokuCode.Equals(retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).KamokuCode) AndAlso _
                                           retTemp.C_ZaiBumonHojoZandaka(tempIndex).HojoCode.Equals(retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex).HojoCode) Then
                                           Dim shibori As Integer
                                           For shibori = 1 To 13
                                               ' For example, if the first child has
                                               ' KarikataHasseiGaku1KessanNashi 100 and a later
                                               ' child has 40 for the same KamokuCode and HojoCode,
                                               ' the stored value becomes 140. Both sides pass
                                               ' through NullReplace.NDec before they are added.
                                               retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KarikataHasseiGaku" & CStr(shibori) & "KessanNashi") = NullReplace.NDec(retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KarikataHasseiGaku" & CStr(shibori) & "KessanNashi")) + NullReplace.NDec(retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KarikataHasseiGaku" & CStr(shibori) & "KessanNashi"))
                                               retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KashikataHasseiGaku" & CStr(shibori) & "KessanNashi") = NullReplace.NDec(retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KashikataHasseiGaku" & CStr(shibori) & "KessanNashi")) + NullReplace.NDec(retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KashikataHasseiGaku" & CStr(shibori) & "KessanNashi"))
                                               retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KarikataHasseiGaku" & CStr(shibori)) = NullReplace.NDec(retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KarikataHasseiGaku" & CStr(shibori))) + NullReplace.NDec(retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KarikataHasseiGaku" & CStr(shibori)))
                                               ' The columns without the KessanNashi suffix are
                                               ' summed the same way in the same pass,
                                               ' independently of the suffixed set.
                                               retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KashikataHasseiGaku" & CStr(shibori)) = NullReplace.NDec(retTemp.C_ZaiBumonHojoZandaka(tempIndex)("KashikataHasseiGaku" & CStr(shibori))) + NullReplace.NDec(retkaisou.C_ZaiBumonHojoZandaka(kaisouIndex)("KashikataHasseiGaku" & CStr(shibori)))
                                           Next
                                       End If
                                   Next
                               Next
                           End If
                       Next
                       ' Merged only after all children of this department have been processed.
                       ret.Merge(retTemp)
                   End If
               End If
           Next
           ' Releasing these references has no effect on ret, which already holds copies of the
           ' rows.
           dac = Nothing
		retkaisou = Nothing

           '貸借区分と計算式起動区分で、発生額・残高を再計算する
           '部門計＝科目計となるので、同じ計算を行う必要がある。
           Dim bfGaku As Decimal = 0
           ' A typed reference into ret's table, so every assignment through it changes the
           ' returned rows directly.
           Dim bumonHojoZandakaRow As Fw2.Data.CZaiBumonHojoZandakaData.C_ZaiBumonHojoZandakaRow
           ' Derived for every row, including rows read directly, so the figures follow one rule.
           ' With KariKashiKbn "0", HasseiGaku is Karikata minus Kashikata; with "1", it is
           ' Kashikata minus Karikata. Month 1's Zandaka equals its HasseiGaku, and each later
           ' month adds its HasseiGaku to the previous month's Zandaka. For example, with "0":
           ' month 1 Karikata 100 and Kashikata 30 give 70 and Zandaka 70; month 2 Karikata 50
           ' and Kashikata 0 give 50 and Zandaka 120.
           For i = 0 To ret.C_ZaiBumonHojoZandaka.Count - 1
               ' Rows are visited in table order, whether they were merged directly or came from
               ' retTemp.
               bumonHojoZandakaRow = ret.C_ZaiBumonHojoZandaka(i)
               If bumonHojoZandakaRow.KariKashiKbn.Equals("0") Then
                   bfGaku = NullReplace.NDec(bumonHojoZandakaRow.KarikataHasseiGaku1KessanNashi) - NullReplace.NDec(bumonHojoZandakaRow.KashikataHasseiGaku1KessanNashi)
               ElseIf bumonHojoZandakaRow.KariKashiKbn.Equals("1") Then
                   bfGaku = NullReplace.NDec(bumonHojoZandakaRow.KashikataHasseiGaku1KessanNashi) - NullReplace.NDec(bumonHojoZandakaRow.KarikataHasseiGaku1KessanNashi)
               End If
               ' Any HasseiGaku1KessanNashi or Zandaka1KessanNashi value that came from the query
               ' is overwritten here.
               bumonHojoZandakaRow.HasseiGaku1KessanNashi = bfGaku
               bumonHojoZandakaRow.Zandaka1KessanNashi = bfGaku
               For j = 2 To 13
                   bumonHojoZandakaRow("KarikataHasseiGaku" & j & "KessanNashi") = bumonHojoZandakaRow("KarikataHasseiGaku" & j & "KessanNashi")
                   If bumonHojoZandakaRow.KariKashiKbn.Equals("0") Then
                       bfGaku = NullReplace.NDec(bumonHojoZandakaRow("KarikataHasseiGaku" & j & "KessanNashi")) - NullReplace.NDec(bumonHojoZandakaRow("KashikataHasseiGaku" & j & "KessanNashi"))
                   ElseIf bumonHojoZandakaRow.KariKashiKbn.Equals("1") Then
                       bfGaku = NullReplace.NDec(bumonHojoZandakaRow("KashikataHasseiGaku" & j & "KessanNashi")) - NullReplace.NDec(bumonHojoZandakaRow("KarikataHasseiGaku" & j & "KessanNashi"))
                   End If
                   bumonHojoZandakaRow("HasseiGaku" & j & "KessanNashi") = bfGaku
                   ' Zandaka for month j reads the value for month j-1 that this loop has just
                   ' written, so the months must be processed in ascending order.
                   bumonHojoZandakaRow("Zandaka" & j & "KessanNashi") = bfGaku + NullReplace.NDec(bumonHojoZandakaRow("Zandaka" & (j - 1) & "KessanNashi"))
               Next
               ' Same derivation for the columns without the KessanNashi suffix; the two sets are
               ' computed independently of each other.
               If bumonHojoZandakaRow.KariKashiKbn.Equals("0") Then
                   ' Recomputed from the summed suffix-free Karikata and Kashikata columns,
                   ' mirroring the KessanNashi block above.
                   bfGaku = NullReplace.NDec(bumonHojoZandakaRow.KarikataHasseiGaku1) - NullReplace.NDec(bumonHojoZandakaRow.KashikataHasseiGaku1)
               ElseIf bumonHojoZandakaRow.KariKashiKbn.Equals("1") Then
                   bfGaku = NullReplace.NDec(bumonHojoZandakaRow.KashikataHasseiGaku1) - NullReplace.NDec(bumonHojoZandakaRow.KarikataHasseiGaku1)
               End If
               bumonHojoZandakaRow.HasseiGaku1 = bfGaku
               bumonHojoZandakaRow.Zandaka1 = bfGaku
               For j = 2 To 13
                   If bumonHojoZandakaRow.KariKashiKbn.Equals("0") Then
                       bfGaku = NullReplace.NDec(bumonHojoZandakaRow("KarikataHasseiGaku" & j)) - NullReplace.NDec(bumonHojoZandakaRow("KashikataHasseiGaku" & j))
                   ElseIf bumonHojoZandakaRow.KariKashiKbn.Equals("1") Then
                       bfGaku = NullReplace.NDec(bumonHojoZandakaRow("KashikataHasseiGaku" & j)) - NullReplace.NDec(bumonHojoZandakaRow("KarikataHasseiGaku" & j))
                   End If
                   bumonHojoZandakaRow("HasseiGaku" & j) = bfGaku
                   ' As with the suffixed set, each month builds on the Zandaka of the month
                   ' before, which was written one iteration earlier.
                   bumonHojoZandakaRow("Zandaka" & j) = bfGaku + NullReplace.NDec(bumonHojoZandakaRow("Zandaka" & (j - 1)))
               Next
           Next
		' Unlike GetBumonZandakaInfo, the rows are not sorted; they stay in the order they were
		' merged.
		Return ret
		
	End Function

	''' <summary>管理科目部門残高情報を合計科目で集計して取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <returns>管理科目残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	Public Function GetGokeiKamokuZandakaInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiGokeiKamokuZandakaData

		' Holds the cast summary-account result.
		Dim ds As CZaiGokeiKamokuZandakaData
		' Created per call, like the other pass-through methods.
		Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac

           ' Passes True for the flag that GetGokeiKamokuInfoFukugokanjo lets the caller choose,
           ' so this equals calling that method with True.
           ds = CType(dac.SelectInfoFw2GokeiKamokuZandaka(userContext, kiKbn, True), CZaiGokeiKamokuZandakaData)

		' Returned unchanged.
		Return ds

	End Function

       ''' <summary>管理科目部門残高情報を合計科目で集計して取得します</summary>
       ''' <param name="userContext">ログインユーザーの情報</param>
       ''' <returns>管理科目残高情報プロパティクラス</returns>
       ''' <remarks></remarks>
       Public Function GetGokeiKamokuZandakaInfoEx(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal isItem As Integer) As CZaiGokeiKamokuZandakaExData

           ' CZaiGokeiKamokuZandakaExData is a separate dataset type from the one
           ' GetGokeiKamokuZandakaInfo returns.
           Dim ds As CZaiGokeiKamokuZandakaExData
           Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac

           ' This call takes isItem as an extra argument and always passes True for the flag. Its
           ' result is assigned without CType, so the data access method must already return this
           ' type.
           ds = dac.SelectInfoFw2GokeiKamokuZandakaEx(userContext, kiKbn, True, isItem)

           ' Returned unchanged.
           Return ds

       End Function

       ''' <summary>管理科目部門残高情報を合計科目で集計して取得します 2008-09-07追加</summary>
       ''' <param name="userContext">ログインユーザーの情報</param>
       ''' <returns>管理科目残高情報プロパティクラス</returns>
       ''' <remarks>画面から複合勘定の出力条件を指定します。</remarks>
       Public Function GetGokeiKamokuInfoFukugokanjo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fukugokanjoOutputKbn As Boolean) As CZaiGokeiKamokuZandakaData

           ' Holds the cast result; the type matches GetGokeiKamokuZandakaInfo.
           Dim ds As CZaiGokeiKamokuZandakaData
           Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac

           ' The caller's fukugokanjoOutputKbn goes into the slot where GetGokeiKamokuZandakaInfo
           ' always passes True.
           ds = CType(dac.SelectInfoFw2GokeiKamokuZandaka(userContext, kiKbn, fukugokanjoOutputKbn), CZaiGokeiKamokuZandakaData)

           ' Returned as read.
           Return ds

       End Function
	''' <summary>管理科目部門残高を合計科目で集計し、さらに部門1と部門2で合計して取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <param name="bumonNaibuID">部門内部ID()</param>
	''' <returns>管理科目残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	Public Function GetGokeiBumonZandakaInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal bumonNaibuID() As Integer, ByVal kessanShiwake As String, ByVal haifuFlg As Boolean) As CZaiBumonGokeiZandakaData
		
		' This dataset type is the one AddGokeiBumonZandakaInfo takes as zaiBumonGokeiZandakaDS.
		Dim ds As CZaiBumonGokeiZandakaData
		
		Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac
		
		' bumonNaibuID, kessanShiwake and haifuFlg are passed unchanged, and the result is cast to
		' CZaiBumonGokeiZandakaData.
		ds = CType(dac.SelectInfoFw2GokeiBumonZandaka(userContext, kiKbn, bumonNaibuID, kessanShiwake, haifuFlg), Global.Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonGokeiZandakaData)
		
		' Returned without in-memory aggregation; AddGokeiBumonZandakaInfo does that work
		' separately.
		Return ds
	End Function
	
	''' <summary>管理科目部門残高を合計科目で集計し、さらに部門1と部門2で合計して取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <param name="bumonNaibuID">部門内部ID()</param>
	''' <returns>管理科目残高情報プロパティクラス</returns>
	''' <remarks></remarks>
	Public Function AddGokeiBumonZandakaInfo(ByVal userContext As UserContextData, ByVal bumonNaibuID() As Integer, ByVal zaiBumonGokeiZandakaDS As CZaiBumonGokeiZandakaData, ByVal haifuFlg As Boolean) As CZaiBumonGokeiZandakaData

           ' Sums department rows into their summary accounts, then rolls the summary accounts up
           ' their hierarchy. For GyoshuKbn "2" it also adds the named rows into JunUriageKei and
           ' UriageGenkaKei. Unless haifuFlg is set, it folds the Haifu amounts into HasseiGaku
           ' and Zandaka. The result is a new dataset.
           Dim ret As CZaiBumonGokeiZandakaData = New CZaiBumonGokeiZandakaData
           ' A single variable reused for each output row. Each iteration assigns it a new row
           ' before filling it in, so no row is shared.
           Dim bogokeiShuukeiRowx As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

           ' Starts as Nothing so that the checks below are safe if SelectInfo returns Nothing.
           Dim bumonKessanJoho As ZaiBasicInfoData = Nothing
           Dim bumonKessanDac As ZaiBasicInfoDac = New ZaiBasicInfoDac

           ' Read once per call under the user's JimushoID and Komonsaki NaibuID, and used only to
           ' obtain GyoshuKbn.
           bumonKessanJoho = bumonKessanDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

           '業種区分を取得
           Dim gyoushuKbn As String = ""
           ' GyoshuKbn is taken from the first basic-info row; with no row it stays "", and the
           ' GyoshuKbn "2" block is skipped.
           If IsNothing(bumonKessanJoho) = False Then
               If 0 < bumonKessanJoho.M_ZaiBasicInfo.Count Then
                   ' Only the first basic-info row counts, and GyoshuKbn is compared later as the
                   ' string "2".
                   gyoushuKbn = bumonKessanJoho.M_ZaiBasicInfo(0).GyoshuKbn
               End If
           End If

           ' This initial empty set is replaced for each department by the query at the top of the
           ' loop.
           Dim gokeimotomozandaka As New Fw2.Data.CZaiBumonGokeiZandakaShukeiData
           ' One data access object serves every department in the loop.
           Dim bogokeimotomozandakaDac As New ZaiFw2GokeiKamokuDac
           Dim gokeikamoku As ZaiGokeiKamokuData
           ' Looked up once for all departments and used only to choose which rows skip the Haifu
           ' addition.
           gokeikamoku = New ZaiFwGokeiKamokuLogic().GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKyotsuhiKasanNashi")

           ' Each entry of bumonNaibuID loads a fresh summary set and adds its own block of rows
           ' to the result, so a repeated ID appears twice. An ID with no rows in
           ' zaiBumonGokeiZandakaDS still yields its summary rows, built from the loaded values
           ' alone.
           For Each bfBumonNaibuID As Integer In bumonNaibuID
               '部門毎、まず部門計ヘッダ行を集計（科目計は、部門毎に計上済）
               gokeimotomozandaka = bogokeimotomozandakaDac.SelectInfoFw2BumonGokeiZandakaShukeiJoin(userContext, bfBumonNaibuID)
               Dim bumonGokeiZandakaRowx() As DataRow
               ' The filter is built by concatenating the integer ID. Rows belonging to other
               ' departments in zaiBumonGokeiZandakaDS are ignored, so that dataset may hold more
               ' departments than requested.
               bumonGokeiZandakaRowx = zaiBumonGokeiZandakaDS.C_ZaiBumonGokeiZandaka.Select("BumonNaibuID=" & bfBumonNaibuID.ToString)
               For Each bogokeiShuukeiRow As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow In bumonGokeiZandakaRowx
                   ' Each source row goes into the first summary row whose GokeiNaibuID equals
                   ' its ShukeisakiNaibuID, and the search then stops. A source row whose target
                   ' is not in this department's summary set contributes nothing.
                   For Each bumonGokeiZandakaShukeiRow As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                       ' GokeiNaibuID identifies the summary row. ShukeisakiNaibuID on the source
                       ' row names the summary account it is counted into.
                       If bumonGokeiZandakaShukeiRow.GokeiNaibuID = bogokeiShuukeiRow.ShukeisakiNaibuID Then
                           For shibori As Integer = 1 To 13
                               ' With SeifuKbn "P" every amount is added. With "M" the Karikata
                               ' and Kashikata columns are still added as they stand, but the
                               ' HasseiGaku, Zandaka and Haifu columns are subtracted. For
                               ' example, an "M" row with HasseiGaku 300 and KarikataHasseiGaku
                               ' 300 lowers the target's HasseiGaku by 300 and raises its
                               ' KarikataHasseiGaku by 300. Any other SeifuKbn adds nothing but
                               ' still ends the search.
                               If bogokeiShuukeiRow.SeifuKbn.Equals("P") Then
                                   ' For example, with SeifuKbn "P" a target
                                   ' KarikataHasseiGaku1KessanNashi of 200 and a source value of
                                   ' 50 give 250.
                                   bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("KarikataHasseiGaku" & shibori & "KessanNashi"))
                                   bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("KashikataHasseiGaku" & shibori & "KessanNashi"))
                                   bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("HasseiGaku" & shibori & "KessanNashi"))
                                   bumonGokeiZandakaShukeiRow("Zandaka" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("Zandaka" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("Zandaka" & shibori & "KessanNashi"))
                                   '拡張分
                                   bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("HaifuHasseiGaku" & shibori & "KessanNashi"))
                                   ' The Haifu columns receive the same sign treatment as
                                   ' HasseiGaku and Zandaka, so they stay consistent with them
                                   ' when they are folded in later.
                                   bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("HaifuRuikeiGaku" & shibori & "KessanNashi"))

                                   '計上済・未計上区分含む
                                   bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("KarikataHasseiGaku" & shibori))
                                   bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("KashikataHasseiGaku" & shibori))
                                   bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("HasseiGaku" & shibori))
                                   bumonGokeiZandakaShukeiRow("Zandaka" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("Zandaka" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("Zandaka" & shibori))
                                   '拡張分
                                   bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("HaifuHasseiGaku" & shibori))
                                   bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("HaifuRuikeiGaku" & shibori))
                               ElseIf bogokeiShuukeiRow.SeifuKbn.Equals("M") Then
                                   bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("KarikataHasseiGaku" & shibori & "KessanNashi"))
                                   bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("KashikataHasseiGaku" & shibori & "KessanNashi"))
                                   ' Multiplying by -1 subtracts the source amount, even though
                                   ' both sides still pass through NullReplace.NDec.
                                   bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("HasseiGaku" & shibori & "KessanNashi")) * -1
                                   bumonGokeiZandakaShukeiRow("Zandaka" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("Zandaka" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("Zandaka" & shibori & "KessanNashi")) * -1
                                   '拡張分
                                   bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("HaifuHasseiGaku" & shibori & "KessanNashi")) * -1
                                   bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori & "KessanNashi") = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(bogokeiShuukeiRow("HaifuRuikeiGaku" & shibori & "KessanNashi")) * -1

                                   '計上済・未計上区分含む
                                   bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KarikataHasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("KarikataHasseiGaku" & shibori))
                                   bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("KashikataHasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("KashikataHasseiGaku" & shibori))
                                   bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("HasseiGaku" & shibori)) * -1
                                   bumonGokeiZandakaShukeiRow("Zandaka" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("Zandaka" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("Zandaka" & shibori)) * -1
                                   bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuHasseiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("HaifuHasseiGaku" & shibori)) * -1
                                   bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori) = NullReplace.NDec(bumonGokeiZandakaShukeiRow("HaifuRuikeiGaku" & shibori)) + NullReplace.NDec(bogokeiShuukeiRow("HaifuRuikeiGaku" & shibori)) * -1
                               End If
                           Next
                           ' Exit For leaves only the search over summary rows; the next source
                           ' row then starts its own search from the top.
                           Exit For
                       End If
                   Next
               Next

               '部門毎の科目計を集計
               For Each row1 As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                   ' Children must come before their parents in the row order of
                   ' C_ZaiBumonGokeiZandakaShukei. Each row1 is added to its parent once, at the
                   ' moment it is visited. If a parent is visited before one of its children has
                   ' been added into it, the level above receives an incomplete total.
                   For Each row2 As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                       ' A row whose ShukeisakiNaibuID matches no GokeiNaibuID in this set is not
                       ' added anywhere, which is how the top of the hierarchy behaves.
                       If row1.ShukeisakiNaibuID = row2.GokeiNaibuID Then
                           For shibori As Integer = 1 To 13
                               ' Same sign rule as the first pass, applied inside the summary
                               ' set: row1 is folded into the row named by its ShukeisakiNaibuID.
                               If row1.SeifuKbn.Equals("P") Then
                                   ' For example, a "P" child with HasseiGaku1KessanNashi 100 and
                                   ' a parent holding 400 leave the parent at 500. The parent then
                                   ' passes that 500 upward when its own turn comes.
                                   row2("KarikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("KarikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("KarikataHasseiGaku" & shibori & "KessanNashi"))
                                   row2("KashikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("KashikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("KashikataHasseiGaku" & shibori & "KessanNashi"))
                                   row2("HasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("HasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("HasseiGaku" & shibori & "KessanNashi"))
                                   row2("Zandaka" & shibori & "KessanNashi") = NullReplace.NDec(row2("Zandaka" & shibori & "KessanNashi")) + NullReplace.NDec(row1("Zandaka" & shibori & "KessanNashi"))
                                   '拡張分
                                   row2("HaifuHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("HaifuHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("HaifuHasseiGaku" & shibori & "KessanNashi"))
                                   row2("HaifuRuikeiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori & "KessanNashi"))

                                   '計上済・未計上区分含む
                                   row2("KarikataHasseiGaku" & shibori) = NullReplace.NDec(row2("KarikataHasseiGaku" & shibori)) + NullReplace.NDec(row1("KarikataHasseiGaku" & shibori))
                                   row2("KashikataHasseiGaku" & shibori) = NullReplace.NDec(row2("KashikataHasseiGaku" & shibori)) + NullReplace.NDec(row1("KashikataHasseiGaku" & shibori))
                                   row2("HasseiGaku" & shibori) = NullReplace.NDec(row2("HasseiGaku" & shibori)) + NullReplace.NDec(row1("HasseiGaku" & shibori))
                                   row2("Zandaka" & shibori) = NullReplace.NDec(row2("Zandaka" & shibori)) + NullReplace.NDec(row1("Zandaka" & shibori))
                                   '拡張分
                                   row2("HaifuHasseiGaku" & shibori) = NullReplace.NDec(row2("HaifuHasseiGaku" & shibori)) + NullReplace.NDec(row1("HaifuHasseiGaku" & shibori))
                                   row2("HaifuRuikeiGaku" & shibori) = NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori)) + NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori))
                               ElseIf row1.SeifuKbn.Equals("M") Then
                                   row2("KarikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("KarikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("KarikataHasseiGaku" & shibori & "KessanNashi"))
                                   row2("KashikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("KashikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("KashikataHasseiGaku" & shibori & "KessanNashi"))
                                   ' An "M" child lowers its parent's HasseiGaku and Zandaka but
                                   ' raises its Karikata and Kashikata columns, as in the first
                                   ' pass.
                                   row2("HasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("HasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("HasseiGaku" & shibori & "KessanNashi")) * -1
                                   row2("Zandaka" & shibori & "KessanNashi") = NullReplace.NDec(row2("Zandaka" & shibori & "KessanNashi")) + NullReplace.NDec(row1("Zandaka" & shibori & "KessanNashi")) * -1
                                   '拡張分
                                   row2("HaifuHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("HaifuHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("HaifuHasseiGaku" & shibori & "KessanNashi")) * -1
                                   row2("HaifuRuikeiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori & "KessanNashi")) * -1

                                   '計上済・未計上区分含む
                                   row2("KarikataHasseiGaku" & shibori) = NullReplace.NDec(row2("KarikataHasseiGaku" & shibori)) + NullReplace.NDec(row1("KarikataHasseiGaku" & shibori))
                                   row2("KashikataHasseiGaku" & shibori) = NullReplace.NDec(row2("KashikataHasseiGaku" & shibori)) + NullReplace.NDec(row1("KashikataHasseiGaku" & shibori))
                                   row2("HasseiGaku" & shibori) = NullReplace.NDec(row2("HasseiGaku" & shibori)) + NullReplace.NDec(row1("HasseiGaku" & shibori)) * -1
                                   row2("Zandaka" & shibori) = NullReplace.NDec(row2("Zandaka" & shibori)) + NullReplace.NDec(row1("Zandaka" & shibori)) * -1
                                   row2("HaifuHasseiGaku" & shibori) = NullReplace.NDec(row2("HaifuHasseiGaku" & shibori)) + NullReplace.NDec(row1("HaifuHasseiGaku" & shibori)) * -1
                                   row2("HaifuRuikeiGaku" & shibori) = NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori)) + NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori)) * -1
                               End If
                           Next
                           ' Each row has one parent, so the search stops at the first match.
                           Exit For
                       End If
                   Next
               Next
               '持分法法人の場合のみ
               If gyoushuKbn.Equals("2") Then
                   Dim uriagedakaGokei As Fw.Data.ZaiGokeiKamokuData
                   Dim gokeikamokuLogic As ZaiFwGokeiKamokuLogic
                   gokeikamokuLogic = New ZaiFwGokeiKamokuLogic
                   ' This empty instance is immediately replaced by the lookup result below.
                   uriagedakaGokei = New Fw.Data.ZaiGokeiKamokuData
                   Dim uriagedakaGokeiRows() As DataRow

                   ' 売上高計
                   Dim uriageGokeiID As Integer = -1
                   uriagedakaGokei = gokeikamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
                   If IsNothing(uriagedakaGokei) = False Then
                       If 0 < uriagedakaGokei.M_ZaiGokeiKamoku.Count Then
                           ' Only the first matching summary account is used for each lookup.
                           uriageGokeiID = uriagedakaGokei.M_ZaiGokeiKamoku(0).GokeiNaibuID
                       End If
                   End If

                   ' Checks that the JunUriageKei row exists in this department's summary set
                   ' before doing the nested loop.
                   uriagedakaGokeiRows = gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Select("GokeiNaibuID = " & uriageGokeiID.ToString())
                   '売上高計の科目が無い場合　何もしない
                   If 0 < uriagedakaGokeiRows.Length Then


                       ' If either lookup fails, its ID stays -1 and only the other row is added
                       ' in.
                       Dim junUriageGokeiID As Integer = -1
                       Dim engyoURiageGokeiID As Integer = -1
                       '「純売上」「兼業売上高」のIDを取得
                       uriagedakaGokei = gokeikamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
                       If IsNothing(uriagedakaGokei) = False Then
                           If 0 < uriagedakaGokei.M_ZaiGokeiKamoku.Count Then
                               ' Each lookup is independent; a failed lookup leaves its ID at -1
                               ' and matches no row.
                               junUriageGokeiID = uriagedakaGokei.M_ZaiGokeiKamoku(0).GokeiNaibuID
                           End If
                       End If
                       uriagedakaGokei = gokeikamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KengyoUriagedaka")
                       If IsNothing(uriagedakaGokei) = False Then
                           If 0 < uriagedakaGokei.M_ZaiGokeiKamoku.Count Then
                               engyoURiageGokeiID = uriagedakaGokei.M_ZaiGokeiKamoku(0).GokeiNaibuID
                           End If
                       End If

                       ' This runs after the hierarchy roll-up. The amounts added here therefore
                       ' stay in the JunUriageKei row and do not reach that row's parent.
                       For Each row1 As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                           For Each row2 As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                               '売上高計
                               If row1.GokeiNaibuID = uriageGokeiID Then
                                   '純売上・兼業売上高
                                   If row2.GokeiNaibuID = junUriageGokeiID OrElse row2.GokeiNaibuID = engyoURiageGokeiID Then
                                       ' For example, JunUriage with HasseiGaku3 of 800 and
                                       ' KengyoUriagedaka with 200 raise JunUriageKei's
                                       ' HasseiGaku3 by 1,000. No SeifuKbn sign is applied here.
                                       For shibori As Integer = 1 To 13
                                           row1("KarikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("KarikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("KarikataHasseiGaku" & shibori & "KessanNashi"))
                                           row1("KashikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("KashikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("KashikataHasseiGaku" & shibori & "KessanNashi"))
                                           row1("HasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("HasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("HasseiGaku" & shibori & "KessanNashi"))
                                           row1("Zandaka" & shibori & "KessanNashi") = NullReplace.NDec(row1("Zandaka" & shibori & "KessanNashi")) + NullReplace.NDec(row2("Zandaka" & shibori & "KessanNashi"))
                                           '拡張分
                                           row1("HaifuHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("HaifuHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("HaifuHasseiGaku" & shibori & "KessanNashi"))
                                           row1("HaifuRuikeiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori & "KessanNashi"))

                                           '計上済・未計上区分含む
                                           row1("KarikataHasseiGaku" & shibori) = NullReplace.NDec(row1("KarikataHasseiGaku" & shibori)) + NullReplace.NDec(row2("KarikataHasseiGaku" & shibori))
                                           row1("KashikataHasseiGaku" & shibori) = NullReplace.NDec(row1("KashikataHasseiGaku" & shibori)) + NullReplace.NDec(row2("KashikataHasseiGaku" & shibori))
                                           row1("HasseiGaku" & shibori) = NullReplace.NDec(row1("HasseiGaku" & shibori)) + NullReplace.NDec(row2("HasseiGaku" & shibori))
                                           row1("Zandaka" & shibori) = NullReplace.NDec(row1("Zandaka" & shibori)) + NullReplace.NDec(row2("Zandaka" & shibori))
                                           '拡張分
                                           row1("HaifuHasseiGaku" & shibori) = NullReplace.NDec(row1("HaifuHasseiGaku" & shibori)) + NullReplace.NDec(row2("HaifuHasseiGaku" & shibori))
                                           row1("HaifuRuikeiGaku" & shibori) = NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori)) + NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori))
                                       Next
                                   End If
                               End If
                           Next
                       Next

                   End If
                   ' Handled like the JunUriageKei block above but independently of it, so it
                   ' runs even when no JunUriageKei row exists.
                   Dim uriageGenkaGokeiID As Integer = -1
                   Dim uriageGenkaRows() As DataRow
                   '売上原価計
                   uriagedakaGokei = gokeikamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenkaKei")
                   If IsNothing(uriagedakaGokei) = False Then
                       If 0 < uriagedakaGokei.M_ZaiGokeiKamoku.Count Then
                           uriageGenkaGokeiID = uriagedakaGokei.M_ZaiGokeiKamoku(0).GokeiNaibuID
                       End If
                   End If

                   ' As with JunUriageKei, nothing is added when this department's summary set
                   ' lacks the UriageGenkaKei row.
                   uriageGenkaRows = gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Select("GokeiNaibuID = " & uriageGenkaGokeiID.ToString())
                   '売上原価計の科目が無い場合　何もしない
                   If 0 < uriageGenkaRows.Length Then


                       Dim uriageGenkaID As Integer = -1
                       Dim engyoUriageGenkaID As Integer = -1
                       ' 「売上原価」「兼業売上原価」の内部IDを取得
                       uriagedakaGokei = gokeikamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
                       If IsNothing(uriagedakaGokei) = False Then
                           If 0 < uriagedakaGokei.M_ZaiGokeiKamoku.Count Then
                               ' The first row found gives the ID, and -1 stays when the lookup
                               ' returns Nothing or no rows.
                               uriageGenkaID = uriagedakaGokei.M_ZaiGokeiKamoku(0).GokeiNaibuID
                           End If
                       End If
                       uriagedakaGokei = gokeikamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KengyoUriageGenka")
                       If IsNothing(uriagedakaGokei) = False Then
                           If 0 < uriagedakaGokei.M_ZaiGokeiKamoku.Count Then
                               engyoUriageGenkaID = uriagedakaGokei.M_ZaiGokeiKamoku(0).GokeiNaibuID
                           End If
                       End If

                       '売上原価計・売上原価
                       For Each row1 As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                           For Each row2 As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                               '売上原価計
                               If row1.GokeiNaibuID = uriageGenkaGokeiID Then
                                   '売上原価・兼業売上原価
                                   If row2.GokeiNaibuID = uriageGenkaID OrElse row2.GokeiNaibuID = engyoUriageGenkaID Then
                                       ' All months and both column sets receive the same plain
                                       ' addition, with no sign taken from SeifuKbn.
                                       For shibori As Integer = 1 To 13
                                           row1("KarikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("KarikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("KarikataHasseiGaku" & shibori & "KessanNashi"))
                                           row1("KashikataHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("KashikataHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("KashikataHasseiGaku" & shibori & "KessanNashi"))
                                           row1("HasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("HasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("HasseiGaku" & shibori & "KessanNashi"))
                                           row1("Zandaka" & shibori & "KessanNashi") = NullReplace.NDec(row1("Zandaka" & shibori & "KessanNashi")) + NullReplace.NDec(row2("Zandaka" & shibori & "KessanNashi"))
                                           '拡張分
                                           row1("HaifuHasseiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("HaifuHasseiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("HaifuHasseiGaku" & shibori & "KessanNashi"))
                                           row1("HaifuRuikeiGaku" & shibori & "KessanNashi") = NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori & "KessanNashi")) + NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori & "KessanNashi"))

                                           '計上済・未計上区分含む
                                           row1("KarikataHasseiGaku" & shibori) = NullReplace.NDec(row1("KarikataHasseiGaku" & shibori)) + NullReplace.NDec(row2("KarikataHasseiGaku" & shibori))
                                           row1("KashikataHasseiGaku" & shibori) = NullReplace.NDec(row1("KashikataHasseiGaku" & shibori)) + NullReplace.NDec(row2("KashikataHasseiGaku" & shibori))
                                           row1("HasseiGaku" & shibori) = NullReplace.NDec(row1("HasseiGaku" & shibori)) + NullReplace.NDec(row2("HasseiGaku" & shibori))
                                           row1("Zandaka" & shibori) = NullReplace.NDec(row1("Zandaka" & shibori)) + NullReplace.NDec(row2("Zandaka" & shibori))
                                           '拡張分
                                           row1("HaifuHasseiGaku" & shibori) = NullReplace.NDec(row1("HaifuHasseiGaku" & shibori)) + NullReplace.NDec(row2("HaifuHasseiGaku" & shibori))
                                           row1("HaifuRuikeiGaku" & shibori) = NullReplace.NDec(row1("HaifuRuikeiGaku" & shibori)) + NullReplace.NDec(row2("HaifuRuikeiGaku" & shibori))
                                       Next
                                   End If
                               End If
                           Next
                       Next

                   End If

               End If

               ' When haifuFlg is False, HaifuHasseiGaku is added into HasseiGaku and
               ' HaifuRuikeiGaku into Zandaka, month by month, in both column sets. For example,
               ' Zandaka3 of 500 with HaifuRuikeiGaku3 of 40 becomes 540. The Karikata and
               ' Kashikata columns are not touched, and the Haifu columns keep their values and
               ' are copied out below.
               If haifuFlg = False Then
                   '配賦額を発生額・残高に加算する（計上済・未計上区分含む）
                   For Each bogokeiShuukeiRow As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                       ' Rows whose GokeiNaibuID appears in the "RangeKyotsuhiKasanNashi" lookup
                       ' are left out. If that lookup returned Nothing, every row gets the Haifu
                       ' amounts added.
                       If IsNothing(gokeikamoku) = True OrElse _
                       (Not (gokeikamoku Is Nothing) AndAlso NullReplace.NInt(gokeikamoku.M_ZaiGokeiKamoku.Compute("COUNT(GokeiNaibuID)", String.Format("GokeiNaibuID = {0}", bogokeiShuukeiRow.GokeiNaibuID))) = 0) Then
                           ' This runs after every summation above, so the Haifu amounts added are
                           ' the department's rolled-up totals.
                           Dim shibori As Integer
                           For shibori = 1 To 13
                               ' String.Format builds the same column names that the
                               ' concatenations elsewhere build.
                               bogokeiShuukeiRow(String.Format("HasseiGaku{0}KessanNashi", shibori)) = NullReplace.NDec(bogokeiShuukeiRow(String.Format("HasseiGaku{0}KessanNashi", shibori))) + NullReplace.NDec(bogokeiShuukeiRow(String.Format("HaifuHasseiGaku{0}KessanNashi", shibori)))
                               bogokeiShuukeiRow(String.Format("Zandaka{0}KessanNashi", shibori)) = NullReplace.NDec(bogokeiShuukeiRow(String.Format("Zandaka{0}KessanNashi", shibori))) + NullReplace.NDec(bogokeiShuukeiRow(String.Format("HaifuRuikeiGaku{0}KessanNashi", shibori)))
                               bogokeiShuukeiRow(String.Format("HasseiGaku{0}", shibori)) = NullReplace.NDec(bogokeiShuukeiRow(String.Format("HasseiGaku{0}", shibori))) + NullReplace.NDec(bogokeiShuukeiRow(String.Format("HaifuHasseiGaku{0}", shibori)))
                               ' The non-suffixed Zandaka receives HaifuRuikeiGaku, not
                               ' HaifuHasseiGaku, matching the KessanNashi line above.
                               bogokeiShuukeiRow(String.Format("Zandaka{0}", shibori)) = NullReplace.NDec(bogokeiShuukeiRow(String.Format("Zandaka{0}", shibori))) + NullReplace.NDec(bogokeiShuukeiRow(String.Format("HaifuRuikeiGaku{0}", shibori)))
                           Next
                       End If
                   Next
               End If

               '集計結果を部門合計残高行として追加する
               For Each bogokeiShuukeiRow As Fw2.Data.CZaiBumonGokeiZandakaShukeiData.C_ZaiBumonGokeiZandakaShukeiRow In gokeimotomozandaka.C_ZaiBumonGokeiZandakaShukei.Rows
                   ' The new row takes ret's schema. zaiBumonGokeiZandakaDS itself is only read
                   ' and never written.
                   bogokeiShuukeiRowx = ret.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                   bogokeiShuukeiRowx.BumonNaibuID = bogokeiShuukeiRow.BumonNaibuID
                   bogokeiShuukeiRowx.BumonCode = bogokeiShuukeiRow.BumonCode
                   ' Every row produced here gets KamokuKbn "1", whatever the source rows had.
                   bogokeiShuukeiRowx.KamokuKbn = "1"
                   bogokeiShuukeiRowx.GokeiNaibuID = bogokeiShuukeiRow.GokeiNaibuID
                   bogokeiShuukeiRowx.GokeiCode = bogokeiShuukeiRow.GokeiCode
                   bogokeiShuukeiRowx.GokeiHyojiName = bogokeiShuukeiRow.GokeiHyojiName
                   bogokeiShuukeiRowx.HyoKbn = bogokeiShuukeiRow.HyoKbn
                   bogokeiShuukeiRowx.LevelKbn = bogokeiShuukeiRow.LevelKbn
                   bogokeiShuukeiRowx.SeifuKbn = bogokeiShuukeiRow.SeifuKbn
                   ' ShukeisakiNaibuID and SeifuKbn are carried over, so callers can still see the
                   ' hierarchy the totals were built from.
                   bogokeiShuukeiRowx.ShukeisakiNaibuID = bogokeiShuukeiRow.ShukeisakiNaibuID

                   ' tsuki runs over the same 13 month columns, copying both column sets and both
                   ' Haifu columns as they now stand.
                   For tsuki As Integer = 1 To 13
                       bogokeiShuukeiRowx("KarikataHasseiGaku" & tsuki & "KessanNashi") = bogokeiShuukeiRow("KarikataHasseiGaku" & tsuki & "KessanNashi")
                       bogokeiShuukeiRowx("KashikataHasseiGaku" & tsuki & "KessanNashi") = bogokeiShuukeiRow("KashikataHasseiGaku" & tsuki & "KessanNashi")
                       bogokeiShuukeiRowx("HasseiGaku" & tsuki & "KessanNashi") = bogokeiShuukeiRow("HasseiGaku" & tsuki & "KessanNashi")
                       bogokeiShuukeiRowx("Zandaka" & tsuki & "KessanNashi") = bogokeiShuukeiRow("Zandaka" & tsuki & "KessanNashi")
                       bogokeiShuukeiRowx("HaifuHasseiGaku" & tsuki & "KessanNashi") = bogokeiShuukeiRow("HaifuHasseiGaku" & tsuki & "KessanNashi")
                       bogokeiShuukeiRowx("HaifuRuikeiGaku" & tsuki & "KessanNashi") = bogokeiShuukeiRow("HaifuRuikeiGaku" & tsuki & "KessanNashi")
                       bogokeiShuukeiRowx("KarikataHasseiGaku" & tsuki) = bogokeiShuukeiRow("KarikataHasseiGaku" & tsuki)
                       bogokeiShuukeiRowx("KashikataHasseiGaku" & tsuki) = bogokeiShuukeiRow("KashikataHasseiGaku" & tsuki)
                       bogokeiShuukeiRowx("HasseiGaku" & tsuki) = bogokeiShuukeiRow("HasseiGaku" & tsuki)
                       bogokeiShuukeiRowx("Zandaka" & tsuki) = bogokeiShuukeiRow("Zandaka" & tsuki)
                       bogokeiShuukeiRowx("HaifuHasseiGaku" & tsuki) = bogokeiShuukeiRow("HaifuHasseiGaku" & tsuki)
                       bogokeiShuukeiRowx("HaifuRuikeiGaku" & tsuki) = bogokeiShuukeiRow("HaifuRuikeiGaku" & tsuki)
                   Next

                   ' Rows are appended department by department, in the order of bumonNaibuID.
                   ret.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bogokeiShuukeiRowx)

               Next
           Next

           ' ret holds only the rows built above.
           Return ret

       End Function
	
	'''****************************************************************************
	''' <summary>前月までの科目残高を取得します</summary>
	''' <param name="userContext">ログインユーザーの情報</param>
	''' <returns>前月までの科目残高プロパティクラス</returns>
	''' <remarks></remarks>
	
	Public Function GetZandakaInfo(ByVal userContext As UserContextData, ByVal parmZandaka As Global.Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2AppointZandakaData) As Global.Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2AppointZandakaResultData
		
		' Returns the balance of one account, sub-account or department account after Tsukisu
		' months of period KiKbn. ShoriKekka is False and AppointmentZandaka 0 when any of
		' these checks fails: the account is missing, ShiyoKbn is "0", the requested month is
		' not YukoKbn, or the sub-account or department check fails.
		Dim ret As New ZaiFw2AppointZandakaResultData
		Dim kanjyoKamokuLogic As ZaiFwKanjoKamokuLogic
		Dim kanjyoKamokuData As ZaiKanjoKamokuData
		Dim tsukisuCalcLogic As ZaiFwTsukisuCalcLogic
		Dim tsukiData As Global.Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData
		Dim hojoKamokuLogic As Global.Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwHojoKamokuLogic
		Dim hojoKamokuData As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
		Dim bumonLogic As ZaiFwBumonLogic
		Dim bumonData As CmmZaiKomonsakiBumonInfoData
		Dim zandakaDac As ZaiKamokuZandakaDac
		Dim zandakaData As DataSet
		Dim hojoZandakaDac As ZaiHojoZandakaDac
		Dim bumonZandakaDac As ZaiBumonKamokuZandakaDac
		Dim cnt As Integer
		
		' AppointmentZandaka starts at 0 and is changed only when a balance row is read.
		ret.AppointmentZandaka = 0
		' ShoriKekka starts True and is set False only by a failing check.
		ret.ShoriKekka = True
		
		'管理科目存在チェック（存在しなければ、続行の必要がない）
		
		kanjyoKamokuLogic = New ZaiFwKanjoKamokuLogic
		' Every failed check jumps to FINISH, so the result object is always returned, never
		' Nothing.
		kanjyoKamokuData = kanjyoKamokuLogic.GetKamokuDataByNaibuID(userContext, parmZandaka.KanjyoNaibuID)
		
		' A Nothing result and an empty result both fail the check in the same way.
		If Not kanjyoKamokuData Is Nothing Then
			If kanjyoKamokuData.M_ZaiKanjoKamoku.Count.Equals(0) Then   '0の場合も追加
				ret.ShoriKekka = False
				GoTo FINISH
			End If
			' Only the first account row is read, and ShiyoKbn is compared as the string "0".
			If kanjyoKamokuData.M_ZaiKanjoKamoku(0).ShiyoKbn.Equals("0") Then '使用区分＝未入力の場合、
				ret.ShoriKekka = False
				GoTo FINISH
			End If
		Else
			ret.ShoriKekka = False
			GoTo FINISH
		End If
		
		'月数チェック
		If Not parmZandaka.Tsukisu.Equals(0) Then   '0と等しい場合、月数のチェックを省略
			tsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
			' Reads the month entries for the requested period KiKbn.
			tsukiData = tsukisuCalcLogic.GetTsukiInfo(userContext, parmZandaka.KiKbn)
			
			' If no entry has this Tsukisu, the loop ends without failing and the month is
			' accepted.
			For cnt = 0 To tsukiData.C_ZaiTsukisu.Count - 1
				If tsukiData.C_ZaiTsukisu(cnt).Tsukisu = parmZandaka.Tsukisu Then
					' The first entry whose Tsukisu matches decides the outcome; YukoKbn is used
					' as a Boolean.
					If Not tsukiData.C_ZaiTsukisu(cnt).YukoKbn Then
						ret.ShoriKekka = False
						GoTo FINISH
					Else
						Exit For
					End If
				End If
			Next
		End If
		
		' ProcessKbn 0 needs no further check. ProcessKbn 1 requires HojoShiyoKbn and an
		' existing sub-account. ProcessKbn 2 requires an existing department.
		If parmZandaka.ProcessKbn.Equals(ProcessKbnKamokuZandaka) Then  '＝0の場合、補助科目の存在チェックは省略
		Else    ' 0以外
			
			' Any ProcessKbn other than 1 or 2 reaches no check in this Else branch.
			If parmZandaka.ProcessKbn.Equals(ProcessKbnHojoZandaka) Then   ' ＝1の場合、補助科目の存在チェック
				'管理科目の補助科目を利用するか？
				If Not kanjyoKamokuData.M_ZaiKanjoKamoku(0).HojoShiyoKbn Then
					ret.ShoriKekka = False
					GoTo FINISH
				End If
				'補助科目存在チェック（存在しなければ、続行の必要がない）
				hojoKamokuLogic = New ZaiFwHojoKamokuLogic
				' The sub-account is looked up under both the account ID and the sub-account ID,
				' so a sub-account belonging to another account fails.
				hojoKamokuData = hojoKamokuLogic.GetHojoKamokuDataByNaibuID(userContext, parmZandaka.KanjyoNaibuID, parmZandaka.HojoNaibuID)
				
				If Not hojoKamokuData Is Nothing Then
					If hojoKamokuData.M_ZaiHojoKamoku.Count.Equals(0) Then
						ret.ShoriKekka = False
						GoTo FINISH
					End If
				Else
					ret.ShoriKekka = False
					GoTo FINISH
				End If
			ElseIf parmZandaka.ProcessKbn.Equals(ProcessKbnBumonKamokuZandaka) Then    ' ＝2の場合、部門の存在チェック　　
				bumonLogic = New ZaiFwBumonLogic
				bumonData = bumonLogic.GetBumonDataByNaibuID(userContext, parmZandaka.BumonNaibuID)
				' OrElse keeps Count from being read when the lookup returns Nothing.
				If bumonData Is Nothing OrElse bumonData.M_CmmZaiKomonsakiBumonInfo.Count.Equals(0) Then
					ret.ShoriKekka = False
					GoTo FINISH
				End If
			End If
		End If
		
		' '科目残高情報のデータセットを取得初期化
		If parmZandaka.ProcessKbn.Equals(ProcessKbnKamokuZandaka) Then
			zandakaDac = New ZaiKamokuZandakaDac
			' JimushoID, NaibuID and KamokuNaibuID come from the account row, not from
			' userContext, and KiKbn is passed as a string.
			zandakaData = zandakaDac.SelectInfo(kanjyoKamokuData.M_ZaiKanjoKamoku(0).JimushoID, kanjyoKamokuData.M_ZaiKanjoKamoku(0).NaibuID, kanjyoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID, parmZandaka.KiKbn.ToString)
		ElseIf parmZandaka.ProcessKbn.Equals(ProcessKbnHojoZandaka) Then
			hojoZandakaDac = New ZaiHojoZandakaDac
			' The sub-account query adds HojoNaibuID between the account ID and the period.
			zandakaData = hojoZandakaDac.SelectInfo(kanjyoKamokuData.M_ZaiKanjoKamoku(0).JimushoID, kanjyoKamokuData.M_ZaiKanjoKamoku(0).NaibuID, kanjyoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID, parmZandaka.HojoNaibuID, parmZandaka.KiKbn.ToString)
		ElseIf parmZandaka.ProcessKbn.Equals(ProcessKbnBumonKamokuZandaka) Then
			bumonZandakaDac = New ZaiBumonKamokuZandakaDac
			' Here the department ID comes before the account ID in the argument order.
			zandakaData = bumonZandakaDac.SelectInfo(kanjyoKamokuData.M_ZaiKanjoKamoku(0).JimushoID, kanjyoKamokuData.M_ZaiKanjoKamoku(0).NaibuID, parmZandaka.BumonNaibuID, kanjyoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID, parmZandaka.KiKbn.ToString)
		End If
		
		' A Nothing dataset or an empty first table leaves the defaults, so a missing balance row
		' gives ShoriKekka True and 0.
		If Not zandakaData Is Nothing Then
			' 科目が１件でもある場合、合計部分を加算してゆく。 '科目残高情報が0件だった場合、初期値0を返す。
			If zandakaData.Tables(0).Rows.Count.Equals(0) Then
			Else
				' Only the first row of the first table is read. BalanceAppoint True uses the
				' columns without the KessanNashi suffix, False uses the KessanNashi columns;
				' the two branches are otherwise the same.
				If parmZandaka.BalanceAppoint Then
					' With applies to ret, so .AppointmentZandaka below means
					' ret.AppointmentZandaka.
					With ret
						' kishuZandaka is the starting value only for ProcessKbn 0 and 1; a
						' department balance starts from 0.
						If parmZandaka.ProcessKbn.Equals(ProcessKbnKamokuZandaka) OrElse parmZandaka.ProcessKbn.Equals(ProcessKbnHojoZandaka) Then
							.AppointmentZandaka = NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("kishuZandaka"))
						End If
						' Months 1 to Tsukisu are added in the account's direction. For
						' example, with KariKashiKbn "1": kishuZandaka 1,000, month 1
						' Kashikata 300 and Karikata 100, month 2 Kashikata 0 and Karikata 50,
						' and Tsukisu 2 give 1,000 + 200 - 50 = 1,150. With Tsukisu 0 or less,
						' or a KariKashiKbn other than "0" or "1", only the starting value is
						' returned.
						If parmZandaka.Tsukisu > 0 Then
							' Karikata and Kashikata here are the constants "0" and "1" declared
							' at the top.
							If kanjyoKamokuData.M_ZaiKanjoKamoku(0).KariKashiKbn.Equals(Karikata) Then  '0:借方科目ならば
								'月数による繰り返し(金額)
								For cnt = 1 To parmZandaka.Tsukisu
									' Column names are built from the month number, so a Tsukisu
									' larger than the table's month columns makes Item throw
									' ArgumentException for the missing column.
									.AppointmentZandaka += NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KarikataHasseiGaku" & cnt)) - NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KashikataHasseiGaku" & cnt))
								Next
							ElseIf kanjyoKamokuData.M_ZaiKanjoKamoku(0).KariKashiKbn.Equals(Kashikata) Then   '1:貸方科目ならば
								'月数による繰り返し(金額)
								For cnt = 1 To parmZandaka.Tsukisu
									.AppointmentZandaka += NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KashikataHasseiGaku" & cnt)) - NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KarikataHasseiGaku" & cnt))
								Next
							End If
						End If
					End With
				End If
				' This is a second If rather than an Else, but BalanceAppoint cannot be both True
				' and False, so exactly one block runs.
				If Not parmZandaka.BalanceAppoint Then
					With ret
						If parmZandaka.ProcessKbn.Equals(ProcessKbnKamokuZandaka) OrElse parmZandaka.ProcessKbn.Equals(ProcessKbnHojoZandaka) Then
							' As above, a department balance starts from 0 rather than from
							' kishuZandaka.
							.AppointmentZandaka = NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("kishuZandaka"))
						End If
						If parmZandaka.Tsukisu > 0 Then
							If kanjyoKamokuData.M_ZaiKanjoKamoku(0).KariKashiKbn.Equals(Karikata) Then  '0:借方科目ならば
								'月数による繰り返し(金額)
								For cnt = 1 To parmZandaka.Tsukisu
									' For example, with KariKashiKbn "0", kishuZandaka 500, month
									' 1 KarikataHasseiGaku1KessanNashi 200 and
									' KashikataHasseiGaku1KessanNashi 50, and Tsukisu 1, the
									' result is 650.
									.AppointmentZandaka += NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KarikataHasseiGaku" & cnt & "KessanNashi")) - NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KashikataHasseiGaku" & cnt & "KessanNashi"))
								Next
							ElseIf kanjyoKamokuData.M_ZaiKanjoKamoku(0).KariKashiKbn.Equals(Kashikata) Then   '1:貸方科目ならば
								'月数による繰り返し(金額)
								For cnt = 1 To parmZandaka.Tsukisu
									' This is the credit-side direction: Kashikata minus Karikata
									' for each month up to Tsukisu.
									.AppointmentZandaka += NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KashikataHasseiGaku" & cnt & "KessanNashi")) - NullReplace.NDec(zandakaData.Tables(0).Rows(0).Item("KarikataHasseiGaku" & cnt & "KessanNashi"))
								Next
							End If
						End If
					End With
				End If
				
			End If
		End If
		
		
' All failing checks jump here, skipping the query and the summation.
FINISH:
		
		' Callers should check ShoriKekka before using AppointmentZandaka, because a failure also
		' yields 0.
		Return ret
		
	End Function
	
	''' <summary>
	''' Returns department balances that include the Haifu figures. Filtering and ordering are left
	''' to the data access method.
	''' </summary>
	Public Function GetBumonZandakaHaifuInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal zandakaBumonNaibuID() As Integer, ByVal kessanShiwake As String, ByVal haifuFlg As Boolean) As CZaiBumonZandakaData

           ' Created per call, like the other delegating methods.
           Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac

           ' kessanShiwake and haifuFlg are passed unchanged; this method does no work of its own
           ' on the rows.
           Dim ret As CZaiBumonZandakaData = dac.SelectInfoFw2BumonZandakaHaifu(userContext, kiKbn, zandakaBumonNaibuID, kessanShiwake, haifuFlg)    '検索結果初期化

           ' The data access result is returned without CType, so its declared type must already
           ' be CZaiBumonZandakaData.
           Return ret

       End Function
	''' <summary>
	''' 管理科目残高（科目・補助科目）の残高情報を取得します。
	''' </summary>
	''' <param name="userContext"></param>
       ''' <param name="kiKbn">期区分</param>
	''' <returns></returns>
	''' <remarks></remarks>
       Public Function GetKamokuZandakaAndKoteihiInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuZandakaAndKoteihiData
           ' No connection or transaction is accepted; the query runs with only the user context
           ' and period.
           Dim dac As ZaiFw2ZandakaLogicDac = New ZaiFw2ZandakaLogicDac
           Dim ds As CZaiKamokuZandakaAndKoteihiData
           ' The result is cast to CZaiKamokuZandakaAndKoteihiData; a different runtime type makes
           ' CType throw.
           ds = CType(dac.SelectInfoFw2KanjoZandakaAndKoteihi(userContext, kiKbn), CZaiKamokuZandakaAndKoteihiData)
           ' Returned unchanged to the caller.
           Return ds
       End Function
End Class
