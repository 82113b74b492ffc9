Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
'''   ZaiMsRensoTekiyoOutputResultData クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiMsRensoTekiyoOutputResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   出力するデータが存在する場合、trueを指定する
    ''' </summary>
    Public Property OutputDataFlg As Boolean

    ''' <summary>
    '''   出力スタイル情報
    ''' </summary>
    Public Property OutputStyleDs As ZaiOutputStyleData = New ZaiOutputStyleData

    ''' <summary>
    '''   連想摘要リストデータ
    ''' </summary>
    Public Property RensoTekiyoOutputDs As CZaiRensoTekiyoOutputData = New CZaiRensoTekiyoOutputData

#End Region

End Class
