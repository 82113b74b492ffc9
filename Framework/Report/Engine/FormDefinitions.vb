' Maps form names to (item name, text) pairs, which EngineBase.FormOpen adds as Label items on
' each new page of that form.
Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 帳票定義体の固定項目：定義体に描かれていて編集クラスが書かない見出し。帳票定義体を持たないこのエンジンは、
    ''' フォームを開くときにそのページへ置く。定義体の名前ごとに（項目名, 文字）。
    ''' 部門別業績評価表（ZaiBmGyosekiHyokaOutputEdit）：ロジックが名前なしで作る締めの行 11・12・50
    ''' （087 ZaiBmGyosekiHyokaOutputCreateLogic.4.vb：11 売上原価の要素の合計、12 行6 - 行11、50 販売費及び一般管理費の要素の合計）。
    ''' </summary>
    Friend Module FormDefinitions

        ''' <summary>
        ''' The ordinal comparer means form names must match exactly, including case.
        ''' </summary>
        Private ReadOnly Fixed As New Dictionary(Of String, String(,))(StringComparer.Ordinal) From {
            {"ZaiBmGyosekiHyokaOutputEdit", New String(,) {{"Midashi(11)", "売上原価"}, {"Midashi(12)", "売上総利益"}, {"Midashi(50)", "販売費及び一般管理費"}}}
        }

        ''' <summary>定義体の固定項目（なければ空）</summary>
        Friend Function FixedItems(ByVal formName As String) As String(,)
            Dim items As String(,) = Nothing
            ' Nothing or an unknown name returns a new array with 0 rows and 2 columns, so callers
            ' can loop on GetLength(0) without a null check.
            If formName Is Nothing OrElse Not Fixed.TryGetValue(formName, items) Then
                Return New String(-1, 1) {}
            End If
            Return items
        End Function

    End Module

End Namespace
