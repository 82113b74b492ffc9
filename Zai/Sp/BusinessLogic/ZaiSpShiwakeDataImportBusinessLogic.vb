' Thin business-logic layer for the journal data import screen. Each public method creates a new
' data access object, passes its arguments through unchanged and returns that object's result, so
' no state is kept between calls. Screen loading, the import write, message text lookup and the
' extension-data check all go to ZaiSpShiwakeDataImportResultDac. The sub-account name and
' department internal ID lookups go to the shared Fw2 account and department data access classes.
' Nothing here validates arguments, checks for empty arrays or Nothing, or opens a transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' データ取込画面・仕訳データ取込ビジネスロジック
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpShiwakeDataImportBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 仕訳データ取込画面用データ取得ロジック対象
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>ZaiSpShiwakeDataImportResultData</returns>
    ''' <remarks></remarks>
    Public Function GetData(
        ByVal userContext As UserContextData) As ZaiSpShiwakeDataImportResultData

        Dim dac As New ZaiSpShiwakeDataImportResultDac

        ' The screen receives exactly what SelectData builds for the given user context, with no
        ' post-processing at this level.
        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' 仕訳データ取込対象処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="dataResult">ZaiSpShiwakeDataImportResultData</param>
    ''' <param name="dataShoriHoho">データ取込処理方法 True=標準　False=初回</param>
    ''' <param name="fromDateList">転記元期間From</param>
    ''' <param name="toDateList">転記元期間To</param>
    ''' <param name="tsukiList">選択月リスト</param>
    ''' <param name="shiwakeList">選択仕訳伝票種別</param>
    ''' <param name="isMultiUserEnable">マルチユーザー化しているか</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData,
                              ByVal dataResult As ZaiSpShiwakeDataImportResultData,
                              ByVal dataShoriHoho As Boolean,
                              ByVal fromDateList() As Date,
                              ByVal toDateList() As Date,
                              ByVal tsukiList() As Integer,
                              ByVal shiwakeList() As Integer,
                              ByVal isMultiUserEnable As Boolean)
        Dim dac As New ZaiSpShiwakeDataImportResultDac

        ' All eight arguments, including the parallel period-from, period-to, month and
        ' voucher-type arrays, are forwarded in the same order with no length or null check at
        ' this level.
        dac.WriteData(userContext, dataResult, _
                                   dataShoriHoho, _
                                   fromDateList, _
                                   toDateList, _
                                   tsukiList, _
                                   shiwakeList, _
                                   isMultiUserEnable)
    End Sub

    ''' <summary>
    ''' 補助科目名取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoCode">補助コード</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectHojoKamokuName(ByVal userContext As UserContextData,
                                         ByVal kamokuNaibuID As Integer,
                                         ByVal hojoCode As String) As ZaiHojoKamokuData
        Dim dac As New ZaiFw2HojoKamokuDac

        ' The lookup result is cast with CType, so a result of another type raises
        ' InvalidCastException while Nothing passes through as Nothing; the last three arguments
        ' are always Nothing, Nothing and 0.
        Return CType(dac.SelectInfoFW2HojoKamokuName(userContext, _
                                                    kamokuNaibuID, _
                                                    hojoCode, Nothing, Nothing, 0), ZaiHojoKamokuData)

    End Function

    ''' <summary>
    ''' 部門内部ID取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectBumonNaibuID(ByVal userContext As UserContextData,
                                         ByVal bumonCode As String) As CmmZaiKomonsakiBumonInfoData
        Dim dac As New CmmFw2ZaiKomonsakiBumonInfoDac

        ' Same pattern as the sub-account lookup: the department code goes in and the result is
        ' cast to CmmZaiKomonsakiBumonInfoData, with the same fixed trailing arguments.
        Return CType(dac.SelectInfoFW2KomonsakiBumonNaibuID(userContext, _
                                                            bumonCode, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)

    End Function

    ''' <summary>
    ''' 処理メッセージ用文字列取得ロジック
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="messageList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMessageText(ByVal userContext As UserContextData,
                                   ByVal messageList As Hashtable) As Hashtable

        Dim dac As New ZaiSpShiwakeDataImportResultDac
        ' The Hashtable of message keys goes to the data access object, and the Hashtable it
        ' returns is handed back directly.
        Return dac.GetMessageText(userContext, messageList)

    End Function

    ''' <summary>
    ''' 仕訳データ取込項目拡張データ存在確認処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeDenpyoExtensionDataUmu(ByVal userContext As UserContextData, ByVal checkTsukisu As String) As Boolean

        Dim dac As New ZaiSpShiwakeDataImportResultDac

        ' The month value arrives as a string and is passed on without parsing; the Boolean from
        ' the data access object is returned as is.
        Return dac.GetShiwakeDenpyoExtensionDataUmu(userContext, checkTsukisu)

    End Function

End Class
