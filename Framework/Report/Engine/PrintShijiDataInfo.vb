' Collects the reports to output as OutputInfoItem entries, in the order they are added; screens
' later pass them to output. The four-argument Add reuses the three-argument one, then attaches a
' page list to the item it just appended.
Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 印刷指示データ（出力する帳票の並び）
    ''' </summary>
    Public Class PrintShijiDataInfo

        Private ReadOnly m_Items As New List(Of OutputInfoItem)()

        ''' <summary>
        ''' 帳票を出力対象に加える
        ''' </summary>
        ''' <param name="className">編集クラス名</param>
        ''' <param name="parameter">添えるパラメータ</param>
        ''' <param name="customize">帳票データ</param>
        Public Sub Add(ByVal className As String, ByVal parameter As Object, ByVal customize As Object)
            Dim item As New OutputInfoItem()
            item.ClassName = className
            item.Parameter = parameter
            item.Customize = customize
            m_Items.Add(item)
        End Sub

        ''' <summary>
        ''' 帳票をプレビューのページ一覧と共に出力対象に加える
        ''' </summary>
        ''' <param name="pageTree">ページ一覧（Nothing は一覧なし）</param>
        Public Sub Add(ByVal pageTree As PageTreeData, ByVal className As String, ByVal parameter As Object, ByVal customize As Object)
            ' Relies on the three-argument Add appending exactly one item, so the last index is
            ' the item just created.
            Add(className, parameter, customize)
            m_Items(m_Items.Count - 1).PageTree = pageTree
        End Sub

        ''' <summary>加えた順の出力情報</summary>
        Public ReadOnly Property OutputInfos As OutputInfoItem()
            Get
                ' Gives a new array on each call, but the items are the same objects, so changes
                ' made to them are seen by later readers.
                Return m_Items.ToArray()
            End Get
        End Property

    End Class

End Namespace
