Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' プレビューのページ一覧の1項目（見出しと、その項目が始まるページ。0はページを持たない見出し）
    ''' </summary>
    Public Class PageTreeData
        ''' <summary>一覧に出す文字</summary>
        Public Property Text As String = String.Empty
        ''' <summary>ページ（1始まり、0は見出しだけ）</summary>
        Public Property Page As Integer
        ''' <summary>下の項目</summary>
        Public ReadOnly Property Node As New List(Of PageTreeData)()
    End Class

End Namespace
