' Stand-in written for this project: the sheets (tables) of the consumption-tax filing program (消費税申告, Shz), which no
' part holds. Shz.BusinessLogic0.dll hands them empty to this program's 028 (税額計算書 03-41, 計算方法別比較表 03-71), which
' adds their rows and fills them, and Shz.DataAccess0.dll's ShzCalcLogic works them out. Their columns are named as 028
' names them: "Fhyo2_1Kingaku" & line & column (A to F) (& "Kbn"), "IppanKingaku" & line, and the few named ones.
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>消費税申告プログラムのシート（テーブル）の形</summary>
Public NotInheritable Class ShzTables

    Public Const ShzBase As String = "T_ShzBase"

    Private Shared ReadOnly Eda As String() = {"", "_1", "_2"}
    Private Const GyoMax As Integer = 37

    Private Shared ReadOnly MojiretsuNames As String() = {"ShinkokushoKbn", "KoujoZeigakuCalc", "NozeichiAddressInyoMotoKbn", "ShinkokushoYoshikiKbn", "FuhyoYoshikiKbn", "KanpuYoshikiKbn", "Fhyo5_1Keisanshiki37F", "Fhyo5_3Keisanshiki37C"}
    Private Shared ReadOnly HizukeNames As String() = {"FromKazeiKikan", "ToKazeiKikan", "FromChukanShinkokuKikan", "ToChukanShinkokuKikan"}
    Private Shared ReadOnly KingakuNames As String() = {"KazeiUriageRate", "KijunkikanKazeiuriage", "Fhyo2_1MenzeiUriage", "Fhyo2_3MenzeiUriage"}
    Private Shared ReadOnly FlagNames As String() = {"ShinkokushoSofuKbn", "KazeiUriageRateKbn", "Fhyo5_1Keisanshiki37FKbn", "Fhyo5_3Keisanshiki37CKbn", "TokureiMuko", "TokureiYuko", "TokureitekiyoMuko", "TokureitekiyoYuko",
                                                     "TokuKazeiShiireKbn", "YoshikiMessageKbn", "KeigenTokurei5_1Kbn", "KeigenTokurei5_2Kbn", "KeigenTokurei5_3Kbn", "NiwaritokureiKbn"}

    Private Sub New()
    End Sub

    ''' <summary>一般用（本則課税）のシート：T_ShzBase と ZaiShHonsokuCalcData.GetVR051TableNames の表（行なし）</summary>
    Public Shared Function Ippan() As DataSet
        Return Create(ZaiShHonsokuCalcData.GetVR051TableNames())
    End Function

    ''' <summary>簡易課税用のシート：T_ShzBase と ZaiShKanniCalcData.GetVR051TableNames の表（行なし）</summary>
    Public Shared Function Kani() As DataSet
        Return Create(ZaiShKanniCalcData.GetVR051TableNames())
    End Function

    Private Shared Function Create(ByVal tableNames As String()) As DataSet
        Dim ds As New DataSet
        ds.Tables.Add(CreateTable(ShzBase))
        For Each tableName As String In tableNames
            ds.Tables.Add(CreateTable(tableName))
        Next
        Return ds
    End Function

    ''' <summary>表の金額列の名前の頭（"T_ShzVR051Fhyo2_1Ippan" → "Fhyo2_1Kingaku"、申告書 → "IppanKingaku" / "KaniKingaku"）</summary>
    Public Shared Function KingakuPrefix(ByVal tableName As String) As String
        If tableName.EndsWith("ShinkokushoIppan") Then Return "IppanKingaku"
        If tableName.EndsWith("ShinkokushoKani") Then Return "KaniKingaku"
        Dim m As Match = Regex.Match(tableName, "Fhyo(\d+(_\d+)?)")
        If m.Success Then Return "Fhyo" & m.Groups(1).Value & "Kingaku"
        Return Nothing
    End Function

    ''' <summary>表の列：付表x-1 は X・D～F（旧税率分小計・6.24%・7.8%・合計）、x-2 は A～D（旧税率・合計）、x-3 は A～C、付表6 は A・B、申告書は列なし</summary>
    Private Shared Function RetsuOf(ByVal prefix As String) As String()
        If prefix.Contains("_1Kingaku") Then Return {"", "X", "D", "E", "F"}
        If prefix.Contains("_2Kingaku") Then Return {"", "A", "B", "C", "D"}
        If prefix.Contains("_3Kingaku") Then Return {"", "A", "B", "C"}
        If prefix.StartsWith("Fhyo6") Then Return {"", "A", "B"}
        Return {""}
    End Function

    Private Shared Function CreateTable(ByVal tableName As String) As DataTable
        Dim dt As New DataTable(tableName)
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(Date))
        For Each name As String In MojiretsuNames
            dt.Columns.Add(name, GetType(String))
        Next
        For Each name As String In HizukeNames
            dt.Columns.Add(name, GetType(Date))
        Next
        For Each name As String In KingakuNames
            dt.Columns.Add(name, GetType(Decimal))
        Next
        For Each name As String In FlagNames
            dt.Columns.Add(name, GetType(Boolean))
        Next
        For jigyo As Integer = 1 To 6
            For Each name As String In {"KazeiUriage" & jigyo & "Kingaku", "KazeiUriage" & jigyo & "Rate"}
                dt.Columns.Add(name, GetType(Decimal))
                dt.Columns.Add(name & "Kbn", GetType(Boolean))
            Next
        Next
        Dim prefix As String = KingakuPrefix(tableName)
        If prefix IsNot Nothing Then
            For Each r As String In RetsuOf(prefix)
                For gyo As Integer = 1 To GyoMax
                    For Each e As String In If(gyo = 1 OrElse gyo = 5, Eda, {""})
                        Dim name As String = prefix & gyo & e & r
                        dt.Columns.Add(name, GetType(Decimal))
                        dt.Columns.Add(name & "Kbn", GetType(Boolean))
                        If r <> "" AndAlso prefix.StartsWith("Fhyo5_") Then dt.Columns.Add(name & "WariaiKbn", GetType(Boolean))
                    Next
                Next
            Next
        End If
        Return dt
    End Function

End Class
