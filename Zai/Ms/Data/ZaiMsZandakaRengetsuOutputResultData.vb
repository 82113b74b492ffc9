Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
'''   ZaiMsZandakaRengetsuOutputResultData クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiMsZandakaRengetsuOutputResultData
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
    '''   帳票No（1500<=帳票No<=1999)
    ''' </summary>
    Public Property ChohyoNumber As Integer

    ''' <summary>
    '''   残高表（ヘッダ）データ
    ''' </summary>
    Public Property ZandakaRengetsuHeaderDs As CZaiZandakaRengetsuHeaderData

    ''' <summary>
    '''   科目残高表（明細）データ
    ''' </summary>
    Public Property ZandakaRengetsuMeisaiDs As CZaiZandakaRengetsuMeisaiData

#End Region
End Class
