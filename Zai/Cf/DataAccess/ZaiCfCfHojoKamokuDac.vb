' Copies sub-account master rows of one office and client into the CF sub-account table with a
' single INSERT ... SELECT run inside the database. InsertInfoFromHojoKamoku takes the office ID
' and the client's internal ID from the user context and stamps each copied row with the current
' user and time. It runs through the inherited ExecInsert, either without a connection or on the
' caller's connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' 財務用補助科目マスタデータアクセスクラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfCfHojoKamokuDac
    Inherits ZaiCFHojoKamokuDac

#Region " Insert系処理 "

    ''' <summary>
    ''' 財務用補助科目マスタに補助科目マスタの情報をコピーします。
    ''' </summary>
    ''' <param name="usercontext">INSERTするユーザーコンテキスト</param>
    ''' <param name="con">データベース接続オブジェクト</param>
    ''' <param name="trans">トランザクション管理オブジェクト</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Sub InsertInfoFromHojoKamoku(ByVal usercontext As UserContextData, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing)

        Dim sql As New StringBuilder("")
        Dim param As DacBase.ParameterCollection

        'SQL文の生成
        sql.Append("INSERT INTO M_ZaiCFHojoKamoku(JimushoID,")
        sql.Append("                              NaibuID,")
        sql.Append("                              KamokuNaibuID,")
        sql.Append("                              HojoNaibuID,")
        sql.Append("                              HojoCode,")
        sql.Append("                              HyojiName,")
        sql.Append("                              Furigana,")
        sql.Append("                              LastUpdateUserID,")
        sql.Append("                              LastUpdateTime)")
        sql.Append(" SELECT HJ.JimushoID,")
        sql.Append("        HJ.NaibuID,")
        sql.Append("        HJ.KamokuNaibuID,")
        sql.Append("        HJ.HojoNaibuID,")
        sql.Append("        HJ.HojoCode,")
        sql.Append("        HJ.HyojiName,")
        sql.Append("        HJ.Furigana,")
        ' The last-update columns are not copied from the source rows; every inserted row gets the
        ' caller's user ID and this call's timestamp instead.
        sql.Append("        @LastUpdateUserID,")
        sql.Append("        @LastUpdateTime")
        ' Although written as a LEFT OUTER JOIN, the WHERE conditions on KK columns drop any
        ' sub-account without a matching account row.
        sql.Append(" FROM M_ZaiHojoKamoku HJ LEFT OUTER JOIN M_ZaiKanjoKamoku KK")
        sql.Append(" ON KK.JimushoID = HJ.JimushoID ")
        sql.Append(" AND KK.NaibuID = HJ.NaibuID ")
        sql.Append(" AND KK.KamokuNaibuID = HJ.KamokuNaibuID ")
        ' Because the join equates KK and HJ on office and client, filtering KK here also limits
        ' the copied HJ rows to this office and client.
        sql.Append(" WHERE KK.JimushoID = @JimushoID")
        sql.Append(" AND KK.NaibuID = @NaibuID")
        ' Only sub-accounts under an account with ShiyoKbn = 1 and HojoShiyoKbn = 1 are copied;
        ' all others are skipped.
        sql.Append(" AND KK.ShiyoKbn = 1 ")
        sql.Append(" AND KK.HojoShiyoKbn = 1 ")

        'パラメータコレクションに格納
        param = New DacBase.ParameterCollection
        param.Add("@JimushoID", usercontext.JimushoID)
        param.Add("@NaibuID", usercontext.Komonsaki.NaibuID)
        ' Now is read once, so all rows from one call share a LastUpdateTime, e.g. copying 30
        ' sub-accounts gives 30 rows with one identical timestamp.
        param.Add("@LastUpdateTime", Now)
        param.Add("@LastUpdateUserID", usercontext.User.UserID)

        'SQL実行
        If con Is Nothing Then
            Me.ExecInsert(sql.ToString(), param, DataVersion)
        Else
            ' Passing the caller's trans lets this copy commit or roll back together with the
            ' caller's other work on that connection.
            Me.ExecInsert(con, trans, sql.ToString(), param, DataVersion)
        End If

    End Sub

#End Region
End Class
