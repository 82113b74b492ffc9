Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
'''   ZaiMsYosanOutputResultData クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiMsYosanOutputResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   出力するデータが存在する場合、trueを指定する
    ''' </summary>
    Public Property OutputDataFlg As Boolean

    ''' <summary>
    '''   出力スタイル情報
    ''' </summary>
    Public Property OutputStyleDs As ZaiOutputStyleData

    ''' <summary>
    '''   帳票No（1000<=帳票No<=1999)
    ''' </summary>
    Public Property ChohyoNumber As Integer

    ''' <summary>
    '''   予算残高表（ヘッダ）
    ''' </summary>
    Public Property YosanHeaderDs As CZaiYosanHeaderData

    ''' <summary>
    '''   予算残高表（明細）
    ''' </summary>
    Public Property YosanMeisaiDs As CZaiYosanMeisaiData

#End Region
End Class
