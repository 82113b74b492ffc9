''' <clsOverview>
'''
''' 【クラス】BusinessLogicクラス
''' 
''' </clsOverview>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpChohyobetsuSetteiBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 【概　　要】表示データ取得を行う
    ''' 　　　　　　　帳票別設定テーブルから、表示するデータを取得する
    ''' 　　　　　　　戻り値はDACの呼び出し元へ返す
    ''' 【機能説明】
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="chohyoNumber">帳票番号</param>
    ''' <returns>ZaiSpChohyobetsuSetteiResultData</returns>
    ''' <remarks>表示（初期）
    '''   2013/12/12 【RISM-8824】
    '''</remarks>
    Public Function GetData(userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, chohyoNumber As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiResultData

        'データクラス生成
        Dim zaiChohyobetsuSetteiResultDac As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpChohyobetsuSetteiResultDac

        'データ取得処理
        Return zaiChohyobetsuSetteiResultDac.SelectData(userContext, chohyoNumber)

    End Function


    ''' <summary>
    ''' 【概　　要】帳票別値本テーブルの登録処理（実行）
    ''' 　　　　　　　帳票別値本テーブルにデータの更新、新規作成処理を行う。
    ''' 【機能説明】
    ''' </summary>
    ''' <param name="resultData">入力データ</param>
    ''' <remarks>登録（実行）
    '''   2013/12/12 【RISM-8822】
    '''</remarks>
    Public Sub SetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiResultData)

        ' Same pass-through as the original-settings logic, except that this DAC's read takes
        ' chohyoNumber alone with no kamokuTaikeiNaibuID. A new instance is made per call and
        ' never kept on the class.
        Dim zaiChohyobetsuSetteiResultDac As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpChohyobetsuSetteiResultDac()
        ' The userContext and the whole resultData are forwarded unchanged. Exceptions from the
        ' DAC propagate to the caller, since nothing here handles them.
        Call zaiChohyobetsuSetteiResultDac.SetData(userContext, resultData)
        ' Clearing the local does not dispose anything; it only releases the reference before the
        ' method ends.
        zaiChohyobetsuSetteiResultDac = Nothing

    End Sub

End Class
