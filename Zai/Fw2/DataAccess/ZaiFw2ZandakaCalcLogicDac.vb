' Runs two stored procedures that update accounting data for the office and client held in a
' UserContextData. ZandakaCalc passes month ranges and a mode flag to UP_ZaiFw2ZandakaCalc, and
' UpdateShiwakeZeigaku passes a function code to UP_ZaiFwUpdateShiwakeZeigaku. Neither method
' returns a result; both go through ExecUpdate. When a connection and transaction are supplied,
' both join them, so their changes commit or roll back with the caller's.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFw2ZandakaCalcLogicDac
    Inherits Zai.Fw.DataAccess.ZaiDacBase
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' ZaiFwZandakaCalcを実行する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tokiCalcStartTsukisu">期首繰越月数に対応した「期首」計算開始月数</param>
    ''' <param name="tokiCalcEndTsukisu">期首繰越月数に対応した「期首」計算終了月数</param>
    ''' <param name="yokukiCalcStartTsukisu">期首繰越月数に対応した「翌期首」計算開始月数</param>
    ''' <param name="yokukiCalcEndTsukisu">期首繰越月数に対応した「翌期首」計算終了月数</param>
    ''' <param name="tokiBumonStartTsukisu">期首繰越月数に対応した部門からのスタート月数</param>
    ''' <param name="yokukiBumonStartTsukisu">期首繰越月数に対応した部門からのスタート月数</param>
    ''' <param name="modeFlg">期首「0」繰越月「1」月次の再集計「2」部門の再集計「3」をフラグ</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [作成]2013/11/20 INAI_1727
    ''' </history>
    Public Sub ZandakaCalc(ByVal userContext As UserContextData, ByVal tokiCalcStartTsukisu As Integer, ByVal tokiCalcEndTsukisu As Integer, ByVal yokukiCalcStartTsukisu As Integer, ByVal yokukiCalcEndTsukisu As Integer, ByVal tokiBumonStartTsukisu As Integer, ByVal yokukiBumonStartTsukisu As Integer, Optional ByVal modeFlg As Integer = 0, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        ' The office, internal ID, corporate/individual kind and user ID all come from
        ' userContext, so its Komonsaki and User must be set. The six month values and modeFlg are
        ' passed as given, and modeFlg is 0 when omitted.
        Dim parameters As New ParameterCollection
        parameters.Add("@JimushoID", userContext.JimushoID)
        parameters.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        parameters.Add("@TokiCalcStartTsukisu", tokiCalcStartTsukisu)
        parameters.Add("@TokiCalcEndTsukisu", tokiCalcEndTsukisu)
        parameters.Add("@YokukiCalcStartTsukisu", yokukiCalcStartTsukisu)
        parameters.Add("@YokukiCalcEndTsukisu", yokukiCalcEndTsukisu)
        parameters.Add("@TokiBumonStartTsukisu", tokiBumonStartTsukisu)
        parameters.Add("@YokukiBumonStartTsukisu", yokukiBumonStartTsukisu)
        parameters.Add("@HojinKojinKbn", userContext.Komonsaki.Kubun)
        parameters.Add("@UpdateUserID", userContext.User.UserID)
        parameters.Add("@ModeFlg", modeFlg)

        ' Runs as a stored-procedure call. The value ExecUpdate returns is ignored, so this Sub
        ' reports nothing about affected rows.
        If con Is Nothing Then
            MyBase.ExecUpdate(CommandType.StoredProcedure, "UP_ZaiFw2ZandakaCalc", parameters, dataVersion)
        Else
            MyBase.ExecUpdate(con, trans, CommandType.StoredProcedure, "UP_ZaiFw2ZandakaCalc", parameters, dataVersion)
        End If

    End Sub

    ''' <summary>
    ''' 仕訳の税額を更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="actionKinoKbn">更新元の伝票の機能区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' [作成]2014/1/16 INAI_1717
    ''' </history>
    Public Sub UpdateShiwakeZeigaku(ByVal userContext As UserContextData, ByVal actionKinoKbn As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        ' The office, internal ID and user are read from userContext in the same way as in
        ' ZandakaCalc.
        Dim parameters As New ParameterCollection
        parameters.Add("@JimushoID", userContext.JimushoID)
        parameters.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        parameters.Add("@UserID", userContext.User.UserID)
        ' @Mode is always True from this method; only the office, internal ID, user and
        ' actionKinoKbn change between calls.
        parameters.Add("@Mode", True)
        parameters.Add("@ActionKinoKbn", actionKinoKbn)
        ' Same connection rule as ZandakaCalc: with a connection, the procedure runs inside the
        ' caller's transaction, and its return value is again ignored.
        If con Is Nothing Then
            MyBase.ExecUpdate(CommandType.StoredProcedure, "UP_ZaiFwUpdateShiwakeZeigaku", parameters, dataVersion)
        Else
            MyBase.ExecUpdate(con, trans, CommandType.StoredProcedure, "UP_ZaiFwUpdateShiwakeZeigaku", parameters, dataVersion)
        End If

    End Sub

End Class
