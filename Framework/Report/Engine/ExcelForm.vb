Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' Excel出力の帳票定義体（編集クラスが FormOpen で開くブックのひな形）の基本クラス。
    ''' 帳票部品に定義体の名前のクラスがあれば、エンジンは新しいブックにそのシートと固定の見出しを置く。
    ''' </summary>
    Public MustInherit Class ExcelForm

        ''' <summary>新しいブックに定義体のシートと見出しを置く</summary>
        Public MustOverride Sub Lay(ByVal book As ExcelCreator.XlsCreator)

    End Class

End Namespace
