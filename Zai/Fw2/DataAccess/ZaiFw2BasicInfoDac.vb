' Writes the journal-entry settings of one office record back to M_ZaiBasicInfo through the
' inherited ExecUpdate helper. UpdateInfoFw2ShiwakeSetteiInfo reads only the first row of the data
' passed in, binds that row's key and three setting columns as parameters, and runs the update.
' The update runs either on a connection the base class manages or on the caller's connection and
' transaction.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


Imports Jalnorex.Ixvorio.Zai.Fw.Bl
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Enum

''' <summary>
''' 事務所基本設定情報_Fw2用DAC
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiFw2BasicInfoDac
    Inherits ZaiBasicInfoDac

    ''' <summary>
    ''' 内部消費税基本設定情報_Fw2の更新情報をデータベース(M_ZaiBasicInfo)に反映する
    ''' </summary>      
    ''' <param name="basicInfo">更新対象のデータ</param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <param name="userID"></param>
    ''' <remarks>
    ''' </remarks>
    Public Function UpdateInfoFw2ShiwakeSetteiInfo _
            (ByVal basicInfo As ZaiBasicInfoData, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal userID As String = "") As Integer

        ' When basicInfo is Nothing or its M_ZaiBasicInfo table has no rows, the function returns
        ' 0 at once and no SQL is sent.
        If basicInfo Is Nothing OrElse 0 = basicInfo.M_ZaiBasicInfo.Count Then
            Return 0
        End If

        Dim UpParams As New ParameterCollection()
        ' Only row 0 is read, and any further rows in M_ZaiBasicInfo are ignored. JimushoID and
        ' NaibuID form the WHERE key, and the other three values are the columns written.
        UpParams.Add("@JimushoID", basicInfo.M_ZaiBasicInfo(0).JimushoID)
        UpParams.Add("@NaibuID", basicInfo.M_ZaiBasicInfo(0).NaibuID)
        UpParams.Add("@ShiwakeInputStyleKbn", basicInfo.M_ZaiBasicInfo(0).ShiwakeInputStyleKbn)
        UpParams.Add("@ZeiGakuShiwakeAutoKbn", basicInfo.M_ZaiBasicInfo(0).ZeiGakuShiwakeAutoKbn)
        UpParams.Add("@TsukijiKbn", basicInfo.M_ZaiBasicInfo(0).TsukijiKbn)

        ' The statement changes every row that matches the office and internal ID pair, and all
        ' other columns of M_ZaiBasicInfo keep their values.
        Const updSql As String = " UPDATE M_ZaiBasicInfo " & _
                                 " SET " & _
                                 "  ShiwakeInputStyleKbn = @ShiwakeInputStyleKbn , " & _
                                 "  ZeiGakuShiwakeAutoKbn = @ZeiGakuShiwakeAutoKbn , " & _
                                 "  TsukijiKbn = @TsukijiKbn " & _
                                 " WHERE  " & _
                                 "  JimushoID = @JimushoID AND  " & _
                                 "  NaibuID = @NaibuID "

        ' When no connection is given, the base overload without con is used; otherwise con and
        ' trans are handed on. DataVersion is forwarded unchanged on both paths.
        If con Is Nothing Then
            Return MyBase.ExecUpdate(updSql, UpParams, DataVersion)
        End If

        Return MyBase.ExecUpdate(con, trans, updSql, UpParams, DataVersion)

    End Function

End Class
