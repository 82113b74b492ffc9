'/**************************************************/
'/　モジュール名：ZaiFwColorSettingLogic　　　　　　/
'/**************************************************/

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiFwColorSettingLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' カテゴリーに対する色区分取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーデータクラス</param>
    ''' <param name="Category">摘要カテゴリー</param>
    ''' <returns>色区分</returns>
    Public Function GetCategoryColor(ByVal UserContext As UserContextData, _
                                     ByVal Category As ZaiFwConst.Category _
                                     ) As ZaiFwConst.CategoryColor

        Dim dac As New ZaiReportCategoryDac
        Dim reportCategoryData As ZaiReportCategoryData = DirectCast(dac.SelectInfo(UserContext.JimushoID, _
                                                                        UserContext.Komonsaki.NaibuID, _
                                                                        CInt(Category), Nothing, Nothing, 0), ZaiReportCategoryData)
        ' Only row 0 is read, and indexing throws when the category has no row. The stored
        ' ColorKbn integer is converted to the CategoryColor enum without checking that the value
        ' is defined.
        Return CType(reportCategoryData.M_ZaiReportCategory(0).ColorKbn, ZaiFwConst.CategoryColor)
    End Function
    ''' <summary>
    ''' カテゴリーリスト取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーデータクラス</param>
    ''' <returns>カテゴリーリスト</returns>
    Public Function GetCategoryColorList(ByVal UserContext As UserContextData, _
                                         ByVal Category As ZaiFwConst.CategoryColor _
                                         ) As ZaiCategoryColorData()

        Dim dac As New ZaiColorSettingDac
        Dim categoryColorData As ZaiColorSettingData = DirectCast(dac.SelectInfo(UserContext.JimushoID, _
                                                                      UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiColorSettingData)
        Dim ColorSettingRows As ZaiColorSettingData.M_ZaiColorSettingRow() = _
            CType(categoryColorData.M_ZaiColorSetting.Select("ColorKbn=" & CStr(CInt(Category))), ZaiColorSettingData.M_ZaiColorSettingRow())
        ' VB arrays are declared by upper bound, so Length - 1 yields an array of exactly Length
        ' elements. With no matching rows the bound is -1, the array is empty and the loop does
        ' not run.
        Dim ColorCout As Integer = ColorSettingRows.Length - 1
        Dim parentColorData(ColorCout) As ZaiCategoryColorData

        For i As Integer = 0 To ColorCout
            Dim categoryColorRow As ZaiColorSettingData.M_ZaiColorSettingRow = ColorSettingRows(i)
            ' Each element copies KeyWord, Color and ExColor from its row, so the returned array
            ' keeps the row order given by Select.
            parentColorData(i) = New ZaiCategoryColorData(categoryColorRow.KeyWord, categoryColorRow.Color, categoryColorRow.ExColor)
        Next

        Return parentColorData

    End Function

End Class
