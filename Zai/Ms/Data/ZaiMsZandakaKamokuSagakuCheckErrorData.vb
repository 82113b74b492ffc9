Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
'''   科目差額チェックエラー情報の設定クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiMsZandakaKamokuSagakuCheckErrorData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   エラー科目内部ID
    ''' </summary>
    Public Property ErrorKamokuNaibuID As Integer

    ''' <summary>
    '''   エラー科目コード
    ''' </summary>
    Public Property ErrorKamokuCode As Integer

    ''' <summary>
    '''   エラー科目名称
    ''' </summary>
    Public Property ErrorHyojiName As String

    ''' <summary>
    '''   科目の金額
    ''' </summary>
    Public Property KanjoZandaka As Decimal

    ''' <summary>
    '''   補助の金額合計
    ''' </summary>
    Public Property HojoZandakaSum As Decimal

    ''' <summary>
    '''   差額発生月数
    ''' </summary>
    Public Property Tsukisu As Integer

    ''' <summary>
    '''   エラーメッセージID
    ''' </summary>
    Public Property MessageID As String

#End Region

End Class
