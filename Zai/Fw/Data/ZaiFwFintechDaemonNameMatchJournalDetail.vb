''' <summary>
''' 名寄せ仕訳データ詳細クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechDaemonNameMatchJournalDetail
    ''' <summary>
    ''' 自勘定科目ID　
    ''' </summary>
    ''' <returns></returns>
    Public Property JiKamokuID As Int32
    ''' <summary>
    ''' 自勘定科目の補助ID
    ''' </summary>
    ''' <returns></returns>
    Public Property JiHojoID As Int32
    ''' <summary>
    ''' 自勘定科目の部門ID　
    ''' </summary>
    ''' <returns></returns>
    Public Property JiBumonID As Int32
    ''' <summary>
    ''' 仕訳データタイプ　
    ''' </summary>
    ''' <returns></returns>
    Public Property DetailType As String
    ''' <summary>
    ''' 相手科目ID　　
    ''' </summary>
    ''' <returns></returns>
    Public Property AiteKamokuID As Int32
    ''' <summary>
    ''' 相手科目の補助ID
    ''' </summary>
    ''' <returns></returns>
    Public Property AiteHojoID As Int32
    ''' <summary>
    ''' 相手科目の部門ID
    ''' </summary>
    ''' <returns></returns>
    Public Property AiteBumonID As Int32
    ''' <summary>
    ''' 仕訳の金額　　　　　
    ''' </summary>
    ''' <returns></returns>
    Public Property Kingaku As Decimal
    ''' <summary>
    ''' 仕訳の摘要文字列
    ''' </summary>
    ''' <returns></returns>
    Public Property Tekiyo As String
    ''' <summary>
    ''' 仕訳の摘要文字列長
    ''' </summary>
    ''' <returns></returns>
    Public Property LenTekiyo As Int32
    ''' <summary>
    ''' 仕訳の税率　空白の場合はNULL
    ''' </summary>
    ''' <returns></returns>
    Public Property TaxRate As String
End Class
