' Stand-in written for this project: the consumption-tax filing program's logic (消費税申告, Shz.BusinessLogic{version}.dll),
' which no part holds. This program's 072 and 028 (税額計算書 03-41, 計算方法別比較表 03-71) load it by name and read its
' sheets for the client. The filing program keeps no sheets here, so each comes empty, in the shape 028 fills
' (Shz.DataAccess0 ShzTables): an empty T_ShzBase means "no filing data", and 028 then makes its own first row.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.DataAccess

''' <summary>消費税申告プログラムの財務連携ロジックの代役</summary>
Public Class ShzZaimuLogic

    ''' <summary>一般用（本則課税）のシート（行なし）</summary>
    Public Function GetShzTableIppan(ByVal userContext As UserContextData) As DataSet
        Return ShzTables.Ippan()
    End Function

    ''' <summary>簡易課税用のシート（行なし）</summary>
    Public Function GetShzTableKani(ByVal userContext As UserContextData) As DataSet
        Return ShzTables.Kani()
    End Function

End Class
