' Groups the display-instruction data: client information, basic processing-month settings, Zai
' category names and a continuous-search pattern. Each property is created empty by its
' initialiser, so a new instance never holds Nothing. Dispose drops the first two references and
' disposes the last two in place.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 表示指示底管理結果項目クラス
''' </summary>
Public Class ZaiFw2HyojiShijiBaseResultData
    Inherits ResultData

#Region "コンストラクタ"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Sub New()
    End Sub
#End Region

#Region "プロパティ"

    ''' <summary>表示クラス</summary>
    Public Property CmmKomonsakiInfo As New CmmKomonsakiInfoData

    ''' <summary>処理月設定クラス</summary>
    Public Property ZaiBasicInfo As New ZaiBasicInfoData

    ''' <summary>財務区分名称表示クラス</summary>
    Public Property ZaiKbnNameInfo As New ZaiKbnNameInfoData

    ''' <summary>共通連続検索項目パターンクラス</summary>
    Public Property ZaiNikkiChoRenzokuSearchPattern As New ZaiNikkiChoRenzokuSearchPatternData

#End Region

#Region "メソッド"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' リソースの解放を行う
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Overloads Sub Dispose()
        ' These two are released by reference only; after Dispose they read Nothing, while the
        ' other two stay assigned but disposed.
        Me.CmmKomonsakiInfo = Nothing
        Me.ZaiBasicInfo = Nothing
        Me.ZaiKbnNameInfo.Dispose()
        Me.ZaiNikkiChoRenzokuSearchPattern.Dispose()
    End Sub
#End Region
End Class
