' Serves a bulk-replace of journal entries. SelectData returns the client's entries through
' ZaiShiwakeDenpyoDac. IkkatsuChikan sends the before and after criteria to the stored procedure
' UP_ZaiSpSetIkkatsuChikan and reads its result set. GetTannitsuInfoData supplies the typed
' container that this result set is loaded into.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient

''' <summary>
''' 一括置換処理結果DACクラス
''' </summary>
Public Class ZaiSpIkkatsuChikanResultDac
    Inherits ZaiDacBase

#Region "SELECT処理"
    ''' <summary>
    ''' 処理結果 SELECT処理（対象データが存在するかチェック）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>処理結果データ</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiShiwakeDenpyoData
        Dim dataResult As New ZaiShiwakeDenpyoData

        Dim zaiShiwakeDenpyoDac As New ZaiShiwakeDenpyoDac()
        ' The helper runs with no caller connection or transaction and a version argument of 0.
        ' The rows returned are those for the context's office and client.
        dataResult = zaiShiwakeDenpyoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        zaiShiwakeDenpyoDac = Nothing

        Return dataResult

    End Function
#End Region

#Region "UPDATE処理"
    ''' <summary>
    ''' 一括置換処理
    ''' </summary>
    ''' <param name="mode">0:科目 1:自動構成補助科目</param>
    Public Function IkkatsuChikan(ByVal userContext As UserContextData, _
                              ByVal resultData As ZaiSpIkkatsuChikanResultData, _
                              ByVal mode As Integer, _
                              Optional ByVal con As SqlConnection = Nothing, _
                              Optional ByVal trans As SqlTransaction = Nothing, _
                              Optional ByVal dataVersion As Integer = 0) As CZaiTannitsuInfoData
        ' Every value is passed through unchanged, and no field of resultData is checked here. An
        ' empty or Nothing field therefore reaches the procedure as it is.
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@KiKbn", resultData.KiKbn)
        param.Add("@FromTsuki", resultData.FromTsuki)
        param.Add("@ToTsuki", resultData.ToTsuki)
        ' Each Before parameter has a matching After parameter for the same field: month, day,
        ' account, sub-account, department, amount, description, tax class, tax rate and closing
        ' flag.
        param.Add("@BeforeTsuki", resultData.BeforeTsuki)
        param.Add("@BeforeHi", resultData.BeforeHi)
        param.Add("@BeforeKamokuCode", resultData.BeforeKamokuCode)
        param.Add("@BeforeHojoCode", resultData.BeforeHojoCode)
        param.Add("@BeforeBumonCode", resultData.BeforeBumonCode)
        param.Add("@BeforeKingaku", resultData.BeforeKingaku)
        param.Add("@BeforeTekiyo", resultData.BeforeTekiyo)
        param.Add("@BeforeKazeikbn", resultData.BeforeKazeikbn)
        param.Add("@BeforeZeiritsukbn", resultData.BeforeZeiritsukbn)
        param.Add("@BeforeKessankbn", resultData.BeforeKessankbn)
        param.Add("@AfterTsuki", resultData.AfterTsuki)
        param.Add("@AfterHi", resultData.AfterHi)
        param.Add("@AfterKamokuCode", resultData.AfterKamokuCode)
        param.Add("@AfterHojoCode", resultData.AfterHojoCode)
        param.Add("@AfterBumonCode", resultData.AfterBumonCode)
        param.Add("@AfterKingaku", resultData.AfterKingaku)
        param.Add("@AfterTekiyo", resultData.AfterTekiyo)
        param.Add("@AfterKazeikbn", resultData.AfterKazeikbn)
        param.Add("@AfterZeiritsukbn", resultData.AfterZeiritsukbn)
        param.Add("@AfterKessankbn", resultData.AfterKessankbn)
        param.Add("@SerialNumber", resultData.SerialNumber)
        param.Add("@UpdateUserID", userContext.User.UserID)
        ' mode selects the target: 0 means accounts and 1 means automatically built sub-accounts.
        ' It is forwarded without a range check.
        param.Add("@Mode", mode)

        ' ExecSelect is used instead of ExecUpdate, so the procedure's result set is returned. It
        ' is loaded into the dataset built by GetTannitsuInfoData and returned as
        ' CZaiTannitsuInfoData.
        If con Is Nothing Then
            Return MyBase.ExecSelect(CommandType.StoredProcedure, "UP_ZaiSpSetIkkatsuChikan", param, AddressOf GetTannitsuInfoData, dataVersion)
        Else
            ' With a supplied connection, the replacement runs inside the caller's transaction,
            ' and the caller commits or rolls it back.
            Return MyBase.ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiSpSetIkkatsuChikan", param, AddressOf GetTannitsuInfoData, dataVersion)
        End If
    End Function

#End Region

#Region "データセットGET種別定義"
    ''' <summary>
    ''' CZaiTannitsuInfoData用DataTableの設定を行う
    ''' </summary>
    Private Function GetTannitsuInfoData() As DataSet
        Dim dsRet As CZaiTannitsuInfoData

        dsRet = New CZaiTannitsuInfoData
        ' The whole dataset is made case-sensitive, not just one table, so every table in the
        ' procedure result compares strings by exact case.
        dsRet.CaseSensitive = True

        Return dsRet
    End Function

#End Region

End Class
