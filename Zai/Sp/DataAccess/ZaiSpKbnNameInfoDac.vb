' Looks up the display name of the account system currently set for one office and client. It
' joins the name-item table to that client's basic-info row and returns the first name column as a
' string.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' 区分ネーム情報を取得するDacクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.0", "", "")>
Public Class ZaiSpKbnNameInfoDac
    Inherits ZaiKbnNameInfoDac


    ''' <summary>
    ''' 科目体系名称を取得する
    ''' </summary>
    ''' <param name="jimushoID">自治体ID</param> 
    ''' <param name="naibuID">団体内部ID</param> 
    ''' <param name="con">トランザクション利用の場合、接続中のSQL Serverへの接続オブジェクトを指定します</param> 
    ''' <param name="trans">トランザクション利用の場合、SQL Serverトランザクションオブジェクトを指定します</param> 
    ''' <param name="dataVersion">データバージョンを指定します</param> 
    ''' <remarks></remarks>  
    Public Function GetKamokuTaikeiName(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0) As String

        Dim paramList As New DacBase.ParameterCollection()
        Dim sql As New StringBuilder

        sql.Append("SELECT ")
        sql.Append("    KbnNameItemName1 ")
        sql.Append("FROM ")
        sql.Append("    M_ZaiKbnNameInfo as KbnInfo ")
        '現在の科目体系の名称を取得する
        sql.Append("INNER JOIN M_ZaiBasicInfo AS BasicInfo ON ")
        sql.Append("    BasicInfo.JimushoID = KbnInfo.JimushoID AND ")
        sql.Append("    BasicInfo.JimushoID = @JimushoID AND ")
        sql.Append("    BasicInfo.NaibuID = @NaibuID AND ")
        ' Each KamokuTaikeiID selects one name category: 0 maps to KbnNameID 65, 1 to 66, and so
        ' on up to 4 mapping to 69. Any KamokuTaikeiID outside 0 to 4 matches no category, and the
        ' query returns no row.
        sql.Append("    ((BasicInfo.KamokuTaikeiID = 0 AND KbnInfo.KbnNameID = 65) OR ")
        sql.Append("    (BasicInfo.KamokuTaikeiID = 1 AND KbnInfo.KbnNameID = 66) OR ")
        sql.Append("    (BasicInfo.KamokuTaikeiID = 2 AND KbnInfo.KbnNameID = 67) OR ")
        sql.Append("    (BasicInfo.KamokuTaikeiID = 3 AND KbnInfo.KbnNameID = 68) OR ")
        sql.Append("    (BasicInfo.KamokuTaikeiID = 4 AND KbnInfo.KbnNameID = 69)) AND ")
        ' Within that category, KamokuTaikeiSubID picks the item. For example, KamokuTaikeiID 2
        ' with KamokuTaikeiSubID 3 returns KbnNameItemName1 of the row with KbnNameID 67 and
        ' KbnNameItemID 3.
        sql.Append("    BasicInfo.KamokuTaikeiSubID = KbnInfo.KbnNameItemID ")


        paramList.Add("@JimushoID", jimushoID)
        paramList.Add("@NaibuID", naibuID)


        ' Convert.ToString turns a Nothing or DBNull scalar into an empty string, so a missing
        ' name comes back as "" rather than Nothing. The con branch runs the same query inside the
        ' caller's transaction.
        If con Is Nothing Then
            Return Convert.ToString(ExecScalar(sql.ToString, _
                                               paramList, _
                                                dataVersion))
        Else
            Return Convert.ToString(ExecScalar(con, _
                                               trans, _
                                               sql.ToString, _
                                               paramList, _
                                               dataVersion))
        End If

    End Function


End Class
