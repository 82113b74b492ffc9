' Builds the dataset for the allocation-target report. It reads the project departments once, then
' for each indirect-cost department, ordered by code, it adds one row per related project
' department. A related project department is any project department when the indirect-cost
' department has no parent, otherwise only those sharing its parent. An indirect-cost department
' with no project departments still gets one row with empty project fields. The report title and
' client ID and name come from separate reads.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 配賦先出力表示データ作成クラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.7.0")> Public Class ZaiPjHaifusakiOutputCreateLogic

    Inherits BusinessLogicBase

    'CMメッセージIDの値
    Private Const KbnNameID As Integer = 92

    'プロジェクト部門ソート区分
    Private Const BumonSortKbn As String = "0"
    'プロジェクト部門抽出区分
    Private Const BumonDataKbn As String = "2"
    '共通部門選択区分
    Private Const ProjectKbn As String = "5"
    '共通部門選択区分
    Private Const KansetsuhiKbn As String = "6"

    ''' <summary>
    '''  帳票出力データ作成. 
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiPjHaifusakiOutputResultData

        'プロジェクト基本情報取得（間接費部門）
        Dim pjDac As New ZaiPjBasicInfoResultDac
        ' Loads every department row once; all later filtering is done in memory on this dataset.
        Dim bumonDs As CZaiProjectBumonInfoData = pjDac.SelectProjectBumonInfo(userContext, BumonSortKbn, BumonDataKbn, "", "", "", "", False, Nothing, Nothing, 0)

        '帳票名称取得
        Dim chohyoNameDac As New ZaiProjectChohyoNameDac
        ' The title is taken from row 0, so this read is expected to return at least one row.
        Dim chohyoNameDs As ZaiProjectChohyoNameData = chohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim haifusakiResultData As New ZaiPjHaifusakiOutputResultData

        '帳票タイトル
        haifusakiResultData.Title = chohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameHaifusaki

        '工事指図書出力の為プロパティ追加 2013/03/11
        haifusakiResultData.KomonsakiID = userContext.Komonsaki.KomonsakiID
        ' Copied from the user context rather than read from the database.
        haifusakiResultData.KomonsakiName = userContext.Komonsaki.Name


        ' Only the title string is kept from this dataset, so it can be disposed here.
        chohyoNameDs.Dispose()

        '戻り値表示用データの作成(改行コード)
        Dim HaifusakiData As New CZaiHaifusakiOutputData

        'CM格納クラスのインスタンス
        Dim kbnNameDac As New ZaiKbnNameInfoDac
        'CM
        Dim kbnNameDs As ZaiKbnNameInfoData = kbnNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' Reused for every row built in the loops below.
        Dim haifusakiRow As CZaiHaifusakiOutputData.C_ZaiPjHaifusakiOutputRow

        ' Category 6 marks indirect-cost departments; sorting by BumonCode fixes the report order.
        For Each kanRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In bumonDs.C_ZaiProjectBumonInfo.Select("KyotsuhiBumon = " & KansetsuhiKbn, "BumonCode")

            ' Example: KbnNameID 92 with ProjectHaifuKijunCode "1" gives "KbnNameID = 92 AND
            ' KbnNameItemID = '1'".
            Dim kbnNameRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow() = kbnNameDs.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = {0} AND KbnNameItemID = '{1}'", KbnNameID, kanRow.ProjectHaifuKijunCode))

            Dim pjRows As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow()

            ' A parent ID of 0 means no parent, so every category-5 project department is listed
            ' for it.
            If kanRow.ParentBumonNaibuID = 0 Then
                pjRows = bumonDs.C_ZaiProjectBumonInfo.Select("KyotsuhiBumon = " & ProjectKbn, "BumonCode")
            Else
                ' Otherwise only category-5 departments with the same parent are matched, again
                ' sorted by code.
                pjRows = bumonDs.C_ZaiProjectBumonInfo.Select(String.Format("KyotsuhiBumon = '{0}' AND ParentBumonNaibuID = {1}", ProjectKbn, kanRow.ParentBumonNaibuID), "BumonCode")
            End If

            ' Example: three matching project departments give three rows repeating the same
            ' indirect-cost fields.
            For Each pjRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In pjRows

                ' Rows are created from the output table so they carry its schema before being
                ' added.
                haifusakiRow = HaifusakiData.C_ZaiPjHaifusakiOutput.NewC_ZaiPjHaifusakiOutputRow

                haifusakiRow.KansetsuhiCode = kanRow.BumonCode
                haifusakiRow.KansetsuhiName = kanRow.BumonName
                haifusakiRow.KansetsuhiFurigana = kanRow.Furigana
                ' Uses the first matching name entry, so each allocation code is expected to have
                ' at least one.
                haifusakiRow.HaifuKijun = kbnNameRow(0).KbnNameItemName2
                ' The allocation target shown is the parent of the indirect-cost department, not
                ' of the project department.
                haifusakiRow.HaifusakiCode = kanRow.ParentBumonCode
                haifusakiRow.HaifusakiName = kanRow.ParentBumonName
                haifusakiRow.PjCode = pjRow.BumonCode
                haifusakiRow.PjName = pjRow.BumonName

                HaifusakiData.C_ZaiPjHaifusakiOutput.AddC_ZaiPjHaifusakiOutputRow(haifusakiRow)

            Next

            'KBNに対応する部門がなくても 間接費部門は表示
            If pjRows.Length = 0 Then

                ' Guarantees at least one row per indirect-cost department, so the report lists it
                ' even with no project departments.
                haifusakiRow = HaifusakiData.C_ZaiPjHaifusakiOutput.NewC_ZaiPjHaifusakiOutputRow

                haifusakiRow.KansetsuhiCode = kanRow.BumonCode
                haifusakiRow.KansetsuhiName = kanRow.BumonName
                haifusakiRow.KansetsuhiFurigana = kanRow.Furigana
                haifusakiRow.HaifuKijun = kbnNameRow(0).KbnNameItemName2
                haifusakiRow.HaifusakiCode = kanRow.ParentBumonCode
                haifusakiRow.HaifusakiName = kanRow.ParentBumonName
                haifusakiRow.PjCode = String.Empty
                haifusakiRow.PjName = String.Empty

                HaifusakiData.C_ZaiPjHaifusakiOutput.AddC_ZaiPjHaifusakiOutputRow(haifusakiRow)

            End If

        Next

        '帳票出力チェック
        If HaifusakiData.C_ZaiPjHaifusakiOutput.Rows.Count > 0 Then
            ' Because of that guarantee, the flag is True exactly when at least one category-6
            ' department exists.
            haifusakiResultData.OutputDataFlg = True
        Else
            haifusakiResultData.OutputDataFlg = False
        End If

        ' The result keeps a reference to this dataset, not a copy.
        haifusakiResultData.PjHaifusakiOutputDs = HaifusakiData

        kbnNameDs.Dispose()
        HaifusakiData.Dispose()

        ' Contains the title, client fields, flag and rows.
        Return haifusakiResultData

    End Function
End Class
