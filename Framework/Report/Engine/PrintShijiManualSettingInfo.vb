Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 帳票一覧に登録からでなく画面が直接並べる帳票1件（frmFwkPrintShijiBase.GetReportList に渡す）
    ''' </summary>
    Public Class PrintShijiManualSettingInfo
        ''' <summary>編集クラス名（表面）</summary>
        Public Property ClassNameOmote As String = String.Empty
        ''' <summary>帳票名（一覧に出す名前）</summary>
        Public Property FormName As String = String.Empty
        ''' <summary>帳票グループコード</summary>
        Public Property GroupCode As String = String.Empty
        ''' <summary>提出用の部数を使う場合True</summary>
        Public Property TeishutsuUse As Boolean
        ''' <summary>重面の部数を使う場合True</summary>
        Public Property JumenUse As Boolean
        ''' <summary>その他1（部数）を使う場合True</summary>
        Public Property Etc1Use As Boolean
        ''' <summary>その他2を使う場合True</summary>
        Public Property Etc2Use As Boolean
        ''' <summary>控用の部数を使う場合True</summary>
        Public Property HikaeUse As Boolean
        ''' <summary>事務所控の部数を使う場合True</summary>
        Public Property JimushoHikaeUse As Boolean
    End Class

End Namespace
