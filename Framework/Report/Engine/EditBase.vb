' Base class for report edit classes. A subclass implements OutputEdit to write one report through
' the engine it is given. PositionSetting ignores info and className and always sets the layer
' offset to (0,0).
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 帳票エンジン(EngineBase)に書く帳票編集クラスの基本クラス
    ''' </summary>
    Public MustInherit Class EditBase

        ''' <summary>利用者情報</summary>
        Public Property UserContext As UserContextData

        ''' <summary>
        ''' 帳票を編集する
        ''' </summary>
        ''' <param name="Report">帳票エンジン</param>
        ''' <param name="info">出力情報</param>
        Public MustOverride Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ''' <summary>
        ''' 帳票の印字位置を調整する。この端末には帳票ごとの位置調整の設定がないので、
        ''' 開いているフォームのレイヤを基準の位置(0,0)に置く。
        ''' </summary>
        Public Sub PositionSetting(ByVal Report As EngineBase, ByVal info As OutputInfoItem, Optional ByVal className As String = "")
            ' Because layers is Nothing, SetLayerOffset records an item with an empty name and the
            ' text "0,0". Nothing is recorded if no form is open.
            Report.SetLayerOffset(0, 0, Nothing, Nothing)
        End Sub

    End Class

End Namespace
