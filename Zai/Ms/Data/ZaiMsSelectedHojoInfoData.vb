Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
'''   検索にて選択された内訳の情報クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiMsSelectedHojoInfoData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   科目内部ID
    ''' </summary>
    Public Property KamokuNaibuID As Integer

    ''' <summary>
    '''   補助内部ID
    ''' </summary>
    Public Property HojoNaibuID As Integer

    ''' <summary>
    '''   補助コード
    ''' </summary>
    Public Property HojoCode As String

    ''' <summary>
    '''   補助名称
    ''' </summary>
    Public Property HojoName As String

#End Region

End Class
