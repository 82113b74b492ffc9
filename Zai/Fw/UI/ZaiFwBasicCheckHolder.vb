Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' State handed to and returned from the basic check screen. SlipSearchData starts as a new
''' instance, and ModifiedSerialNumber stays Nothing until assigned.
''' </summary>
Public Class ZaiFwBasicCheckHolder
    Inherits DataHolder

#Region "プロパティ"
    Public Property Kikbn As Integer

    ''' <summary>
    ''' 区分
    ''' </summary>
    Public Property CheckType As ZaiFwConst.BasicCheckType = 0

    ''' <summary>
    ''' 検索用データクラス
    ''' </summary>
    Public Property SlipSearchData As New ZaiSlipSearchData()

    ''' <summary>
    ''' キックされた元の画面から更新されたか
    ''' </summary>
    Public Property IsModified As Boolean

    ''' <summary>
    ''' 更新された通し番号
    ''' </summary>
    Public Property ModifiedSerialNumber As Integer()
#End Region
End Class
