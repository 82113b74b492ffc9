' Defines the report-kind values and a list of OutputInfoItem entries that callers fill in order.
' Both Add overloads build each item from its parts and skip any entry whose busu is zero or
' negative. OutputInfos hands back an array copy, or Nothing when the list is empty.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 帳票の種類（呼び出し元が出力情報に添える区分）
    ''' </summary>
    Public Enum ReportSyurui
        ''' <summary>帳票データ</summary>
        ReportData = 0
        ''' <summary>帳票</summary>
        Tyohyo = 1
        ''' <summary>要約資料（連続出力）</summary>
        YoyakuShiryo = 2
        ''' <summary>PDF</summary>
        PDF = 3
        ''' <summary>Excel</summary>
        ExcelPrint = 4
        ''' <summary>HTML</summary>
        HTML = 5
        ''' <summary>CSVの文字列</summary>
        CSVString = 6
        ''' <summary>単独の帳票</summary>
        Only = 7
        ''' <summary>消費税の帳票</summary>
        Sh = 8
        ''' <summary>空の帳票（参照なし）</summary>
        EmptyPrint_sansyouNaShiyou = 9
    End Enum

    ''' <summary>
    ''' 出力する帳票の出力情報の並び（加えた順に出力する）
    ''' </summary>
    Public Class OutputInfoCollection
        Inherits List(Of OutputInfoItem)

        ''' <summary>
        ''' 帳票を出力対象に加える
        ''' </summary>
        ''' <param name="userContext">利用者情報</param>
        ''' <param name="className">編集クラス名</param>
        ''' <param name="busu">部数（0以下は出力しない）</param>
        ''' <param name="syurui">帳票の種類</param>
        ''' <param name="isColor">カラーで出力する帳票の場合True</param>
        ''' <param name="parameter">添えるパラメータ</param>
        ''' <param name="customize">帳票データ</param>
        Public Overloads Sub Add(ByVal userContext As UserContextData, ByVal className As String, ByVal busu As Integer, ByVal syurui As ReportSyurui, ByVal isColor As Boolean, ByVal parameter As Object, ByVal customize As Object)
            ' A zero or negative busu is dropped without error, so busu 0 adds nothing and Count
            ' stays the same.
            If busu <= 0 Then
                Return
            End If
            Dim item As New OutputInfoItem()
            item.UserContext = userContext
            item.ClassName = className
            item.Busu = busu
            item.ReportSyurui = syurui
            item.IsColor = isColor
            item.Parameter = parameter
            item.Customize = customize
            ' Only entries that pass the check reach the list, and they are added through
            ' List.Add.
            MyBase.Add(item)
        End Sub

        ''' <summary>加えた順の出力情報（1件もなければ Nothing）</summary>
        Public ReadOnly Property OutputInfos As OutputInfoItem()
            Get
                ' An empty list yields Nothing rather than an empty array, so callers must check
                ' for Nothing before using the result.
                If Me.Count = 0 Then
                    Return Nothing
                End If
                ' ToArray copies the list, so later Add calls do not change an array already
                ' returned, although the items themselves are the same objects.
                Return Me.ToArray()
            End Get
        End Property

        ''' <summary>
        ''' 帳票を出力対象に加える（白黒）
        ''' </summary>
        Public Overloads Sub Add(ByVal userContext As UserContextData, ByVal className As String, ByVal busu As Integer, ByVal syurui As ReportSyurui, ByVal parameter As Object, ByVal customize As Object)
            ' Passes isColor as False to the full overload, so the busu check applies here too.
            Add(userContext, className, busu, syurui, False, parameter, customize)
        End Sub

    End Class

End Namespace
