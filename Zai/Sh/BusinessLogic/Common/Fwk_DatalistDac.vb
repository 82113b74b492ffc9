' The data-list DAC of the shared Common2 module (which this project does not ship), as
' ZaiShKentouInputBusinessLogic.IsShzJigyoKazeiRecordAri calls it: counts a table's rows for
' the signed-in office and client. Written from its caller.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Namespace Global.Jalnorex.Ixvorio.Common2.DataAccess

    Public Class Fwk_DatalistDac
        Inherits DacBase

        ''' <summary>
        ''' 指定テーブルの、ログイン中の事務所・顧問先(JimushoID, NaibuID)のレコード件数を返す
        ''' </summary>
        ''' <param name="tableName">テーブル名（英数字と _ のみ）</param>
        ''' <param name="userContext">認証情報</param>
        Public Function GetRecordCount(ByVal tableName As String, ByVal userContext As UserContextData) As Integer
            If Not System.Text.RegularExpressions.Regex.IsMatch(tableName, "^[A-Za-z0-9_]+$") Then
                Throw New ArgumentException("tableName")
            End If
            Dim params As New ParameterCollection
            params.Add("@JimushoID", userContext.JimushoID)
            params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            Dim sql As String = "SELECT COUNT(*) FROM " & tableName & " WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID"
            Return CInt(ExecScalar(sql, params))
        End Function

    End Class

End Namespace
