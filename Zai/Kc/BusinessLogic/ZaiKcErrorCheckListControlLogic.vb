' Builds per-pattern subsets of error list detail rows for the consumption tax report and the
' journal error report. Each function filters the passed detail table on a pattern number. It
' copies each matching row's values into a new row of a freshly created typed dataset and returns
' that dataset, leaving the source table untouched.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw

<ClassVersionAttribute("1.3.0")> _
Public Class ZaiKcErrorCheckListControlLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    '-------- 消費税のデータ設定処理 --------------
    Public Function SetShohizeiData(ByVal userContext As Framework.Data.UserContextData, _
                                    ByVal meisaiData As Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiDataTable, _
                                    ByVal number As String) _
                                                    As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData

        '------- 消費税のデータ設定用インスタンスの生成 -----
        Dim shohizeiData As New Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData()

        '------- 対象データのフィルタリング ----------
        Dim shohizeiRow As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow() = _
                                    CType(meisaiData.Select("ErrPatternID = " & number, "Tsukisu, DenpyoDate, InputSortNumber"), _
                                    Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())


        '------- データの設定処理 ------------
        If 0 < shohizeiRow.Length Then
            ' Rows match when ErrPatternID equals number, which is concatenated straight into the
            ' filter expression. They come back sorted by Tsukisu, then DenpyoDate, then
            ' InputSortNumber, and the copy keeps that order.
            Dim newData As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow
            For i As Integer = 0 To shohizeiRow.Length - 1
                newData = shohizeiData.C_ZaiShohizeiErrorListOutputMeisai.NewC_ZaiShohizeiErrorListOutputMeisaiRow
                ' Values are copied through ItemArray into a new row because a DataRow that
                ' already belongs to meisaiData cannot be added to another table.
                newData.ItemArray = shohizeiRow(i).ItemArray
                shohizeiData.C_ZaiShohizeiErrorListOutputMeisai.AddC_ZaiShohizeiErrorListOutputMeisaiRow(newData)
            Next
        End If

        ' With no matching rows the returned dataset is still a new instance, and its table is
        ' empty.
        Return shohizeiData
    End Function

    '---- 仕訳のデータ設定処理 -----------
    Public Function SetShiwakeData(ByVal userContext As Framework.Data.UserContextData, _
                                   ByVal meisaiData As Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiDataTable, _
                                   ByVal number As String) _
                                                        As Fw2.Data.CZaiShiwakeErrorListMeisaiData

        '------- 仕訳のデータ設定用インスタンスの生成 -----
        Dim shiwakeData As New Fw2.Data.CZaiShiwakeErrorListMeisaiData()

        '------- 対象データのフィルタリング -----------
        Dim shiwakeView As New DataView(meisaiData)
        ' No Sort is set, so the view lists matching rows in the source table's own order rather
        ' than re-sorting them as SetShohizeiData does.
        shiwakeView.RowFilter = ("SearchPatternSerialNumber = " & number)


        '--------- データの設定処理 --------
        Dim newData As Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow
        For i As Integer = 0 To shiwakeView.Count - 1
            newData = shiwakeData.C_ZaiShiwakeErrorListMeisai.NewC_ZaiShiwakeErrorListMeisaiRow
            ' This is the same value copy as in SetShohizeiData, except that each DataRowView is
            ' first unwrapped to its underlying Row.
            newData.ItemArray = shiwakeView(i).Row.ItemArray
            shiwakeData.C_ZaiShiwakeErrorListMeisai.AddC_ZaiShiwakeErrorListMeisaiRow(newData)
        Next

        ' The view is disposed only after the loop, because every copied row is read through it.
        shiwakeView.Dispose()

        Return shiwakeData
    End Function

End Class
