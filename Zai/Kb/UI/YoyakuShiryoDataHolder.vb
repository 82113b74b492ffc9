' Holds settings passed along as a DataHolder: the graph kind on the monthly fund-trend graph
' screen, how many months that graph computes, and whether settlement journal data is used. The
' properties only read and write the fields, with no checks.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Kb.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class YoyakuShiryoDataHolder
    Inherits DataHolder

#Region "ローカル変数"

    ''' <summary>
    ''' Assigning Nothing to an enum gives its zero-valued member, so the kind starts there until it
    ''' is set.
    ''' </summary>
    Private _graphKind As ZaiKb2Const.SankiTsukibetsuGraph = Nothing  ' 資金推移月別グラフ画面上のグラフ種別。

    '追加 242415 計算書の追加 開始
    Private _selectTsukisu As Integer = 0                   ' 資金推移月別グラフより計算するグラフの月数
    ''' <summary>
    ''' True by default, so settlement entries are used unless a caller clears it.
    ''' </summary>
    Private _isKessanShiwake As Boolean = True              ' 決算仕訳データを使用するかの判定(True:使用＆False:未使用)
    '追加 242415 計算書の追加 終了
#End Region

#Region "プロパティー"
    Public Property GraphKind() As ZaiKb2Const.SankiTsukibetsuGraph
        Get
            Return Me._graphKind
        End Get
        Set(ByVal Value As ZaiKb2Const.SankiTsukibetsuGraph)
            Me._graphKind = Value
        End Set
    End Property

    '追加 242415 計算書の追加 開始
    Public Property SelectTsukisu() As Integer
        Get
            Return Me._selectTsukisu
        End Get
        Set(ByVal Value As Integer)
            Me._selectTsukisu = Value
        End Set
    End Property
    Public Property IsKessanShiwake() As Boolean
        Get
            Return Me._isKessanShiwake
        End Get
        Set(ByVal Value As Boolean)
            Me._isKessanShiwake = Value
        End Set
    End Property
    '追加 242415 計算書の追加 終了
#End Region

End Class
