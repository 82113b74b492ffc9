' Builds the department subject budget rows for a multi-month report by filtering the incoming
' C_ZaiBumonGokeiKamokuYosan rows and copying the ones that pass into a new data set. GetYosanData
' decides for each row whether it is printed. It checks the annual amount and, when hyojiKingaku
' is 2, the monthly amounts read through GetYosanKingaku. Kept rows are copied with
' CreateBumonGokeiKamokuYosanData. RemoveAllSpace is a separate string helper.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.CZaiHoujinHanyouLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CZaiHoujinHanyouData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData
Imports Jalnorex.Ixvorio.Zai.Ms.Data.CZaiBumonGokeiKamokuYosanData

Partial Public Class ZaiBmRengetsuOutputFormCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 条件に基づき対象の部門の科目予算額を取得する
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="hyojiKingaku">表示金額</param>
    ''' <param name="chohyoOrderExRow">帳票並べ替えテーブルのデータ（帳票に出力する対象）</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">C_ZaiBumonGokeiKamokuYosanテーブルのデータ</param>
    ''' <returns>Yosanテーブルのデータ（帳票に出力する対象）</returns>
    Private Function GetYosanData(ByVal tsukisu As Integer, ByVal hyojiKingaku As Integer, ByVal chohyoOrderExRow _
                                  As V_ZaiChohyoOrderExRow(), _
                                  ByVal bumonGokeiKamokuYosanDataRow As C_ZaiBumonGokeiKamokuYosanRow()) _
                            As C_ZaiBumonGokeiKamokuYosanRow()

        ' Holds the keep or drop decision for the current row; it is reassigned for every row, so
        ' nothing carries over between rows.
        Dim existenceData As Boolean
        Dim retYosanDataRow As C_ZaiBumonGokeiKamokuYosanRow()
        Dim bumonGokeiKamokuYosanDataObj As CZaiBumonGokeiKamokuYosanData = New CZaiBumonGokeiKamokuYosanData()

        existenceData = True

        '合計額＝０で発生額がない科目行を印字しないよう条件設定
        For i As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1
            ' A nonzero annual amount keeps the row outright. A zero one drops it unless the
            ' monthly check below finds a nonzero month.
            If bumonGokeiKamokuYosanDataRow(i).NenYosanGaku = 0 Then
                existenceData = False
            Else
                existenceData = True
            End If

            '発生額が"0"以外の月が発生するまで一覧件数を追加する(毎月=２の場合)
            If hyojiKingaku = 2 AndAlso Not existenceData Then
                '印字する月が「期首」の場合
                If tsukisu = ChohyoNumber Then
                    ' The first nonzero month among all twelve keeps the row and ends the scan.
                    For tsuki1 As Integer = 1 To 12
                        If GetYosanKingaku(tsuki1, "YosanGaku", "", bumonGokeiKamokuYosanDataRow(i)) = 0 Then
                            existenceData = False
                        Else
                            existenceData = True
                            Exit For
                        End If
                    Next
                    '印字する月が「1～12月」何れかの場合
                ElseIf (1 <= tsukisu And tsukisu <= 12) Then
                    ' Only months up to tsukisu count: with tsukisu = 3 and a zero annual amount,
                    ' 500 in month 2 keeps the row, but 500 only in month 4 drops it. A tsukisu
                    ' outside 1 to 12 that is not ChohyoNumber leaves the row dropped.
                    For tsuki2 As Integer = 1 To tsukisu
                        If GetYosanKingaku(tsuki2, "YosanGaku", "", bumonGokeiKamokuYosanDataRow(i)) = 0 Then
                            existenceData = False
                        Else
                            existenceData = True
                            Exit For
                        End If
                    Next
                End If
            End If

            If existenceData Then

                ' The new row is created from the target table, and the source row's values are
                ' copied into it before it is added.
                Dim row = bumonGokeiKamokuYosanDataObj.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow()
                row = CreateBumonGokeiKamokuYosanData(row, bumonGokeiKamokuYosanDataRow(i))
                bumonGokeiKamokuYosanDataObj.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(row)

            End If
        Next
        ' Select with no filter returns every added row, or an empty array when none passed.
        retYosanDataRow = _
        bumonGokeiKamokuYosanDataObj.C_ZaiBumonGokeiKamokuYosan.Select()

        Return retYosanDataRow

    End Function


    Private Function RemoveAllSpace(ByVal source As String) As String
        ' The inner Replace removes half-width spaces, and the outer one removes full-width
        ' spaces.
        Return Replace(Replace(source, " ", ""), "　", "")
    End Function

End Class
