''' <summary>
''' 仕訳入力の科目ガイドの表示データの設定
''' </summary>
Public NotInheritable Class ZaiFwSwKamokuGuideData

    Private Sub New()
    End Sub

    ''' <summary>科目ガイドの表示データの絞り込み(ZaiFwImplantGuideKamoku.DispDataFilter)</summary>
    Public Enum DispFilterKbn
        ''' <summary>すべての科目(ガイドの初期値)</summary>
        All = 0
        ''' <summary>帳簿の科目(出納帳の自科目)だけ</summary>
        Chobo = 1
    End Enum

End Class
