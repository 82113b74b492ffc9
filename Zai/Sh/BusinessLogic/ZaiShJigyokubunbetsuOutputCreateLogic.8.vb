' Provides helper methods for the partial business-logic class that builds the
' per-business-category output. One method returns a fixed string for a tax-rate category code,
' for use in building special column names. The other totals one column across a list of result
' data sets. For each set, it filters the first table of JigyokubunbetsuOutputGokei1Ds by serial
' number and tax-rate category, then reads only the first matching row.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data 
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess 
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data 

Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数 --------------------------------------------------------------------------"

#End Region

#Region "内部プロパティ --------------------------------------------------------------------------"

#End Region

#Region "内部変数 --------------------------------------------------------------------------"

#End Region

#Region "特殊なカラム名を取得するメソッド --------------------------------------------------------------------------"

    ''' <summary>
    ''' Returns a fixed string for 税率区分 codes "1" to "5". Any other code, including Nothing, matches
    ''' no Case and yields String.Empty, so callers must handle an empty result.
    ''' </summary>
    Private Function GetGokei2ColumnDiff(targetZeiritsuKbn As String) As String
        Dim ret As String = String.Empty

        Select Case targetZeiritsuKbn
            Case "1"
                ret = "3"
            Case "2"
                ret = "4"
            Case "3"
                ret = "63"
            Case "4"
                ret = "624"
            Case "5"
                ret = "78"
        End Select

        Return ret
    End Function
#End Region

#Region "区分 --------------------------------------------------------------------------"

    ''' <summary>
    ''' 内訳データを取得します。
    ''' </summary>
    ''' <param name="divideReportDataList">内訳データリスト</param>
    ''' <param name="colName">カラム名</param>
    ''' <param name="renban">連番</param>
    ''' <param name="zeiritsuKbn">税率区分</param>
    ''' <param name="headNum">区分</param>
    ''' <returns>合計値</returns>
    ''' <remarks>処理概要：内訳データを取得します。</remarks>
    Private Function getDivideReportData(
         divideReportDataList As List(Of ZaiShJigyokubunbetsuOutputResultData),
         colName As String,
         renban As Integer,
         zeiritsuKbn As String,
         headNum As Integer
    ) As Decimal

        ' Running total across every entry of the list; an empty list returns 0.
        Dim dec As Decimal = 0

        Dim foundRows() As System.Data.DataRow = Nothing

        For i As Integer = 0 To divideReportDataList.Count() - 1
            Dim tmpData As ZaiShJigyokubunbetsuOutputResultData = divideReportDataList(i)
            ' renban goes into the filter as a number and zeiritsuKbn inside single quotes, e.g.
            ' renban 2 and "1" give "Renban = 2 AND ZeiritsuKbn = '1'".
            foundRows =
                tmpData.JigyokubunbetsuOutputGokei1Ds.Tables(0).Select(String.Format("Renban = {0} AND ZeiritsuKbn = '{1}'", renban, zeiritsuKbn))
            ' Only foundRows(0) is used, so later rows with the same key are ignored; an entry
            ' with no match adds nothing.
            If foundRows.Length > 0 Then
                ' KazeiHyojun is read from one column directly, skipping the headNum slot lookup.
                If colName = "KazeiHyojun" Then
                    dec += NullReplace.NDec(foundRows(0)(colName))
                Else
                    ' headNumを区分用に使用
                    For hcount As Integer = 1 To 5
                        ' Slots 1 to 5 are checked in order, and the first slot whose headNumN
                        ' equals headNum supplies colName plus N. For example, a match on headNum3
                        ' adds colName3. If no slot matches, the entry adds nothing.
                        If NullReplace.NInt(foundRows(0)("headNum" + hcount.ToString())) = headNum Then
                            dec += NullReplace.NDec(foundRows(0)(colName + hcount.ToString()))
                            Exit For
                        End If
                    Next
                End If

            End If
            tmpData = Nothing
        Next

        Return dec
    End Function

#End Region
End Class
