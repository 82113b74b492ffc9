' Wraps one journal dictionary dataset as a result object; the dataset reads Nothing until a
' caller assigns it, and Dispose releases it only if set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   ZaiMsShiwakeJishoOutputResultData クラス
''' </summary>
<ClassVersion("1.2.0")>
Public Class ZaiMsShiwakeJishoOutputResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   仕訳辞書データ
    ''' </summary>
    Public Property ZaiShiwakeJisho As ZaiShiwakeJishoData

#End Region

#Region "関数"

    ''' <summary>
    '''   Dispose メソッド：リソースの後始末を行う
    ''' </summary>
    Public Overloads Sub Dispose()
        ' Declared Overloads rather than Overrides, so this runs only when called through a
        ' reference of this class's type.
        If Me.ZaiShiwakeJisho IsNot Nothing Then Me.ZaiShiwakeJisho.Dispose()
    End Sub

#End Region

End Class
