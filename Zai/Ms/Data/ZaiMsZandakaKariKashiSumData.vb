Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
'''   借方貸方の金額情報の設定クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiMsZandakaKariKashiSumData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   補助借方金額
    ''' </summary>
    Public Property KarikataZandakaGakuSum As Decimal

    ''' <summary>
    '''   補助貸方金額
    ''' </summary>
    Public Property KashikataZandakaGakuSum As Decimal

    ''' <summary>
    '''   月数
    ''' </summary>
    Public Property Tsukisu As Integer

#End Region

End Class
