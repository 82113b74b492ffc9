''' <summary>
''' 分割PDF用モデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechSplitPageData
    ''' <summary>
    ''' ファイル名
    ''' </summary>
    ''' <returns></returns>
    Public Property FileName As String
    ''' <summary>
    ''' ページデータ
    ''' </summary>
    ''' <returns></returns>
    Public Property pages As List(Of Int32)
End Class
