''' <summary>
''' Business logic for the per-report original settings that passes reads and writes straight
''' through to ZaiSpChohyobetsuGenponSetteiResultDac. Each call creates its own DAC instance, so no
''' state is kept on this class between calls. GetData selects by kamokuTaikeiNaibuID and
''' chohyoNumber together, and SetData hands a whole result object to the DAC, so whatever rows it
''' carries decide what is written.
''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpChohyobetsuGenponSetteiBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 【概　　要】表示データ取得を行う
    ''' 　　　　　　　帳票別設定原本テーブルから、表示するデータを取得する
    ''' 　　　　　　　戻り値はDACの呼び出し元へ返す
    ''' 【機能説明】
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="chohyoNumber">帳票番号</param>
    ''' <returns>ZaiSpChohyobetsuGenponSetteiResultData</returns>
    ''' <remarks>表示（初期）
    '''   2013/12/12 【RISM-8823】
    '''</remarks>
    Public Function GetData(userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, kamokuTaikeiNaibuID As Integer, chohyoNumber As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuGenponSetteiResultData

        'データクラス生成
        Dim zaiChohyobetsuGenponSetteiResultDac As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpChohyobetsuGenponSetteiResultDac

        'データ取得処理
        Return zaiChohyobetsuGenponSetteiResultDac.SelectData(userContext, kamokuTaikeiNaibuID, chohyoNumber)

    End Function


    ''' <summary>
    ''' 【概　　要】帳票別原本テーブルの登録処理（実行）
    ''' 　　　　　　　帳票別値本テーブルにデータの更新、新規作成処理を行う。
    ''' 【機能説明】
    ''' </summary>
    ''' <param name="resultData">入力データ</param>
    ''' <remarks>登録（実行）
    '''   2013/12/12 【RISM-8823】
    '''</remarks>
    Public Sub SetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuGenponSetteiResultData)

        ' A new DAC is created on every call and never stored on the class, so concurrent callers
        ' never share one instance.
        Dim zaiChohyobetsuGenponSetteiResultDac As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpChohyobetsuGenponSetteiResultDac()
        ' The userContext is forwarded unchanged. Any exception from the DAC reaches the caller as
        ' is, because nothing here catches it.
        Call zaiChohyobetsuGenponSetteiResultDac.SetData(userContext, resultData)
        ' This only drops the local reference. It does not dispose or close the DAC, which becomes
        ' eligible for collection like any other object.
        zaiChohyobetsuGenponSetteiResultDac = Nothing

    End Sub

End Class
