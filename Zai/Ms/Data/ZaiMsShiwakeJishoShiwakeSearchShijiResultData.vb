Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   仕訳集計時に必要な区分の名称 クラス
''' </summary>
<ClassVersion("1.2.0")>
Public Class ZaiMsShiwakeJishoShiwakeSearchShijiResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   財務基本情報データ
    ''' </summary>
    Public Property BasicInfoData As ZaiBasicInfoData

    ''' <summary>
    '''   名称を求めるデータ
    ''' </summary>
    Public Property KbnNameInfoData As ZaiKbnNameInfoData

#End Region

End Class
