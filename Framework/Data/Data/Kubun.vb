Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>決算期の区分（当期・前期・前々期）</summary>
    Public Enum Kessan_Kbn As Integer
        ''' <summary>当期</summary>
        Toki = 1
        ''' <summary>前期</summary>
        Zenki = 2
        ''' <summary>前々期</summary>
        Zenzenki = 3
    End Enum

    ''' <summary>
    ''' 顧問先区分（UserContextData.Komonsaki.Kubun の値）。
    ''' Kubun.Equals(…) で比べられるよう Integer の定数で持つ。
    ''' </summary>
    Public NotInheritable Class KomonsakiKubun

        Private Sub New()
        End Sub

        ''' <summary>財務（法人）</summary>
        Public Const Zaimu As Integer = 0
        ''' <summary>その他の組織ほか</summary>
        Public Const SonotaSoshikiHoka As Integer = 1
        ''' <summary>財団</summary>
        Public Const KomonsakiZaidan As Integer = 2

    End Class

End Namespace
