' Reads and fills the cash-flow copy of the account master, M_ZaiCfKanjoKamoku, for one company
' and client. One method returns the accounts sorted by their character code. Another bulk-copies
' the in-use rows of M_ZaiKanjoKamoku into the CF table, keeping KamokuNaibuID. Because the IDs
' are kept, the CF settings tables can join on that ID. Each method uses the caller's connection
' and transaction when one is passed.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' CFKanjoKamokuDac
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.3.0")> _
Public Class ZaiCfCfKanjoKamokuDac
    Inherits ZaiCFKanjoKamokuDac

    '-=- #その他 ユーザー定義科目 sta

#Region "科目コード順科目テーブル順科目テーブル順科目オーダー　"
    ''' <summary>
    ''' 科目コード順科目テーブル
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoOrderByKamokuChar(ByVal JimushoID As String, _
                                                ByVal NaibuID As Integer, _
                                                Optional ByVal con As SqlConnection = Nothing, _
                                                Optional ByVal trans As SqlTransaction = Nothing, _
                                                Optional ByVal DataVersion As Integer = 0) As DataSet

        '変数の宣言
        Dim sql As New StringBuilder("")
        ' Returns every column of the client's CF accounts, sorted by KamokuCodeChar rather than
        ' by the KamokuCode column. The result is placed in the case-sensitive dataset made by
        ' GetZaiKanjoKamokuSet.
        sql.Append("SELECT * FROM M_ZaiCfKanjoKamoku")
        sql.Append(" Where JimushoID = @JimushoID ")
        sql.Append("AND NaibuID = @NaibuID ")
        sql.Append("ORDER BY KamokuCodeChar")

        '変数格納
        Dim param As New ParameterCollection
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString(), param, AddressOf GetZaiKanjoKamokuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString(), param, AddressOf GetZaiKanjoKamokuSet, DataVersion)
        End If

    End Function
#End Region

#Region "<insert>「科目追加」ワークテーブル作成　"
    ''' <summary>
    ''' 勘定科目テーブルのデータを科目マスター追加テーブルに追加する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <remarks></remarks>
    Public Sub InsertInfoFromKanjoKamoku(ByVal usercontext As UserContextData, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0)

        ' Copies only accounts with ShiyoKbn = 1 for userContext's company and client, keeping
        ' each row's IDs, codes, names and kind flags. KamokuNaibuID stays the same, so settings
        ' whose ShikibetsuKamokuNaibuID points at it can join the copied row. Every copied row
        ' gets the same audit user and time.
        Dim sql As New StringBuilder("")

        sql.Append("INSERT INTO M_ZaiCFKanjoKamoku( JimushoID,")
        sql.Append("								NaibuID,")
        sql.Append("								KamokuNaibuID,")
        sql.Append("								ShiyoKbn,")
        sql.Append("								KamokuCode,")
        sql.Append("								KamokuCodeChar,")
        sql.Append("								HyojiName,")
        sql.Append("								Furigana,")
        sql.Append("								YosoKbn,")
        sql.Append("								KarikashiKbn,")
        sql.Append("								BSPLKbn,")
        sql.Append("								TotalSeifuKbn,")
        sql.Append("								HojoShiyoKbn,")
        sql.Append("								SpaceHojoShiyoKbn,")
        sql.Append("								GuideDispKbn,")
        sql.Append("								ShuyoChangeKbn,")
        sql.Append("                                LastUpdateUserID,")
        sql.Append("                                LastUpdateTime)")
        sql.Append(" SELECT JimushoID,")
        sql.Append("	    NaibuID,")
        sql.Append("	    KamokuNaibuID,")
        sql.Append("        ShiyoKbn,")
        sql.Append("	    KamokuCode,")
        sql.Append("	    KamokuCodeChar,")
        sql.Append("	    HyojiName,")
        sql.Append("	    Furigana,")
        sql.Append("	    YosoKbn,")
        sql.Append("	    KarikashiKbn,")
        sql.Append("	    BSPLKbn,")
        sql.Append("	    TotalSeifuKbn,")
        sql.Append("	    HojoShiyoKbn,")
        sql.Append("	    SpaceHojoShiyoKbn,")
        sql.Append("	    GuideDispKbn,")
        sql.Append("	    ShuyoChangeKbn,")
        sql.Append("        @LastUpdateUserID,")
        sql.Append("        @LastUpdateTime")
        sql.Append(" FROM M_ZaiKanjoKamoku")
        sql.Append(" WHERE jimushoID = @JimushoID AND ")
        sql.Append("       NaibuID = @NaibuID AND")
        sql.Append("       ShiyoKbn = 1")

        Dim param As New ParameterCollection
        param.Add("@JimushoID", usercontext.JimushoID)
        param.Add("@NaibuID", usercontext.Komonsaki.NaibuID)
        ' The application clock is sampled once, so all rows copied by one call share one
        ' LastUpdateTime.
        param.Add("@LastUpdateTime", Now)
        param.Add("@LastUpdateUserID", usercontext.User.UserID)

        If con Is Nothing Then
            Me.ExecInsert(sql.ToString, param, DataVersion)
        Else
            Me.ExecInsert(con, trans, sql.ToString, param, DataVersion)
        End If

    End Sub
#End Region

#Region "勘定科目　"
    ''' <summary>
    ''' Passed as a delegate to ExecSelect to create the dataset it fills. CaseSensitive = True
    ''' makes string filtering and searching on its columns case sensitive.
    ''' </summary>
    Private Function GetZaiKanjoKamokuSet() As DataSet

        Dim result = New ZaiCFKanjoKamokuData
        result.CaseSensitive = True
        Return result

    End Function
#End Region

End Class
