' Runs the stored procedure UP_ZaiSpHonshitenMerge with the caller's office, client and user, plus
' the period and option flags. Nothing is read back, because the ExecUpdate result is discarded.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Honshiten is the only member here. It works directly on ZaiDacBase, and all of its logic lives
''' in the stored procedure.
''' </summary>
<ClassVersionAttribute("1.4.0")>Public Class ZaiSpHonshitenLogicDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 本支店合算処理をおこなう
    ''' </summary>
    ''' <remarks>SP</remarks>
    Public Sub Honshiten(ByVal userContext As UserContextData, _
                                 ByVal kiKbn As Integer, _
                                 ByVal fromMonth As Integer, _
                                 ByVal toMonth As Integer, _
                                 ByVal zenkiIzenZandakaKbn As Boolean, _
                                 ByVal naibuTorihikiKbn As Boolean, _
                                 ByVal mergeNaibuID As String, _
                                 ByVal isDenpyoNoReset As Boolean, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal dataVersion As Integer = 0)
        Dim param As New ParameterCollection

        'パラメータ設定
        param.Add("@JimushoID", userContext.JimushoID)
        ' The client and user come from userContext. A Komonsaki or User that is Nothing therefore
        ' fails with NullReferenceException before the procedure is called.
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@UserID", userContext.User.UserID)
        param.Add("@KiKbn", kiKbn)
        param.Add("@FromMonth", fromMonth)
        param.Add("@ToMonth", toMonth)
        param.Add("@ZenkiIzenZandakaKbn", zenkiIzenZandakaKbn)
        param.Add("@NaibuTorihikiKbn", naibuTorihikiKbn)
        ' mergeNaibuID is sent as a String, while NaibuID comes from the context.
        param.Add("@MergeNaibuID", mergeNaibuID)
        param.Add("@IsDenpyoNoReset", isDenpyoNoReset)

        ' A supplied connection makes the procedure join the caller's transaction. Without one, it
        ' goes through the base overload that takes no connection.
        If con Is Nothing Then
            MyBase.ExecUpdate(CommandType.StoredProcedure, "UP_ZaiSpHonshitenMerge", param, dataVersion)
        Else
            MyBase.ExecUpdate(con, trans, CommandType.StoredProcedure, "UP_ZaiSpHonshitenMerge", param, dataVersion)
        End If
    End Sub

End Class
