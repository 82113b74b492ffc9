' Bundles a journal dictionary dataset, its detail dataset, a view-style detail dataset and a
' dictionary ID into one result object. All three datasets read Nothing until a caller sets them,
' and Dispose releases whichever were set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   ZaiMsShiwakeJishoZaimu2InputResultData クラス
''' </summary>
<ClassVersion("1.8.0")>
Public Class ZaiMsShiwakeJishoZaimu2InputResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   仕訳辞書データ
    ''' </summary>
    Public Property ZaiShiwakeJisho As ZaiShiwakeJishoData

    ''' <summary>
    '''   仕訳辞書明細データ
    ''' </summary>
    Public Property ZaiShiwakeJishoMeisai As ZaiShiwakeJishoMeisaiData

    ''' <summary>
    '''   仕訳辞書明細データ
    ''' </summary>
    Public Property VZaiShiwakeJishoMeisai As VZaiShiwakeJishoMeisaiData

    ''' <summary>
    '''   仕訳辞書ID
    ''' </summary>
    Public Property JishoID As Integer

#End Region

#Region "関数"

    ''' <summary>
    '''   Dispose メソッド：リソースの後始末を行う
    ''' </summary>
    Public Overloads Sub Dispose()
        ' Each dataset is checked for Nothing on its own, so a partly filled result still disposes
        ' without error; JishoID is a plain integer and needs no release.
        If Me.ZaiShiwakeJisho IsNot Nothing Then Me.ZaiShiwakeJisho.Dispose()
        If Me.ZaiShiwakeJishoMeisai IsNot Nothing Then Me.ZaiShiwakeJishoMeisai.Dispose()
        If Me.VZaiShiwakeJishoMeisai IsNot Nothing Then Me.VZaiShiwakeJishoMeisai.Dispose()
    End Sub

#End Region

End Class
