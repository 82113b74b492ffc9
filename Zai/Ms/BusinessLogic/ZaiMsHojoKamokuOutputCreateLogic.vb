' Gathers the data for the sub-account list report. It joins sub-account rows for the account code
' range kamokuCodeFrom to kamokuCodeTo, sets a flag telling whether any row was found, and reads
' the output style of the logged-in user's client. All of these are placed on one result object
' for the caller.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 補助科目一覧表の帳票作成処理を行う
''' </summary>
''' <remarks>補助科目一覧表の帳票作成処理を行う
''' </remarks>
<ClassVersionAttribute("11.1.0")>
Public Class ZaiMsHojoKamokuOutputCreateLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' 補助科目一覧表の帳票データの作成処理を行う
    ''' </summary>
    ''' <param name="userContext">ログインユーザーの情報</param>
    ''' <param name="kamokuCodeFrom">科目コード ～自</param>
    ''' <param name="kamokuCodeTo">科目コード ～至</param>
    ''' <returns>帳票作成処理結果データ</returns>
    ''' <remarks>補助科目一覧表の帳票データの作成処理を行う</remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kamokuCodeFrom As String, ByVal kamokuCodeTo As String) As ZaiMsHojoKamokuOutputResultData
        Dim kamokuOutputDac As ZaiFw2HojoKamokuDac '補助科目一覧表のデータアクセスオブジェクト
        Dim resultData As New ZaiMsHojoKamokuOutputResultData()

        '補助科目データ取得
        kamokuOutputDac = New ZaiFw2HojoKamokuDac
        ' The data access result is cast to the report's typed dataset, so the call must return
        ' that type or the cast throws.
        resultData.HojoKamokuOutputDs = CType( _
                                         kamokuOutputDac.SelectInfoFw2HojoKamokuOutputJoin(userContext, kamokuCodeFrom, _
                                                                                                kamokuCodeTo, Nothing, Nothing, 0) _
                                         , CZaiHojoKamokuOutputData)

        ' OutputDataFlg is False only when the join returned no rows at all.
        If resultData.HojoKamokuOutputDs.C_ZaiHojoKamokuOutput.Count = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If

        ''出力スタイル情報取得
        Dim styleDac As New ZaiOutputStyleDac
        ' Style settings are read whether or not any rows were found, so OutputStyleDs is always
        ' assigned.
        Dim styleDs As ZaiOutputStyleData = styleDac.SelectInfo( _
                                            userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, _
                                            Nothing, Nothing, 0)
        resultData.OutputStyleDs = styleDs

        Return resultData
    End Function

End Class
