''' <summary>
''' 名寄せマッチングリクエストデータ科目情報
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechDaemonNameMatchKamokuDetail
    ''' <summary>
    ''' 科目ID
    ''' </summary>
    ''' <returns></returns>
    Public Property KamokuID As Int32
    ''' <summary>
    ''' 補助ID
    ''' </summary>
    ''' <returns></returns>
    Public Property HojoID As Int32
    ''' <summary>
    ''' 名寄せ対象補助名称
    ''' </summary>
    ''' <returns></returns>
    Public Property HyojiName As String
    ''' <summary>
    ''' 補助種別
    ''' </summary>
    ''' <returns></returns>
    Public Property Type As Int32
    ''' <summary>
    ''' 補助科目使用区分
    ''' </summary>
    ''' <returns></returns>
    Public Property UseHojo As Boolean
End Class
