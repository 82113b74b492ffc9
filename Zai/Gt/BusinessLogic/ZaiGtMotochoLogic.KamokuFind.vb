Imports Jalnorex.Ixvorio.Zai.Fw.Data

' The account-row tests ZaiGtMotochoLogic.2.vb and .7.vb call; no file of the project held them.
Partial Public Class ZaiGtMotochoLogic

#Region "税額仕訳の科目検索"

    ''' <summary>元帳の科目内部ID (税額仕訳の自科目)</summary>
    Private tobetsuChoboKamokuNaibuID As Integer

    ''' <summary>仮受消費税の科目内部ID</summary>
    Private tobetsuKariUkeNaibuID As Integer

    ''' <summary>仮払消費税の科目内部ID</summary>
    Private tobetsuKariBaraiNaibuID As Integer

    ''' <summary>
    ''' 税額仕訳の科目検索に使う科目内部IDを覚える
    ''' </summary>
    ''' <param name="choBoKamoku">元帳の科目内部ID</param>
    ''' <param name="kariUkeNaibuID">仮受消費税の科目内部ID</param>
    ''' <param name="kariBaraiNaibuID">仮払消費税の科目内部ID</param>
    Private Sub SetTobetsuKamoku(ByVal choBoKamoku As Integer, ByVal kariUkeNaibuID As Integer, ByVal kariBaraiNaibuID As Integer)
        tobetsuChoboKamokuNaibuID = choBoKamoku
        tobetsuKariUkeNaibuID = kariUkeNaibuID
        tobetsuKariBaraiNaibuID = kariBaraiNaibuID
    End Sub

    ''' <summary>
    ''' 元帳の科目 (仮払消費税または仮受消費税) の行か
    ''' </summary>
    Private Function FindTobetsu1Kari(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuChoboKamokuNaibuID
    End Function

    ''' <summary>
    ''' 仮払消費税の元帳 (1行目、貸方に仮受消費税): 相手科目は仮受消費税
    ''' </summary>
    Private Function FindTobetsuA1Kari(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariUkeNaibuID
    End Function

    ''' <summary>
    ''' 仮払消費税の元帳 (1行目、借方に仮受消費税): 相手科目は仮受消費税
    ''' </summary>
    Private Function FindTobetsuA2Kari(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariUkeNaibuID
    End Function

    ''' <summary>
    ''' 仮払消費税の元帳 (2行目、借方に仮受消費税): 相手科目は仮受消費税
    ''' </summary>
    Private Function FindTobetsuA1Kari2(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariUkeNaibuID
    End Function

    ''' <summary>
    ''' 仮払消費税の元帳 (2行目、貸方に仮受消費税): 相手科目は仮受消費税
    ''' </summary>
    Private Function FindTobetsuA2Kari2(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariUkeNaibuID
    End Function

    ''' <summary>
    ''' 仮受消費税の元帳 (1行目、借方に仮払消費税): 相手科目は仮払消費税
    ''' </summary>
    Private Function FindTobetsuB1Kashi(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariBaraiNaibuID
    End Function

    ''' <summary>
    ''' 仮受消費税の元帳 (1行目、貸方に仮払消費税): 相手科目は仮払消費税
    ''' </summary>
    Private Function FindTobetsuB2Kashi(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariBaraiNaibuID
    End Function

    ''' <summary>
    ''' 仮受消費税の元帳 (2行目、貸方に仮払消費税): 相手科目は仮払消費税
    ''' </summary>
    Private Function FindTobetsuB1Kashi2(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariBaraiNaibuID
    End Function

    ''' <summary>
    ''' 仮受消費税の元帳 (2行目、借方に仮払消費税): 相手科目は仮払消費税
    ''' </summary>
    Private Function FindTobetsuB2Kashi2(ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        Return row.KamokuNaibuID = tobetsuKariBaraiNaibuID
    End Function

#End Region

#Region "税抜分離科目"

    ''' <summary>勘定科目の要素識別 (M_ZaiYosoShikibetsu.KamokuKbn)</summary>
    Private Const YosoKamokuKbnKanjoKamoku As String = "0"

    ''' <summary>
    ''' 税抜経理で分離した消費税を受ける科目 (仮払消費税) の要素識別行か
    ''' </summary>
    Private Function IsZeinukiSepalationKanjoKamoku(ByVal row As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow) As Boolean
        Return row.KamokuKbn = YosoKamokuKbnKanjoKamoku AndAlso row.YosoShikibetsuID = "KaribaraiShohizei"
    End Function

    ''' <summary>
    ''' 分離した消費税を受けるもう一方の科目 (仮受消費税) の要素識別行か
    ''' </summary>
    Private Function IsZeikomiSepalationKanjoKamoku(ByVal row As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow) As Boolean
        Return row.KamokuKbn = YosoKamokuKbnKanjoKamoku AndAlso row.YosoShikibetsuID = "KariukeShohizei"
    End Function

    ''' <summary>
    ''' 勘定科目が要素識別行の要素区分に属するか (ZaiKanjoKamokuDac.SelectInfoByYosoShikibetsuID と同じ条件: K.YosoKbn LIKE Y.YosoKbn + '%')
    ''' </summary>
    Private Function IsSelectKanjoKamoku(ByVal yosoRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow, ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Boolean
        If row.JimushoID <> yosoRow.JimushoID Then Return False
        Return row.YosoKbn.StartsWith(yosoRow.YosoKbn, StringComparison.Ordinal)
    End Function

#End Region

End Class
