' Same layout and data as the yen report; only TanniText changes, to 千円, so the unit shown in the
' period line changes.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 部門別連続損益計算書（千円単位）の1部門分の帳票。ZaiBmRengetsuOutputEditControl が Tanni 0 以外のときに
''' HairetsuNumber 番目のヘッダと明細を渡す。円単位の帳票と同じ並びで、単位の見出しだけが違う。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmRengetsu2OutputEdit
    Inherits ZaiBmRengetsuOutputEdit

    Protected Overrides ReadOnly Property TanniText As String
        Get
            Return "千円"
        End Get
    End Property

End Class
