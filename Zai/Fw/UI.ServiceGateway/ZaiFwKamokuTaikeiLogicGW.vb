' Client-side calls that read, insert, update, delete and copy account-system data, plus related
' category names, counts and report check data. Each method is a single round trip: it hands the
' user context, an operation name string and any arguments to the inherited Invoke, then
' DirectCasts the reply to the declared type. The class keeps no fields, so calls share no state
' and may be made in any order. The service operation is chosen only by the name string, so each
' string must keep its exact spelling even if the wrapper around it is renamed.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("11.1.20")> _
Public Class ZaiFwKamokuTaikeiLogicGW
  Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

#Region " GetKamokuTaikeiList : 勘定科目体系の取得 "

  ''' <summary>
  ''' 勘定科目体系の取得
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>勘定科目体系DataSet</returns>
  Public Function GetKamokuTaikeiList(ByVal UserContext As UserContextData) As ZaiKamokuTaikeiData
    ' Sends only the user context; GetKamokuTaikeiList2 and GetKamokuTaikeiList3 build the same
    ' request but add a Boolean flag or an Integer ID after the operation name.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuTaikeiList"), ZaiKamokuTaikeiData)
  End Function

#End Region

#Region " GetKamokuTaikeiList2 : 勘定科目体系の取得(2008.6.17 追加)"

  ''' <summary>
  ''' 勘定科目体系の取得
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>勘定科目体系DataSet</returns>
  Public Function GetKamokuTaikeiList2(ByVal UserContext As UserContextData, _
                                       ByVal HojinKojinKbn As Boolean) As ZaiKamokuTaikeiData
    ' Differs from GetKamokuTaikeiList only in the operation name and in sending HojinKojinKbn as
    ' the single extra argument; the reply type is the same ZaiKamokuTaikeiData.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuTaikeiList2", HojinKojinKbn), ZaiKamokuTaikeiData)
  End Function

#End Region

#Region " GetKamokuTaikeiList3 : 指定勘定科目体系の取得 "

  ''' <summary>
  ''' 指定勘定科目体系の取得
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="KamokuTaikeiID">勘定科目体系ID</param>
  ''' <returns>勘定科目体系DataSet</returns>
  Public Function GetKamokuTaikeiList3(ByVal UserContext As UserContextData, _
                                       ByVal KamokuTaikeiID As Integer) As ZaiKamokuTaikeiData
    ' KamokuTaikeiID is forwarded without a range check, so 0 or a negative ID reaches the service
    ' unchanged.
    Return DirectCast(Me.Invoke(UserContext, "GetKamokuTaikeiList3", KamokuTaikeiID), ZaiKamokuTaikeiData)
  End Function

#End Region

#Region " UpdateKamokuTaikeiList : 勘定科目体系の更新 "

  ''' <summary>
  ''' 勘定科目体系の更新
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="ds">更新する勘定科目体系DataSet</param>
  ''' <returns>更新した行数</returns>
  Public Function UpdateKamokuTaikeiList(ByVal UserContext As UserContextData, _
                                         ByVal ds As ZaiKamokuTaikeiData) As Integer
    ' DirectCast needs the reply to be a boxed Integer; a boxed Long or a numeric string throws
    ' InvalidCastException instead of being converted, unlike the CInt used in
    ' ZaiFwPckaikeiInfoLogicGW.
    Return DirectCast(Me.Invoke(UserContext, "UpdateKamokuTaikeiList", ds), Integer)
  End Function

#End Region

