' Lists the sales accounts for the user's JimushoID and NaibuID. Each M_ZaiShohinUriageKamoku row
' is joined to the M_ZaiKanjoKamoku row with the same JimushoID, NaibuID and account internal ID.
' Only accounts with ShiyoKbn '1' are kept, the rows are ordered by KamokuCodeChar, and the
' columns are aliased with ShohinUriage prefixes. The rows are filled into a
' CZaiShohinUriageKamokuData created by a factory.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 財務会計：M_ZaiKanjoKamoku用データアクセスクラス
''' </summary>
<ClassVersion("1.3.0")>
Public Class ZaiSwShohinUriageKamokuDac
Inherits ZaiDacBase


Public Function SelectInfoToShohinUriageKamoku(ByVal userContext As UserContextData) As CZaiShohinUriageKamokuData
Dim paramColl As ParameterCollection

Dim dataSet As CZaiShohinUriageKamokuData = Nothing

Dim sql As New StringBuilder

sql.Append("SELECT ")
' The aliases give the result columns names different from the M_ZaiKanjoKamoku column names.
sql.Append("    B.KamokuNaibuID AS ShohinUriageKamokuNaibuID,")
sql.Append("    B.KamokuCode AS ShohinUriageKamokuCode,")
sql.Append("    B.KamokuCodeChar AS ShohinUriageKamokuCodeChar,")
sql.Append("    B.HyojiName AS ShohinUriageHyojiName ")
sql.Append("FROM ")
sql.Append("    M_ZaiShohinUriageKamoku A,")
sql.Append("    M_ZaiKanjoKamoku B ")
sql.Append("WHERE ")
sql.Append("    A.JimushoID = B.JimushoID ")
sql.Append("AND A.NaibuID = B.NaibuID ")
' The join uses all three keys, so an account of another office or tenant with the same internal
' ID is never matched.
sql.Append("AND A.ShohinUriageKamokuNaibuID = B.KamokuNaibuID ")
sql.Append("AND A.JimushoID = @jimushoID ")
sql.Append("AND A.NaibuID = @naibuID ")
' Linked accounts whose ShiyoKbn is not '1' are dropped, even when a link row exists.
sql.Append("AND B.ShiyoKbn = '1' ")
sql.Append("ORDER BY B.KamokuCodeChar ")

        paramColl = New ParameterCollection
        paramColl.Add("@jimushoID", userContext.JimushoID)
        paramColl.Add("@naibuID", userContext.Komonsaki.NaibuID)

        ' The cast holds because the factory below creates the CZaiShohinUriageKamokuData that is
        ' filled.
        dataSet = CType( _
                        ExecSelect(sql.ToString, _
                        paramColl, _
                        AddressOf GetCZaiShohinUriageKamokuDataSet) _
                        , CZaiShohinUriageKamokuData)

        Return dataSet
    End Function

Private Function GetCZaiShohinUriageKamokuDataSet() As DataSet
Dim dataSet As New CZaiShohinUriageKamokuData

' String comparisons in Select, filtering and sorting on C_ZaiShohinUriageKamoku become
' case-sensitive.
dataSet.C_ZaiShohinUriageKamoku.CaseSensitive = True

Return dataSet
End Function

End Class
