Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' A single contract through which a parent can move data, set first or last focus, and page any
''' implementing panel.
''' </summary>
<ClassVersion("1.3.0")>
Public Interface ZaiMsKakuchoHojoInterface
    ''' <summary>
    ''' 親のデータを取得する
    ''' </summary>
    Sub SetData()

    ''' <summary>
    ''' 親にデータを設定する
    ''' </summary>
    Sub GetData()

    ''' <summary>
    ''' 最初のフォーカスをセットする
    ''' </summary>
    Sub SetFirstFocus()

    ''' <summary>
    ''' 最後のフォーカスをセットする
    ''' </summary>
    Sub SetLastFocus()

    ''' <summary>
    ''' ページスクロールする
    ''' </summary>
    ''' <param name="forward">前後の方向</param>
    Sub PageScroll(forward As Boolean)

End Interface
