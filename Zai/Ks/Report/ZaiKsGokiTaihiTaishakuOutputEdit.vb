' Prints the five-period balance sheet by reusing the income statement's columns and month
' grouping, changing only the title and the period text, which here is the submission date.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 五期対比貸借対照表の帳票。006 frmZaiKsGokiTaihiTaishakuOutput（と 038 frmZaiGtYoyakuRenzokuOutput）が
''' ZaiKsGokiTaihiOutputResultData を渡す。五期の金額の列の見出しはヘッダの各期の年と見出し。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiKsGokiTaihiTaishakuOutputEdit
    Inherits ZaiKsGokiTaihiSonnekiOutputEdit

    Public Sub New()
        MyBase.New()
        ' This runs after the base constructor, so this title replaces the income statement's
        ' title.
        SetTitle("五期対比貸借対照表")
    End Sub

    ''' <summary>ヘッダの期間（貸借対照表は提出日）。</summary>
    Protected Overrides Function KikanText(ByVal header As DataRow) As String
        Return WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki"), header("TeishutsuNichi"))
    End Function

End Class
