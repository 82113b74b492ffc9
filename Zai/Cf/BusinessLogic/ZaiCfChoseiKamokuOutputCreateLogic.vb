' Builds the data for printing adjustment account (調整科目) information. It reads the aggregation
' target rows through ZaiCfChoseiKamokuLogic and the per-usage detail rows through a DAC. It then
' walks the target rows in ChoseiInputKbn and DisplayOrder order, adding one output row per
' matching detail row, or a single header-only row when none match. Which detail columns are
' filled depends on the account's ChoseiKamokuKbn (0, 2 or 3, or other), and for kbn 0 a repeated
' financial adjustment code is blanked on consecutive lines. Codes become display names through
' four lookups, each loaded from the database on first use and kept in a Hashtable field.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' The lookup caches live in instance fields, so one instance keeps using the names loaded under
''' the first userContext it was called with, even if later calls pass another context.
''' </summary>
<ClassVersionAttribute("1.3.0")> _
Public Class ZaiCfChoseiKamokuOutputCreateLogic
    Inherits BusinessLogicBase

    ' 文字列保持用テーブル
    ' 調整入力区分名
    Private choseiInputKbnName As Hashtable = Nothing
    ' 用途区分
    Private inyoKbnHash As Hashtable = Nothing
    ' 調整科目区分
    Private choseiKamokuKbnHash As Hashtable = Nothing
    '識別区分
    Private shikibetsuKamokuKbnHash As Hashtable = Nothing

    ''' <summary>
    ''' 基金調整科目情報印刷用データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>基金調整科目情報印刷用データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiCfChoseiKamokuOutputResultData
        ' 基金調整科目情報を取得
        Dim logic As New ZaiCfChoseiKamokuLogic
        ' CF集計先を取得
        Dim cfShukeiSaki As CZaiCfChoseiKamokuInfoData = logic.GetCFShukeisaki(userContext)

        ' 基金調整科目入力情報を読み込む
        ' 調整科目情報
        Dim choseiKamokuOutputDac As New DataAccess.ZaiCfCfChoseiKamokuDac
        ' All detail rows for the office and client (JimushoID, Komonsaki.NaibuID) are loaded once
        ' here and filtered in memory for each target row below, instead of being queried per row.
        Dim choseiKamokuOutputInyoData As CZaiCfChoseiKamokuOutputInyoData = DirectCast(choseiKamokuOutputDac.SelectInfoChoseiKamokuOutputData(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CZaiCfChoseiKamokuOutputInyoData)

        ' レポート印刷用データ
        Dim outputData As New ZaiCfChoseiKamokuOutputResultData
        ' 追加用データ行
        Dim outputRow As CZaiCfChoseiKamokuOutputData.C_ZaiCfChoseiKamokuOutputDataRow

        ' 前回財務調整科目コード
        Dim prevZaimuChoseiKamokuCode As String
        ' 順次取得時:並び順にする
        Dim filterRows() As DataRow = cfShukeiSaki.C_ZaiCfChoseiKamokuInfo.Select("", "ChoseiInputKbn,DisplayOrder")
        ' Output rows are appended in exactly this sorted order (ChoseiInputKbn, then
        ' DisplayOrder), so this sort alone decides the printed order of accounts.
        Dim i As Integer
        For i = 0 To filterRows.Length - 1
            Dim choseiKamokuOutputInfo As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = DirectCast(filterRows(i), CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow)
            ' 用途データが存在しない場合
            Dim inyoFilterRows() As DataRow = choseiKamokuOutputInyoData.CZaiCfChoseiKamokuOutputInyoData.Select("ChoseiInputKbn = " + choseiKamokuOutputInfo.ChoseiInputKbn + " AND ChoseiKamokuNaibuID = " + CStr(choseiKamokuOutputInfo.ChoseiKamokuNaibuID))
            ' The filter is built by concatenation: ChoseiInputKbn is inserted as it stands and
            ' the ID through CStr, e.g. kbn "1" and ID 57 give "ChoseiInputKbn = 1 AND
            ' ChoseiKamokuNaibuID = 57". With no matching detail row, a header-only line is still
            ' added so the account appears on the report, with its detail columns left unset.
            If inyoFilterRows.Length = 0 Then
                ' 新しい行を作成
                outputRow = outputData.ChoseiKamokuOutputDs.C_ZaiCfChoseiKamokuOutputData.NewC_ZaiCfChoseiKamokuOutputDataRow()

                outputRow.ChoseiInputKbn = choseiKamokuOutputInfo.ChoseiInputKbn
                outputRow.ChoseiInputKbnName = GetChoseiInputKbnName(userContext, choseiKamokuOutputInfo.ChoseiInputKbn)
                outputRow.ChoseiKamokuCode = choseiKamokuOutputInfo.ChoseiKamokuCode
                outputRow.ChoseiKamokuName = choseiKamokuOutputInfo.ChoseiKamokuName
                outputRow.ChoseiKamokuKbn = GetChoseiKamokuKbn(userContext, choseiKamokuOutputInfo.ChoseiKamokuKbn)
                outputRow.Biko1 = choseiKamokuOutputInfo.Biko
                outputRow.CfKamokuShukeiSaki1 = choseiKamokuOutputInfo.CfKamokuShukeiSaki

                outputData.ChoseiKamokuOutputDs.C_ZaiCfChoseiKamokuOutputData.AddC_ZaiCfChoseiKamokuOutputDataRow(outputRow)
            End If

            ' The previous-code tracker restarts for every target row, so blanking of repeated
            ' codes never carries across from one account to the next.
            prevZaimuChoseiKamokuCode = String.Empty
            ' 順次取得:並び順にする
            Dim inyoFilterGetRows() As DataRow = choseiKamokuOutputInyoData.CZaiCfChoseiKamokuOutputInyoData.Select("ChoseiInputKbn = " + choseiKamokuOutputInfo.ChoseiInputKbn + " AND ChoseiKamokuNaibuID = " + CStr(choseiKamokuOutputInfo.ChoseiKamokuNaibuID), "ChoseiInputKbn,ShikibetsuKamokuKbn")
            Dim j As Integer
            ' The same filter is reapplied, now sorted by ChoseiInputKbn and ShikibetsuKamokuKbn;
            ' the repeat checks below compare each line only with the line just before it in this
            ' order.
            For j = 0 To inyoFilterGetRows.Length - 1
                Dim choseiKamokuOutputInyo As CZaiCfChoseiKamokuOutputInyoData.CZaiCfChoseiKamokuOutputInyoDataRow = DirectCast(inyoFilterGetRows(j), CZaiCfChoseiKamokuOutputInyoData.CZaiCfChoseiKamokuOutputInyoDataRow)
                ' 新しい行を作成
                outputRow = outputData.ChoseiKamokuOutputDs.C_ZaiCfChoseiKamokuOutputData.NewC_ZaiCfChoseiKamokuOutputDataRow()

                ' Every detail line repeats the account's header fields, so each printed row
                ' carries its own account code, name and kbn names.
                outputRow.ChoseiInputKbn = choseiKamokuOutputInfo.ChoseiInputKbn
                outputRow.ChoseiInputKbnName = GetChoseiInputKbnName(userContext, choseiKamokuOutputInfo.ChoseiInputKbn)
                outputRow.ChoseiKamokuCode = choseiKamokuOutputInfo.ChoseiKamokuCode
                outputRow.ChoseiKamokuName = choseiKamokuOutputInfo.ChoseiKamokuName
                outputRow.ChoseiKamokuKbn = GetChoseiKamokuKbn(userContext, choseiKamokuOutputInfo.ChoseiKamokuKbn)
                outputRow.Biko1 = choseiKamokuOutputInfo.Biko
                outputRow.CfKamokuShukeiSaki1 = choseiKamokuOutputInfo.CfKamokuShukeiSaki

                ' 科目区分が「0:定額」「2:対象あり集計済」「3:対象なし算出」の場合のみ
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) OrElse _
                   "2".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) OrElse _
                   "3".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' KagenKbn is copied only for kbn 0, 2 and 3; any other kbn gets DBNull
                    ' through NKagenKbn.
                    outputRow.KagenKbn = choseiKamokuOutputInyo.KagenKbn
                Else
                    outputRow.NKagenKbn = System.DBNull.Value
                End If


                ' 科目区分によって表示する内容を変更する
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' 科目区分が「0:定額」の場合
                    ' 財務調整科目コードが同じ場合
                    If prevZaimuChoseiKamokuCode.Equals(choseiKamokuOutputInyo.ZaimuChoseiKamokuCode) Then
                        ' 空白を表示
                        outputRow.NZaimuChoseiKamokuCode = System.DBNull.Value
                    Else
                        ' For kbn 0 the code is written only when it differs from the previous
                        ' line, e.g. codes A, A, B print as A, blank, B; an empty code on the
                        ' first line equals the empty tracker and is blanked too. For kbn 2 and 3,
                        ' a non-empty code is parsed with CInt and zero-padded to four digits
                        ' ("12" becomes "0012"), while an empty code leaves the column unset.
                        outputRow.ZaimuChoseiKamokuCode = choseiKamokuOutputInyo.ZaimuChoseiKamokuCode
                    End If

                ElseIf "2".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) OrElse _
                    "3".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' 科目区分が「2:対象あり集計済」「3:対象なし算出」の場合
                    ' 財務調整科目コードが存在する場合
                    If choseiKamokuOutputInyo.ZaimuChoseiKamokuCode.Equals(String.Empty) = False Then
                        ' 4桁表示に変換してから格納
                        outputRow.ZaimuChoseiKamokuCode = String.Format("{0:D4}", CInt(choseiKamokuOutputInyo.ZaimuChoseiKamokuCode))
                    Else
                        '財務調整科目コードが存在しない場合
                        'NULLで格納する。
                    End If
                Else
                    ' 科目区分が「0:定額」「2:対象あり集計済」「3:対象なし算出」以外の場合
                    outputRow.NZaimuChoseiKamokuCode = System.DBNull.Value
                End If

                ' 科目区分によって表示する内容を変更する
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' 科目区分が「0:定額」の場合
                    ' 財務調整科目コードが同じ場合
                    If prevZaimuChoseiKamokuCode.Equals(choseiKamokuOutputInyo.ZaimuChoseiKamokuCode) Then
                        ' 空白を表示
                        outputRow.NZaimuKamokuName = System.DBNull.Value
                    Else
                        ' The kbn 0 financial account name has every half-width and full-width
                        ' space removed, e.g. "現金 預金" becomes "現金預金", and it is blanked on a
                        ' repeated code just like the code.
                        outputRow.ZaimuKamokuName = (choseiKamokuOutputInyo.ZaimuKamokuName).Replace(" ", "").Replace("　", "")
                    End If

                Else
                    ' 科目区分が「0:定額」以外の場合
                    outputRow.NZaimuKamokuName = System.DBNull.Value
                End If

                ' 科目区分によって表示するデータを変更する
                If "2".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) OrElse _
                   "3".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' 科目区分が「2:対象あり集計済」「3:対象なし算出」の場合
                    outputRow.ShikibetsuChoseiKamokuName = choseiKamokuOutputInyo.ZaimuKamokuName
                Else
                    ' For kbn 2 and 3 the same ZaimuKamokuName goes to the identification name
                    ' column instead, with its spaces kept.
                    outputRow.NShikibetsuChoseiKamokuName = System.DBNull.Value
                End If

                ' 財務調整科目コードが同じ場合
                If prevZaimuChoseiKamokuCode.Equals(choseiKamokuOutputInyo.ZaimuChoseiKamokuCode) Then
                    ' 空白を表示
                    outputRow.NShikibetsuKamokuKbn = System.DBNull.Value
                Else
                    ' This repeat check runs for every kbn, but the tracker is non-empty only
                    ' after a kbn 0 line, so for other kbns only an empty ZaimuChoseiKamokuCode
                    ' causes the blank.
                    outputRow.ShikibetsuKamokuKbn = GetShikibetsuKamokuKbn(userContext, choseiKamokuOutputInyo.ShikibetsuKamokuKbn)
                End If

                ' 科目区分によって部局コードを表示する
                ' 科目区分が「0:定額」の場合
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' The sub-account code and name and the usage kbn below are filled only for
                    ' kbn 0; any other kbn gets DBNull in all three.
                    outputRow.HojoCode = choseiKamokuOutputInyo.HojoCode
                Else
                    outputRow.NHojoCode = System.DBNull.Value
                End If

                ' 科目区分によって部局名を表示する
                ' 科目区分が「0:定額」の場合
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    outputRow.HojoName = choseiKamokuOutputInyo.HojoName
                Else
                    outputRow.NHojoName = System.DBNull.Value
                End If

                ' 科目区分によって用途区分を表示する
                ' 科目区分が「0:定額」の場合
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    outputRow.InyoKbn = GetinyoKbn(userContext, (choseiKamokuOutputInyo.InyoKbn))
                Else
                    outputRow.NInyoKbn = System.DBNull.Value
                End If

                ' 科目区分が「0:定額」の場合
                If "0".Equals(choseiKamokuOutputInfo.ChoseiKamokuKbn) Then
                    ' ChoseiKamokuKbn comes from the target row, so every line of this inner loop
                    ' shares it; the tracker therefore holds the previous line's code for kbn 0
                    ' and stays empty otherwise.
                    prevZaimuChoseiKamokuCode = choseiKamokuOutputInyo.ZaimuChoseiKamokuCode
                Else
                    prevZaimuChoseiKamokuCode = String.Empty
                End If
                outputData.ChoseiKamokuOutputDs.C_ZaiCfChoseiKamokuOutputData.AddC_ZaiCfChoseiKamokuOutputDataRow(outputRow)
            Next
        Next
        ' 印刷行があるか保持
        If outputData.ChoseiKamokuOutputDs.C_ZaiCfChoseiKamokuOutputData.Count > 0 Then
            ' OutputDataFlg tells the caller whether anything was added; with no target rows the
            ' data set stays empty and the flag is False.
            outputData.OutputDataFlg = True
        Else
            outputData.OutputDataFlg = False
        End If

        ' 文書スタイル情報を取得
        Dim outputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac
        ' Style data is loaded separately from the rows and is attached even when there is nothing
        ' to print.
        outputData.OutputStyleDs = DirectCast(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Zai.Fw.Data.ZaiOutputStyleData)
        Return outputData
    End Function

    ''' <summary>
    ''' 調整入力区分名称の取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="choseiInputKbn">調整入力区分</param>
    ''' <returns>調整入力区分名称</returns>
    ''' <remarks></remarks>
    Private Function GetChoseiInputKbnName(ByVal userContext As UserContextData, ByVal choseiInputKbn As String) As String
        ' 調整入力区分名を取得
        If Me.choseiInputKbnName Is Nothing Then
            ' 調整入力区分名
            Me.choseiInputKbnName = New Hashtable

            '調整入力区分の取得
            Dim choseiInputKbnDac As New Zai.Fw.DataAccess.ZaiCFChoseiInputKbnNameDac
            ' On the first call the whole name master for the office and client is loaded and
            ' indexed by ChoseiInputKbn; later calls read only the cached table.
            Dim choseiInputKbnNameData As Zai.Fw.Data.ZaiCFChoseiInputKbnNameData = _
                DirectCast(choseiInputKbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Zai.Fw.Data.ZaiCFChoseiInputKbnNameData)

            ' 調整入力区分名取得
            Dim dr As Zai.Fw.Data.ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
            For Each dr In choseiInputKbnNameData.M_ZaiCFChoseiInputKbnName
                ' Hashtable.Add throws ArgumentException if the master holds the same
                ' ChoseiInputKbn twice.
                Me.choseiInputKbnName.Add(dr.ChoseiInputKbn, dr.ChoseiInputKbnName)
            Next
        End If

        ' A code missing from the table makes Hashtable.Item return Nothing, which is handed to
        ' NullReplace.NStr rather than raising an error.
        Return (NullReplace.NStr(Me.choseiInputKbnName.Item(choseiInputKbn)))
    End Function

    ''' <summary>
    ''' 用途名取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="inyoKbn">用途区分</param>
    ''' <returns>用途区分名</returns>
    ''' <remarks></remarks>
    Private Function GetinyoKbn(ByVal userContext As UserContextData, ByVal inyoKbn As String) As String
        ' 保持用データを取得する
        If Me.inyoKbnHash Is Nothing Then
            ' The table is loaded once per instance from the category-name master with ID 24,
            ' scoped only by JimushoID; the first item name column becomes the display text.
            Me.inyoKbnHash = New Hashtable

            ' 区分名情報をデータベースより取得する
            Dim dac As New Zai.Fw.DataAccess.ZaiKbnNameInfoDac
            Dim kbnNameInfoData As Zai.Fw.Data.ZaiKbnNameInfoData = DirectCast(dac.SelectInfoFwKbnNameID(userContext.JimushoID, 24, Nothing, Nothing, 0), Zai.Fw.Data.ZaiKbnNameInfoData)

            Dim row As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            For Each row In kbnNameInfoData.M_ZaiKbnNameInfo
                Me.inyoKbnHash.Add(row.KbnNameItemID, row.KbnNameItemName1)
            Next
        End If

        Return (NullReplace.NStr(Me.inyoKbnHash.Item(inyoKbn)))
    End Function

    ''' <summary>
    ''' 調整科目区分取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="choseiKamokuKbn">調整科目区分</param>
    ''' <returns>調整科目区分文字列</returns>
    ''' <remarks></remarks>
    Private Function GetChoseiKamokuKbn(ByVal userContext As UserContextData, ByVal choseiKamokuKbn As String) As String
        ' 保持用データを取得する
        If Me.choseiKamokuKbnHash Is Nothing Then
            ' Same lazy pattern as the usage lookup, but with category ID 25 and the second item
            ' name column.
            Me.choseiKamokuKbnHash = New Hashtable

            ' 区分名情報をデータベースより取得する
            Dim dac As New Zai.Fw.DataAccess.ZaiKbnNameInfoDac
            Dim kbnNameInfoData As Zai.Fw.Data.ZaiKbnNameInfoData = _
                DirectCast(dac.SelectInfoFwKbnNameID(userContext.JimushoID, 25, Nothing, Nothing, 0), Zai.Fw.Data.ZaiKbnNameInfoData)

            Dim row As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            For Each row In kbnNameInfoData.M_ZaiKbnNameInfo
                Me.choseiKamokuKbnHash.Add(row.KbnNameItemID, row.KbnNameItemName2)
            Next
        End If

        Return (NullReplace.NStr(Me.choseiKamokuKbnHash.Item(choseiKamokuKbn)))
    End Function

    ''' <summary>
    ''' 識別区分取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shikibetsuKamokuKbn">識別区分</param>
    ''' <returns>識別区分名</returns>
    ''' <remarks></remarks>
    Public Function GetShikibetsuKamokuKbn(ByVal userContext As UserContextData, ByVal shikibetsuKamokuKbn As String) As String
        '識別区分を取得する
        If Me.shikibetsuKamokuKbnHash Is Nothing Then
            ' Same lazy pattern with category ID 38 and the second item name column; because this
            ' method is Public, outside callers share this instance's cache.
            Me.shikibetsuKamokuKbnHash = New Hashtable

            ' 区分名情報をデータベースより取得する
            Dim dac As New Zai.Fw.DataAccess.ZaiKbnNameInfoDac
            Dim kbnNameInfoData As Zai.Fw.Data.ZaiKbnNameInfoData = _
                DirectCast(dac.SelectInfoFwKbnNameID(userContext.JimushoID, 38, Nothing, Nothing, 0), Zai.Fw.Data.ZaiKbnNameInfoData)

            Dim row As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            For Each row In kbnNameInfoData.M_ZaiKbnNameInfo
                Me.shikibetsuKamokuKbnHash.Add(row.KbnNameItemID, row.KbnNameItemName2)
            Next
        End If

        Return (NullReplace.NStr(Me.shikibetsuKamokuKbnHash.Item(shikibetsuKamokuKbn)))
    End Function

End Class
