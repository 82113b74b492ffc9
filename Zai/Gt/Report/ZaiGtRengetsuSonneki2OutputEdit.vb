' Only the unit text in the inherited period header changes, to 千円; the layout, captions and data
' binding all come from ZaiGtRengetsuSonnekiOutputEdit.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 連続月の損益計算書（千円単位）の1ページ分の帳票。ZaiGtRengetsuSonnekiOutputEditControl が金額単位
''' KingakuTanni 1 のときに HairetsuNumber 番目のヘッダと明細を渡す。円単位の帳票と同じ並びで、単位の見出しだけが違う。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtRengetsuSonneki2OutputEdit
    Inherits ZaiGtRengetsuSonnekiOutputEdit

    Protected Overrides ReadOnly Property TanniText As String
        Get
            Return "千円"
        End Get
    End Property

End Class
