Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 財務編集/財務印字/財務会計情報出力/財務CSVのサービスゲートウェイクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFw2ZaimuInyoLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 印字データ選択画面の科目一覧を返します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shutsuryokuKbn">出力元・先区分</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKamokuInfo(ByVal userContext As UserContextData, ByVal shutsuryokuKbn As Integer, ByVal shinkokuKbn As Integer) As System.Data.DataSet
        ' shutsuryokuKbn and shinkokuKbn are both Integer. Swapping them still compiles but
        ' changes which list comes back.
        Return Me.Invoke(userContext, "GetKamokuInfo", shutsuryokuKbn, shinkokuKbn)
    End Function

    ''' <summary>
    ''' ・執行／事業区分管理の科目一覧を取得します。
    '''   取得データには「科目コード」「科目名」を含みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuListJgs(ByVal userContext As UserContextData) As System.Data.DataSet
        Return Me.Invoke(userContext, "GetKamokuListJgs")
    End Function

    ''' <summary>
    ''' ・科目一覧表を取得します。
    '''   取得データには「科目コード」「科目名」「項コード」「項名称」「款コード」「款名称」「から「科目貸借区分」までを含みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <param name="kamokuCode">科目コード配列</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuListKus(ByVal userContext As UserContextData, ByVal kamokuCode() As Integer) As System.Data.DataSet
        ' The whole kamokuCode array is sent in one call. The Kakucho variant takes the same input
        ' and differs only in the server method named.
        Return Me.Invoke(userContext, "GetKamokuListKus", kamokuCode)
    End Function
    ''' <summary>
    ''' ・科目一覧表を取得します(拡張補助バージョン)
    '''   取得データには「科目コード」「科目名」「項コード」「項名称」「款コード」「款名称」「から「科目貸借区分」までを含みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <param name="kamokuCode">科目コード配列</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuListKusKakucho(ByVal userContext As UserContextData, ByVal kamokuCode() As Integer) As System.Data.DataSet
        Return Me.Invoke(userContext, "GetKamokuListKusKakucho", kamokuCode)
    End Function

    ''' <summary>
    ''' 仕訳を取得します。。
    '''   取得データには「科目コード」「月」「日」「該当貸借区分」「伝票番号」「金額」「内訳金額」を含みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <param name="inputDs">取得科目範囲を持つデータセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeDataJgs(ByVal userContext As UserContextData, ByVal inputDs As System.Data.DataSet) As System.Data.DataSet
        ' The account range travels inside inputDs. The dataset is sent as given, with no check on
        ' its tables or columns here.
        Return Me.Invoke(userContext, "GetShiwakeDataJgs", inputDs)
    End Function

    ''' <summary>
    ''' 仕訳を取得します。。
    '''   取得データには「科目コード」「月」「日」「該当貸借区分」「伝票番号」「金額」「内訳金額」を含みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    '''  <param name="fromMonth">データを取得する範囲（月）</param>
    '''  <param name="toMonth">データを取得する範囲（月）</param>
    ''' <param name="inputDs">取得科目範囲を持つデータセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeDataKus(ByVal userContext As UserContextData, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal inputDs As System.Data.DataSet) As System.Data.DataSet
        ' No check is made here that fromMonth is not after toMonth. Both values are sent as
        ' given, in this order.
        Return Me.Invoke(userContext, "GetShiwakeDataKus", fromMonth, toMonth, inputDs)
    End Function

    ''' <summary>
    ''' 仕訳を取得します。(拡張補助バージョン)
    '''   取得データには「科目コード」「月」「日」「該当貸借区分」「伝票番号」「金額」「内訳金額」を含みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    '''  <param name="fromMonth">データを取得する範囲（月）</param>
    '''  <param name="toMonth">データを取得する範囲（月）</param>
    ''' <param name="inputDs">取得科目範囲を持つデータセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeDataKusKakucho(ByVal userContext As UserContextData, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal inputDs As System.Data.DataSet) As System.Data.DataSet
        ' This takes the same arguments as GetShiwakeDataKus and differs only in the server method
        ' named.
        Return Me.Invoke(userContext, "GetShiwakeDataKusKakucho", fromMonth, toMonth, inputDs)
    End Function


    ''' <summary>
    ''' 利用者ログインの表示期間チェック
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <param name="fromTsuki">自月（入力内容を参照）</param>
    ''' <param name="toTsuki"> 至月（入力内容を参照）</param>
    ''' <returns>データセット</returns>
    ''' <remarks>会計情報印字向け処理</remarks>
    Public Function GetHyojiKikan(ByVal userContext As UserContextData, ByVal fromTsuki As Integer, ByVal toTsuki As Integer) As System.Data.DataSet
        ' fromTsuki and toTsuki are sent unchecked and in this order. Swapping them still
        ' compiles.
        Return Me.Invoke(userContext, "GetHyojiKikan", fromTsuki, toTsuki)
    End Function

    ''' <summary>
    ''' 摘要一覧を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetTekiyoList(ByVal userContext As UserContextData) As System.Data.DataSet
        Return Me.Invoke(userContext, "GetTekiyoList")
    End Function


    ''' <summary>
    ''' 全壱組資金の科目残高を取得します。。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuZandakaKus(ByVal userContext As UserContextData) As System.Data.DataSet
        ' This and GetKamokuZandakaKoj take only userContext and differ only in the server method
        ' named.
        Return Me.Invoke(userContext, "GetKamokuZandakaKus")
    End Function


    ''' <summary>
    ''' 収支組資金の科目残高を取得します。。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuZandakaKoj(ByVal userContext As UserContextData) As System.Data.DataSet
        Return Me.Invoke(userContext, "GetKamokuZandakaKoj")
    End Function

    ''' <summary>
    ''' 仕訳をDBに登録します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <param name="inputDs">仕訳データを持つデータセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ImportShiwakeDenpyo(ByVal userContext As UserContextData, ByVal inputDs As System.Data.DataSet) As Integer
        ' The server's Integer result is returned unchanged. No transaction is opened or committed
        ' in this wrapper.
        Return Me.Invoke(userContext, "ImportShiwakeDenpyo", inputDs)
    End Function

    ''' <summary>
    ''' 月ごとのデータ件数を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetTsukibetsuInfoJgs(ByVal userContext As UserContextData) As System.Data.DataSet
        Return Me.Invoke(userContext, "GetTsukibetsuInfoJgs")
    End Function


End Class
