Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 帳票1件分の出力情報（編集クラス名と帳票データ）
    ''' </summary>
    Public Class OutputInfoItem

        ''' <summary>編集クラス名（帳票クラスの名前）</summary>
        Public Property ClassName As String = String.Empty
        ''' <summary>編集クラスに渡す帳票データ</summary>
        Public Property Customize As Object
        ''' <summary>呼び出し元が添えるパラメータ</summary>
        Public Property Parameter As Object
        ''' <summary>利用者情報</summary>
        Public Property UserContext As UserContextData
        ''' <summary>部数</summary>
        Public Property Busu As Integer = 1
        ''' <summary>帳票の種類</summary>
        Public Property ReportSyurui As ReportSyurui
        ''' <summary>カラーで出力する帳票の場合True</summary>
        Public Property IsColor As Boolean
        ''' <summary>プレビューのページ一覧（Nothing はページ番号の一覧）</summary>
        Public Property PageTree As PageTreeData

    End Class

End Namespace
