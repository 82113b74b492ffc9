' Reads client rows from M_CmmKomonsakiInfo, either by NaibuID or by client code and subsystem,
' and reads the corporate ID from M_FwkKomonsakiValue. The two M_CmmKomonsakiInfo queries share
' one column list, so their tables have the same shape. Both take an optional connection and
' transaction that go straight to ExecSelect, which lets a caller read inside its own transaction.
Imports System.Data.SqlClient

Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' 顧問先の内部ID（年度・サブシステムごとのデータ）と顧問先の値を読む。
    ''' 内部ID ごとの顧問先・年度は M_CmmKomonsakiInfo、法人ID は M_FwkKomonsakiValue。
    ''' </summary>
    Public Class FwkKomonsakiDac
        Inherits DacBase

        ''' <summary>顧問先・年度の列</summary>
        Private Const KomonsakiColumns As String = "JimushoID, NaibuID, KomonsakiID, KomonsakiName, SubSystemID, FromJigyoNendo, ToJigyoNendo, ShimebiMonth, ShimebiDay"

        ''' <summary>内部ID の顧問先・年度（1 行、なければ空のテーブル）</summary>
        Public Function SelectByNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As DataTable
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)
            Dim sql As String = "SELECT " & KomonsakiColumns & " FROM M_CmmKomonsakiInfo WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID"
            ' Only the first result table is returned; an unknown NaibuID gives it no rows.
            Return ExecSelect(con, trans, sql, params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

        ''' <summary>顧問先コードとサブシステムの全年度（内部ID の昇順）</summary>
        Public Function SelectByKomonsakiID(ByVal jimushoID As String, ByVal komonsakiID As String, ByVal subSystemID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As DataTable
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@KomonsakiID", komonsakiID)
            params.Add("@SubSystemID", subSystemID)
            Dim sql As String = "SELECT " & KomonsakiColumns & " FROM M_CmmKomonsakiInfo WHERE JimushoID = @JimushoID AND KomonsakiID = @KomonsakiID AND SubSystemID = @SubSystemID ORDER BY NaibuID"
            Return ExecSelect(con, trans, sql, params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

        ''' <summary>顧問先コードの値（法人ID）。テーブル KomonsakiValue：KomonsakiID, CorporateID</summary>
        Public Function SelectKomonsakiValue(ByVal jimushoID As String, ByVal komonsakiID As String) As DataSet
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@KomonsakiID", komonsakiID)
            Dim sql As String = "SELECT KomonsakiID, CorporateID FROM M_FwkKomonsakiValue WHERE JimushoID = @JimushoID AND KomonsakiID = @KomonsakiID"
            ' This query runs without a caller connection or transaction.
            Dim ds As DataSet = ExecSelect(sql, params, CType(Nothing, GetDataSet))
            ' The table is renamed so callers can reach it by the name KomonsakiValue.
            ds.Tables(0).TableName = "KomonsakiValue"
            Return ds
        End Function

    End Class

End Namespace
