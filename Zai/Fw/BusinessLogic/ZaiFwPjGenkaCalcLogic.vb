' Reads and updates the per-project cost calculation category stored in the basic info record, and
' runs the calculation and its two checks through ZaiFwPjCalcDac. SetProjectCalcKbn and
' GetProjectCalcInfo both load the basic info for the current office and client and work only on
' its first row. The first writes back a month count derived from the journal entry start month;
' the second copies two fields into a fresh result object. The calculation and check methods each
' create their own data-access object and pass the user context straight through.
' CheckHaifugakuSagaku turns the first result row into an error flag, a department code and an
' "other N items" suffix.
Imports System.Resources
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 案件別原価計算　ビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.7.2")> _
Public Class ZaiFwPjGenkaCalcLogic
    Inherits BusinessLogicBase

#Region " 案件別原価計算区分情報設定 "
    ''' <summary>
    ''' 案件別原価計算区分情報設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Public Sub SetProjectCalcKbn(ByVal userContext As UserContextData)

        Dim basicInfoData As ZaiBasicInfoData
        Dim basicInfoDac As New ZaiBasicInfoDac

        ' 基本情報データ取得
        basicInfoData = CType(basicInfoDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        ' With no basic info row there is nothing to update, so the method returns without
        ' writing.
        If basicInfoData.M_ZaiBasicInfo.Rows.Count = 0 Then
            Exit Sub
        End If

        ' ShiwakeInputKaishiTsuki is converted to a month count with CalcKbn.Jissu and stored as
        ' ProjectCalcKbn. Only row 0 is changed before the whole data set is passed to UpdateInfo.
        Dim TsukisuCalcLogic As New ZaiFwTsukisuCalcLogic

        basicInfoData.M_ZaiBasicInfo(0).ProjectCalcKbn = _
                    TsukisuCalcLogic.ConvertTsukiToTsukisu(userContext, CalcKbn.Jissu, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki) ' 仕訳入力開始月数

        ' 更新
        basicInfoDac.UpdateInfo(basicInfoData, Nothing, Nothing, 0, "")
    End Sub
#End Region

#Region " 案件別原価計算情報取得 "
    ''' <summary>
    ''' 案件別原価計算情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Public Function GetProjectCalcInfo(ByVal userContext As UserContextData) _
                    As ZaiFwPjGenkaCalcInfoData
        Dim basicInfoData As ZaiBasicInfoData
        Dim basicInfoDac As New ZaiBasicInfoDac

        ' 基本情報データ取得
        basicInfoData = CType(basicInfoDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        ' 取得した基本情報から、案件別原価計算情報セット                                            
        Dim projectCalcInfo As New ZaiFwPjGenkaCalcInfoData

        ' When no basic info row exists, the returned object keeps its default field values and is
        ' never Nothing.
        If basicInfoData.M_ZaiBasicInfo.Rows.Count > 0 Then
            projectCalcInfo.ProjectCalcKbn = basicInfoData.M_ZaiBasicInfo(0).ProjectCalcKbn  ' 案件別原価計算区分
            projectCalcInfo.ProjectCalcHoho = basicInfoData.M_ZaiBasicInfo(0).ProjectCalcHoho   ' 案件別原価計算方法

        End If

        Return projectCalcInfo
    End Function
#End Region

#Region " 案件別原価計算処理 "
    ''' <summary>
    ''' 案件別原価計算処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Public Sub ProjectGenkaCalc(ByVal userContext As UserContextData)
        ' The whole calculation is delegated to the data-access object with the user context. This
        ' method returns nothing itself.
        Dim projectCalcDac As New ZaiFwPjCalcDac
        projectCalcDac.ProjectCalc(userContext, Nothing, Nothing, 0)
    End Sub
#End Region

#Region " 工程・案件間で配賦額差額チェック処理 "
    ''' <summary>
    ''' 工程・案件間で配賦額差額チェック
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>配賦額差額チェック結果</returns>
    ''' <remarks></remarks>
    Public Function CheckHaifugakuSagaku(ByVal userContext As UserContextData) _
                    As ZaiFwPjCheckHaifugakuSagakuData
        Dim returnData As New ZaiFwPjCheckHaifugakuSagakuData
        Dim checkData As CZaiCheckHaifugakuSagakuData
        Dim projectCalcDac As New ZaiFwPjCalcDac
        ' 工程・案件間配賦差額チェック処理
        checkData = _
                projectCalcDac.CheckHaifugakuSagaku(userContext, Nothing, Nothing, 0)
        ' No rows means no difference between the process and project allocation amounts. The
        ' error flag is False and both strings are empty.
        If checkData.C_ZaiCheckHaifugakuSagaku.Rows.Count = 0 Then
            ' 処理結果
            returnData.ErrorFlg = False '  1.エラーフラグ False（エラーではない）
            returnData.BumonCode = String.Empty '  2.部門コード(〇〇部)の〇〇(結果が発生されない場合は、ブランク)
            returnData.OtherCountChar = String.Empty '  3.他件数文字列(0件の場合は、ブランク)

        Else
            ' Only the first row is read. Its BumonCode names the department shown in the message,
            ' and OtherCount gives how many further differences exist.
            Dim cZaiCheckHaifugakuSagakuRow = checkData.C_ZaiCheckHaifugakuSagaku(0)
            ' With no further differences, only the department is reported and the suffix stays
            ' empty.
            If cZaiCheckHaifugakuSagakuRow.OtherCount = 0 Then
                ' 処理結果
                returnData.ErrorFlg = True ' 1.エラーフラグ True（「～の配賦額と案件で計算した配賦額に差異があります。」を表示する）
                returnData.BumonCode = cZaiCheckHaifugakuSagakuRow.BumonCode '  2.部門コード(〇〇部)の〇〇(結果が発生されない場合は、ブランク)
                returnData.OtherCountChar = String.Empty '  3.他件数文字列(0件の場合は、ブランク)

            Else
                ' 処理結果
                returnData.ErrorFlg = True ' 1.エラーフラグ True（「～の配賦額と案件で計算した配賦額に差異があります。」を表示する）
                returnData.BumonCode = cZaiCheckHaifugakuSagakuRow.BumonCode '  2.部門コード(〇〇部)の〇〇(結果が発生されない場合は、ブランク)
                ' The format "#,0" adds thousands separators. For example, OtherCount 1234 gives
                ' "、他1,234件", which is shown after the department code.
                returnData.OtherCountChar = String.Format("、他{0:#,0}件", cZaiCheckHaifugakuSagakuRow.OtherCount) '  3.他件数文字列(0件の場合は、ブランク)

            End If
        End If

        Return returnData
    End Function
#End Region

#Region " 案件別原価計算関節費チェック処理 "
    ''' <summary>
    ''' 案件別原価計算関節費チェック処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>関節費チェック結果</returns>
    ''' <remarks></remarks>
    Public Function CheckKansetsuhi(ByVal userContext As UserContextData) _
                    As CZaiCheckKansetsuhiData
        ' The indirect-cost check result is returned as the data-access object produces it, with
        ' no interpretation here.
        Dim projectCalcDac As New ZaiFwPjCalcDac
        ' 案件別原価計算関節費チェック処理
        Return projectCalcDac.CheckKansetsuhi(userContext, Nothing, Nothing, 0)
    End Function
#End Region

End Class
