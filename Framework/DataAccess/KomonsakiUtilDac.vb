' Reads rows from M_CmmShokuinInfo for one office whose staff name equals the given tax accountant
' name, for use by client reports.
Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' 顧問先の帳票が使う事務所側の情報を読む。
    ''' </summary>
    Public Class KomonsakiUtilDac
        Inherits DacBase

        ''' <summary>
        ''' 事務所の職員のうち、名前が zeirishiName の税理士の行（ShokuinNumber, ShokuinName, ZeirishiNumber：
        ''' 職員番号の順）。該当がなければ行のないテーブル 0。
        ''' </summary>
        Public Function GetZeirishiInfo(ByVal jimushoID As String, ByVal zeirishiName As String) As DataSet
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            ' A Nothing name is sent as an empty string, and the DataSet is returned as ExecSelect
            ' gives it, without renaming its table.
            params.Add("@ZeirishiName", If(zeirishiName, String.Empty))
            Dim sql As String = "SELECT ShokuinNumber, ShokuinName, ZeirishiNumber FROM M_CmmShokuinInfo" &
                " WHERE JimushoID = @JimushoID AND ShokuinName = @ZeirishiName ORDER BY ShokuinNumber"
            Return ExecSelect(sql, params, CType(Nothing, GetDataSet))
        End Function

    End Class

End Namespace
