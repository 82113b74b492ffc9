' Carries a journal dictionary dataset and an integer array of IDs as one result object; Dispose
' releases the dataset only when one was set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
'''   ZaiMsShiwakeJishoListResultData クラス
''' </summary>
<ClassVersion("1.2.0")>
Public Class ZaiMsShiwakeJishoListResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   仕訳辞書データ
    ''' </summary>
    Public Property ZaiShiwakeJisho As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeJishoData

    ''' <summary>
    ''' A plain integer array that Dispose leaves untouched.
    ''' </summary>
    Public Property DeleteTannitsuJishoID As Integer()

#End Region

#Region "関数"

    ''' <summary>
    '''   Dispose メソッド：リソースの後始末を行う
    ''' </summary>
    Public Overloads Sub Dispose()
        If Me.ZaiShiwakeJisho IsNot Nothing Then Me.ZaiShiwakeJisho.Dispose()
    End Sub

#End Region

End Class
