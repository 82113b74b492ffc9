Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' Excel出力の帳票定義体（編集クラスが FormOpen で開くブックのひな形）のインターフェイス。
    ''' 帳票部品に定義体の名前のクラスがあれば、エンジンは新しいブックにそのシートと固定の見出しを置く。
    ''' 同じ名前の印刷用の編集クラスも、これを実装して定義体を兼ねる。
    ''' </summary>
    Public Interface ExcelForm

        ''' <summary>新しいブックに定義体のシートと見出しを置く</summary>
        Sub Lay(ByVal book As ExcelCreator.XlsCreator)

    End Interface

End Namespace
