Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
'''   ZaiMsShiwakeJishoListOutputResultData クラス
''' </summary>
Public Class ZaiMsShiwakeJishoListOutputResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   出力するデータが存在する場合、trueを指定する
    ''' </summary>
    Public Property OutputDataFlg As Boolean = False

    ''' <summary>
    '''   出力スタイル情報
    ''' </summary>
    Public Property OutputStyleDs As ZaiOutputStyleData

    ''' <summary>
    '''   摘要リストデータ（ヘッダ用）
    ''' </summary>
    Public Property HeaderDs As CZaiMsShiwakeJishoOutputHeaderData

    ''' <summary>
    '''   摘要リストデータ（明細用）
    ''' </summary>
    Public Property MeisaiDs As VZaiShiwakeJishoMeisaiData

    ''' <summary>
    '''   摘要リストデータ（合計用）
    ''' </summary>
    Public Property GokeiDs As CZaiMsShiwakeJishoOutputGokeiData

#End Region

End Class
