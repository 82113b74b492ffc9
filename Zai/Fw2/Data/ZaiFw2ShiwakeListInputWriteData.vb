' Holds what a journal-voucher list update writes: the voucher dataset, change history, sticky
' notes and the voucher extension data, all auto-properties that start as Nothing. Once assigned
' they are owned by this object, and Dispose releases each non-Nothing one and drops the
' reference.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 更新時データセットクラス
''' </summary>
Public Class ZaiFw2ShiwakeListInputWriteData
    Inherits ResultData
    Implements IDisposable

    ''' <summary>
    ''' Parameterless constructor; nothing is allocated, so each property must be assigned before
    ''' use.
    ''' </summary>
    Public Sub New()

    End Sub

#Region "プロパティ"

    ''' <summary> 仕訳伝票データセット </summary>
    Public Property ShiwakeDenpyoData As ZaiShiwakeDenpyoData

    ''' <summary> 変更履歴データセット </summary>
    Public Property HistoryData As ZaiHistoryData

    ''' <summary> 付箋データセット </summary>
    Public Property FusenData As ZaiFusenData


    ''' <summary>仕訳伝票拡張データ</summary>
    ''' <value>仕訳伝票拡張データ</value>
    ''' <returns>仕訳伝票拡張データ</returns>
    Public Property ShiwakeExtensionData As ZaiShiwakeDenpyoExtensionData


#End Region

#Region "IDisposable Support"
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' These datasets are disposed without being cleared first. Each reference is set
                ' to Nothing so that a repeated read does not return a disposed object.
                If (Me.ShiwakeDenpyoData IsNot Nothing) Then
                    Me.ShiwakeDenpyoData.Dispose()
                    Me.ShiwakeDenpyoData = Nothing
                End If

                If (Me.HistoryData IsNot Nothing) Then
                    Me.HistoryData.Dispose()
                    Me.HistoryData = Nothing
                End If

                If (Me.FusenData IsNot Nothing) Then
                    Me.FusenData.Dispose()
                    Me.FusenData = Nothing
                End If

                If (Me.ShiwakeExtensionData IsNot Nothing) Then
                    Me.ShiwakeExtensionData.Dispose()
                    Me.ShiwakeExtensionData = Nothing
                End If
            End If
        End If
        ' Set regardless of disposing, so any later Dispose call does nothing.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