#Region " UpdateKamokuTaikeiList2 : 勘定科目体系の更新(V2007) "

  ''' <summary>
  ''' 勘定科目体系の更新
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="ds">更新する勘定科目体系DataSet</param>
  ''' <returns>更新した行数</returns>
  Public Function UpdateKamokuTaikeiList2(ByVal UserContext As UserContextData, _
                                         ByVal ds As ZaiKamokuTaikeiData) As Integer
    ' Same argument and result shape as UpdateKamokuTaikeiList; only the operation name differs,
    ' so the choice between the two wrappers selects which service operation handles the same
    ' dataset.
    Return DirectCast(Me.Invoke(UserContext, "UpdateKamokuTaikeiList2", ds), Integer)
  End Function

#End Region

#Region " DeleteKamokuTaikeiList : 勘定科目体系の削除 "

  ''' <summary>
  ''' 勘定科目体系の削除
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <returns>削除した行数</returns>
  Public Function DeleteKamokuTaikeiList(ByVal UserContext As UserContextData) As Integer
    ' No dataset or ID is sent, so nothing in this request narrows what is deleted; the Integer
    ' returned is whatever count the service reports.
    Return DirectCast(Me.Invoke(UserContext, "DeleteKamokuTaikeiList"), Integer)
  End Function

#End Region

#Region " InsertKamokuTaikeiList : 勘定科目体系の挿入 "

  ''' <summary>
  ''' 勘定科目体系の挿入
  ''' </summary>
  ''' <param name="UserContext">ユーザーコンテキスト</param>
  ''' <param name="ds">更新する勘定科目体系DataSet</param>
  ''' <returns>挿入した行数</returns>
  Public Function InsertKamokuTaikeiList(ByVal UserContext As UserContextData, _
                                         ByVal ds As ZaiKamokuTaikeiData) As Integer
    ' The dataset is sent as the one argument after the operation name, and the reply must be a
    ' boxed Integer for the DirectCast to succeed.
    Return DirectCast(Me.Invoke(UserContext, "InsertKamokuTaikeiList", ds), Integer)
  End Function

#End Region

#Region " GetKbnNameInfo : 区分名情報の取得 "

  ''' <summary>
  ''' 区分名情報の取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <param name="KbnNameID">区分名ID</param>
  ''' <param name="KbnNameItemID">区分名項目ID</param>
  ''' <returns>区分名情報DataSet</returns>
  Public Function GetKbnNameInfo(ByVal userContext As UserContextData, _
                                 ByVal KbnNameID As Integer, _
                                 ByVal KbnNameItemID As String) As ZaiKbnNameInfoData
    ' The keys are sent in the order KbnNameID, then KbnNameItemID; the first is an Integer and
    ' the second a String, so reordering them changes what the service receives in each position.
    Return DirectCast(Me.Invoke(userContext, "GetKbnNameInfo", KbnNameID, KbnNameItemID), ZaiKbnNameInfoData)
  End Function

#End Region

#Region " GetKamokuGenponCount : 現物カウントの取得 "

  ''' <summary>
  ''' 現物カウントの取得
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト</param>
  ''' <returns>DataTable</returns>
  Public Function GetKamokuGenponCount(ByVal userContext As UserContextData) As DataTable
    ' Returns a plain DataTable, not a typed dataset; DirectCast to a class also accepts a derived
    ' type, so a reply of a DataTable subclass passes.
    Return DirectCast(Me.Invoke(userContext, "GetKamokuGenponCount"), DataTable)
  End Function

#End Region

#Region " GetMaxNaibuID : 内部IDの最大値の取得 "

  ''' <summary>
  ''' 内部IDの最大値の取得
  ''' </summary>
  ''' <param name="usercontext">ユーザーコンテキスト</param>
  ''' <returns>内部IDの最大値</returns>
  Public Function GetMaxNaibuID(ByVal usercontext As UserContextData) As Integer
    ' Example: a reply of a boxed Integer 12 returns 12, but a boxed Short 12 throws
    ' InvalidCastException, because DirectCast unboxes only the exact type.
    Return DirectCast(Me.Invoke(usercontext, "GetMaxNaibuID"), Integer)
  End Function

#End Region

#Region " DuplicateGenponData : 旧内部IDのデータを複製 "

  ''' <summary>
  ''' 旧内部IDのデータを新内部IDとして複製
  ''' </summary>
  ''' <param name="usercontext">ユーザーコンテキスト</param>
  ''' <param name="OldNaibuID">コピー元の内部ID</param>
  ''' <param name="NewNaibuID">コピー先の内部ID</param>
  ''' <param name="TableName">テーブル名</param>
  ''' <returns>複製件数</returns>
  Public Function DuplicateGenponData(ByVal usercontext As UserContextData, _
                                      ByVal OldNaibuID As Integer, _
                                      ByVal NewNaibuID As Integer, _
                                      ByVal TableName As String) As Integer

    ' The IDs go out as OldNaibuID, then NewNaibuID, then TableName; both IDs are Integers, so
    ' swapping them here still compiles but sends the source and destination the other way round.
    Return DirectCast(Me.Invoke(usercontext, "DuplicateGenponData", OldNaibuID, NewNaibuID, TableName), Integer)

  End Function

#End Region

#Region " GetChohyoMishiyoKamokuCheckData : 帳票非使用科目チェック用データの取得 "

  ''' <summary>
  ''' 帳票非使用科目チェック用データの取得
  ''' </summary>
  ''' <param name="usercontext">ユーザコンテキスト</param>
  ''' <param name="chohyoNumber">帳票番号</param>
  ''' <param name="GenponKamokuTaikeiNaibuID">現物科目体系内部ID</param>
  ''' <returns>帳票非使用科目チェック用データ</returns>
  Public Function GetChohyoMishiyoKamokuCheckData(ByVal usercontext As UserContextData, _
                                                  ByVal chohyoNumber As Integer, _
                                                  ByVal GenponKamokuTaikeiNaibuID As Integer) As ZaiChohyoMishiyoKamokuCheckInfoData
    ' chohyoNumber comes before GenponKamokuTaikeiNaibuID in the argument list; both are Integers,
    ' so the compiler cannot catch them being passed in the wrong order.
    Return DirectCast(Me.Invoke(usercontext, "GetChohyoMishiyoKamokuCheckData", chohyoNumber, GenponKamokuTaikeiNaibuID), ZaiChohyoMishiyoKamokuCheckInfoData)
  End Function

#End Region

End Class
