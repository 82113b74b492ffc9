''' <summary>
''' 銀行ファイルデータフィードバックリクエスト受付用
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechBankFileDataFeedBackModel : Implements IDisposable

    'Dispose状態
    Private disposedValue As Boolean

    ''' <summary>
    ''' Dispose時の処理
    ''' </summary>
    ''' <param name="disposing">マネージステートbool値</param>
    ''' <remarks></remarks>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Guards against a second Dispose; the flag is set even when disposing is False, so any
        ' later call does nothing.
        If Not Me.disposedValue Then
            If disposing Then
                '自身のインスタンスを破棄
                If Me._Detail IsNot Nothing Then
                    ' Clear empties the list object itself, so any other holder of the same Detail
                    ' list also sees it emptied.
                    Me._Detail.Clear()
                End If
                ' After Dispose, Detail returns Nothing; callers must not read it afterwards.
                Me._Detail = Nothing
            End If
        End If
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Dispose設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' グループID
    ''' </summary>
    ''' <returns></returns>
    Public Property GroupID As String

    ''' <summary>
    ''' 行政コード　フィンテック顧問先グループコードを取得する
    ''' </summary>
    ''' <returns></returns>
    Public Property KomonsakiGroupID As String

    ''' <summary>
    ''' ユーザーID
    ''' </summary>
    ''' <returns></returns>
    Public Property UserID As String
    ''' <summary>
    ''' 業種コード
    ''' </summary>
    ''' <returns></returns>
    Public Property IndustryCD As String
    ''' <summary>
    ''' データ
    ''' </summary>
    ''' <returns>銀行ファイルデータフィードバック行データ</returns>
    Public Property Detail As List(Of ZaiFwFintechBankFileDataFeedBackDetailModel)

End Class
