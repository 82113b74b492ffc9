Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' レスポンスの保持クラス(新)
''' </summary>
Public Class ZaiFw2ShiwakeListInputImportResultData
    Inherits ResultData
    Implements IDisposable

#Region "IDisposable Support"
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    ''' <summary>
    ''' Only ShiwakeDenpyoExtensionData is owned and released here. Status needs no cleanup, and
    ''' until it is assigned it reads NormalEndAndContinue, the enum's first value, 0.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                If (Me.ShiwakeDenpyoExtensionData IsNot Nothing) Then
                    Me.ShiwakeDenpyoExtensionData.Dispose()
                    Me.ShiwakeDenpyoExtensionData = Nothing
                End If
            End If
        End If
        ' This is set even when disposing is False, so any later call does nothing.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        ' Keeps a finalizer added in a derived class from running after an explicit Dispose.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' 処理結果ステータス種別
    ''' </summary>
    Enum StatusType
        ''' <summary>正常終了且つ続行可能</summary>
        NormalEndAndContinue

        ''' <summary>正常終了且つ処理完了</summary>
        NormalEndAndFinish

        ''' <summary>異常終了</summary>
        AbnormalEnd

        ''' <summary>取込後に完了（完了メッセージで「はい」）</summary>
        Success = NormalEndAndFinish
        ''' <summary>取込せず、または完了メッセージで「いいえ」（画面で続行）</summary>
        Cancel = NormalEndAndContinue
        ''' <summary>取込で例外・エラー</summary>
        Errored = AbnormalEnd
        Fail = AbnormalEnd
        ''' <summary>取込成功・完了 (the import screens' names for Success)</summary>
        ImportSuccess = NormalEndAndFinish
        IsImportFinish = NormalEndAndFinish
        SuccessAndClose = NormalEndAndFinish
        ''' <summary>取込後に画面で続行 (the same as Cancel)</summary>
        OK = NormalEndAndContinue
        ''' <summary>取込対象がすべて取込済み</summary>
        ImportAlreadyAllRow = 3
        ''' <summary>伝票チェックでエラー（取込せず画面へ戻る）</summary>
        Error_CAlertDenpyoData_CheckDensanReturn = 4
        ''' <summary>登録による入力</summary>
        InputByRegister = 5
        ''' <summary>何もしない（保存・終了・再読込なし）</summary>
        DoNothing = 6
    End Enum

    ''' <summary>
    ''' 処理の実行結果ステータス
    ''' </summary>
    Property Status As StatusType

    ''' <summary>
    ''' 仕訳伝票拡張データ
    ''' </summary>
    Property ShiwakeDenpyoExtensionData As ZaiShiwakeDenpyoExtensionData

End Class
