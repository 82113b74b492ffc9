' Wraps the remote smart-input REST service, a local analysis server and the PDFium native library
' for the UI layer. Most public methods load the caller's online login data and corporate ID, copy
' them with their arguments into a request model, and send it through GetRequest or PostRequest.
' Those two helpers attach fixed credentials, read the UTF-8 JSON reply and deserialize it with
' Json.NET. The login data, the group info and the corporate ID are cached in instance fields, so
' one instance keeps reusing what it fetched first; GetLogin and GetFreeFormat clear the login
' cache before reloading it, and GetFintechInfo always refetches. The PDF members pin the file
' bytes, drive PDFium to render pages to PNG or to split a document into size-limited parts, and
' check PDFAbortRequested between pages.
Imports System.IO
Imports Newtonsoft.Json
Imports System.Net
Imports System.Web
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports System.Runtime.InteropServices

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway


Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechAnalysisResultModel

''' <summary>
''' The caches are per instance and not keyed by user context, so an instance belongs to one user; a
''' second user on the same instance would get the first user's login data, group info and corporate
''' ID.
''' </summary>
Public Class ZaiFwFintechUILogic
    Implements IDisposable

    ''' <summary>
    ''' Set by the first Dispose call; later calls skip the clearing step but set it again.
    ''' </summary>
    Private disposedValue As Boolean

    ''' <summary>
    ''' Filled by GetFintechInfo and reused through GetFintechInfoData; its FintechGroupID becomes
    ''' GroupID of the analysis, image, count and bank file requests and is the fallback corporate
    ''' ID.
    ''' </summary>
    Private fintechInfoData As ZaiFwFintechInfoResultModel = Nothing
    ''' <summary>
    ''' Loaded lazily by GethirobaData; its user ID and password are read back by the two properties
    ''' and go into most request URLs and models.
    ''' </summary>
    Private hirobaData As Jalnorex.Ixvorio.Framework.Data.HirobaLoginData = Nothing

    ' キャッシュ（同一インスタンスの二重採番防止）
    Private kigyoID As String = Nothing

    ''' <summary>
    ''' リソースの解放
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Only the first disposal clears the two cached models; kigyoID and the PDF fields are
        ' left as they are.
        If Not disposedValue Then
            If disposing Then
                fintechInfoData = Nothing
                hirobaData = Nothing
            End If
        End If
        disposedValue = True
    End Sub

    ''' <summary>
    ''' リソースを解放するのに使用します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal 破棄する As Boolean) に記述します。
        Dispose(True)
        ' プロセスをファイナライズから除外するには
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' オンラインユーザID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property HirobaUserID() As String
        Get
            ' Returns Nothing until some method that calls GethirobaData has run on this instance.
            If hirobaData Is Nothing Then
                Return Nothing
            End If
            Return hirobaData.HirobaUserID

        End Get
    End Property

    ''' <summary>
    ''' オンラインパスワード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property HirobaPassword() As String
        Get
            ' Same lazy rule as HirobaUserID: Nothing until login data has been loaded.
            If hirobaData Is Nothing Then
                Return Nothing
            End If
            Return hirobaData.HirobaPassword

        End Get
    End Property

    ''' <summary>
    ''' Always rereads the login setting, so a changed online user ID or password is picked up. A
    ''' missing or empty user ID returns a locally built result with an empty ReturnCode instead of
    ''' calling the service.
    ''' </summary>
    Public Function GetLogin(userContext As UserContextData) As ZaiFwFintechResultModel
        ' キャッシュをクリア 
        hirobaData = Nothing

        ' オンラインログインデータを取得 
        Me.GethirobaData(userContext)

        ' The comparison with String.Empty is also True when HirobaUserID is Nothing in Visual
        ' Basic, so both cases take this branch.
        If hirobaData Is Nothing OrElse hirobaData.HirobaUserID = String.Empty Then
            ' オンラインユーザーIDが未設定の場合 
            Dim ret As New ZaiFwFintechResultModel
            ret.ReturnCode = String.Empty
            ret.ReturnMessage = "サンプルID未指定"
            Return ret
        End If

        Dim url As String = GetAPI() + "common/getlogin?userID={0}&password={1}"
        ' Both values are URL-encoded so characters such as & or + in the password cannot break
        ' the query string.
        url = String.Format(url, HttpUtility.UrlEncode(hirobaData.HirobaUserID), HttpUtility.UrlEncode(hirobaData.HirobaPassword))

        Return Me.GetRequest(Of ZaiFwFintechResultModel)(url)

    End Function
    ''' <summary>
    ''' Rereads the login data and sends the user ID and password as the query of a GET to the Epap
    ''' endpoint of the second service; the reply is deserialized as ZaiFwFreeFormatApiModel through
    ''' the same GetRequest helper.
    ''' </summary>
    Public Function GetFreeFormat(userContext As UserContextData) As ZaiFwFreeFormatApiModel
        ' キャッシュをクリア 
        hirobaData = Nothing

        ' オンラインログインデータを取得 
        Me.GethirobaData(userContext)

        ' The AI-OCR service's address is the AiConnectApiUrl setting (as the fintech service's is FinTechApiUrl).
        Dim uri As String = RegUtil.GetSettingString("AiConnectApiUrl", "SystemInfo")
        Dim Url As String = uri + "Epap/GetAtypicalBannerUrl?UserID={0}&Password={1}"
        Url = String.Format(Url, HttpUtility.UrlEncode(hirobaData.HirobaUserID), HttpUtility.UrlEncode(hirobaData.HirobaPassword))

        Return Me.GetRequest(Of ZaiFwFreeFormatApiModel)(Url)

    End Function
    ''' <summary>
    ''' Refetches on every call and overwrites the cache that GetFintechInfoData consults, so
    ''' calling it directly refreshes FintechGroupID for every later request on this instance.
    ''' </summary>
    Public Function GetFintechInfo(userContext As UserContextData) As ZaiFwFintechInfoResultModel
        ' サービス区分の設定 
        Dim grouplID As String = ""
        Dim systemType As String
        ' systemType is 2 for cloud, 1 for remote and 0 otherwise. The cloud test runs first, so
        ' it wins when both hold, and only the cloud case sends LoginGroupID; the others send an
        ' empty loginGroupID.
        If Jalnorex.Ixvorio.Framework.UI.AccessController.Instance.isCloud() Then
            systemType = "2"
            grouplID = userContext.LoginGroupID
        ElseIf Jalnorex.Ixvorio.Framework.UI.AccessController.Instance.isRemote() Then
            systemType = "1"
        Else
            systemType = "0"
        End If


        ' オンラインログインデータを取得
        Me.GethirobaData(userContext)
        Dim url As String = GetAPI() + "common/getfintechInfo?systemType={0}&userID={1}&loginGroupID={2}"
        url = String.Format(url, HttpUtility.UrlEncode(systemType), HttpUtility.UrlEncode(hirobaData.HirobaUserID), HttpUtility.UrlEncode(grouplID))
        fintechInfoData = Me.GetRequest(Of ZaiFwFintechInfoResultModel)(url)
        Return fintechInfoData

    End Function

    ''' <summary>
    ''' オンラインユーザID
    ''' 単一法人法人の利用者の法人グループ情報問い合わせ
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupInfobyUserID(userContext As UserContextData) As ZaiFwFintechGroupInfoResultModel
        ' オンラインログインデータを取得
        Me.GethirobaData(userContext)
        ' Queries by the online user ID alone, taken from whatever login data is cached on this
        ' instance.
        Dim url As String = GetAPI() + "common/getgroupInfobyuserid?userID={0}"
        url = String.Format(url, HttpUtility.UrlEncode(hirobaData.HirobaUserID))
        Return Me.GetRequest(Of ZaiFwFintechGroupInfoResultModel)(url)

    End Function

    ''' <summary>
    ''' サムネイル画像を取得
    ''' </summary>
    ''' <param name="path"></param>
    ''' <param name="outputPath"></param>
    ''' <remarks></remarks>
    Public Sub GetThumbnail(path As String, outputPath As String)
        ' Sends the local file at path with WebClient.UploadFile, which posts it as a multipart
        ' form, and treats the reply bytes as an encoded image.
        Dim tuUrl As String = GetAPI() + "common/getthumbnail"
        tuUrl = String.Format(tuUrl, HttpUtility.UrlEncode(tuUrl))

        Dim tuC As New WebClient()
        tuC.Credentials = New NetworkCredential(GetServerUserID(), GetPassword())
        Dim tuR As Byte() = tuC.UploadFile(New Uri(tuUrl), path)

        ' The reply is decoded into a Bitmap and passed through GetExifInfoReflectionImage, and
        ' the image it returns is saved to outputPath. The nested Using blocks dispose the stream
        ' and both images even when Save throws.
        Using memoryStream As New MemoryStream(tuR)

            Using bitmap As New Bitmap(memoryStream)
                Using returnBitmap As System.Drawing.Image = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.GetExifInfoReflectionImage(bitmap)

                    returnBitmap.Save(outputPath)
                End Using
            End Using

        End Using

    End Sub

    ''' <summary>
    ''' 元画像を取得
    ''' </summary>
    ''' <param name="path"></param>
    ''' <param name="outputPath"></param>
    ''' <remarks></remarks>
    Public Sub GetFullimage(path As String, outputPath As String)
        ' Same flow as GetThumbnail against the getfullimage endpoint: upload the file, decode the
        ' reply, apply GetExifInfoReflectionImage and save to outputPath.
        Dim tuUrl As String = GetAPI() + "common/getfullimage"
        tuUrl = String.Format(tuUrl, HttpUtility.UrlEncode(tuUrl))

        Dim tuC As New WebClient()
        tuC.Credentials = New NetworkCredential(GetServerUserID(), GetPassword())
        Dim tuR As Byte() = tuC.UploadFile(New Uri(tuUrl), path)

        Using memoryStream As New MemoryStream(tuR)

            Using bitmap As New Bitmap(memoryStream)
                Using returnBitmap As System.Drawing.Image = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.GetExifInfoReflectionImage(bitmap)

                    returnBitmap.Save(outputPath)
                End Using
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' OCR結果を取得(自社OCR非使用時)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="fileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAnalysis(userContext As UserContextData, industryCD As String, fileName As String, page As Integer, imageData As Byte()) As ZaiFwFintechAnalysisResultModel
        ' Both caches must be loaded before the model is built, because GroupID and UserID are
        ' read straight from them.
        Me.GetFintechInfoData(userContext)
        Me.GethirobaData(userContext)

        Using model As New ZaiFwFintechAnalysisModel

            model.GroupID = fintechInfoData.FintechGroupID
            model.UserID = hirobaData.HirobaUserID
            model.IndustryCD = industryCD
            model.FileName = fileName
            model.Image = imageData
            Me.Get_KigyoID(userContext)
            ' A Nothing kigyoID compares equal to an empty string in Visual Basic, so both a
            ' missing and an empty corporate ID fall back to the Fintech group ID.
            If kigyoID <> "" Then
                model.KomonsakiGroupID = kigyoID
            Else
                model.KomonsakiGroupID = model.GroupID
            End If
            Dim url As String = GetAPI() + "imageanalysisv2/getanalysis"
            ' page is passed on so that the POST timeout grows with the page count; PostRequest
            ' shows the formula.
            Return Me.PostRequest(Of ZaiFwFintechAnalysisResultModel)(url, model, page)
        End Using
    End Function

    ''' <summary>
    ''' 解析結果の復元データを取得(written for this build: the receipt import asks the service for the
    ''' results of analyses whose answer did not reach this client, keyed by the image's hash text as the
    ''' screen keys its results; a refusal or an empty answer gives none)
    ''' </summary>
    Public Function GetApicateRecoveryData(userContext As UserContextData, scheduledSource As Integer?) As Dictionary(Of String, ZaiFwFintechAnalysisResultModel)
        Me.GetFintechInfoData(userContext)
        Me.GethirobaData(userContext)
        ' Json.NET writes the dictionary as a JSON object with these three keys; a Nothing
        ' scheduledSource becomes JSON null.
        Dim model As New Dictionary(Of String, Object) From {
            {"GroupID", fintechInfoData.FintechGroupID}, {"UserID", hirobaData.HirobaUserID}, {"ScheduledSource", scheduledSource}}
        Dim result As ApicateRecoveryResultModel = Me.PostRequest(Of ApicateRecoveryResultModel)(GetAPI() + "imageanalysisv2/getrecoverydata", model)
        ' A reply of Nothing, a ReturnCode other than 00 or a missing Results map all yield an
        ' empty dictionary, so callers can iterate without a null check. HTTP failures still throw
        ' from PostRequest.
        If result Is Nothing OrElse result.ReturnCode <> "00" OrElse result.Results Is Nothing Then
            Return New Dictionary(Of String, ZaiFwFintechAnalysisResultModel)
        End If
        Return result.Results
    End Function

    ''' <summary>
    ''' Private deserialization target for the recovery reply; Json.NET fills these properties from
    ''' the JSON fields of the same names.
    ''' </summary>
    Private Class ApicateRecoveryResultModel
        Public Property ReturnCode As String
        Public Property ReturnMessage As String
        Public Property Results As Dictionary(Of String, ZaiFwFintechAnalysisResultModel)
    End Class

    ''' <summary>
    ''' 画像追加（ファイルコミット）
    ''' </summary>
    ''' <param name="imageFileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AddImage(usercontext As UserContextData, imageFileName As String, slipDate As DateTime, imageData As Dictionary(Of Integer, Byte())) As ZaiFwFintechAnalysisAddImageResultModel
        Me.GetFintechInfoData(usercontext)
        Me.GethirobaData(usercontext)

        Using model As New ZaiFwFintechAnalysisAddImageModel
            model.GroupID = fintechInfoData.FintechGroupID
            model.UserID = hirobaData.HirobaUserID
            ' Only the base file name is sent, without its folder or extension.
            model.ImageFileName = Path.GetFileNameWithoutExtension(imageFileName)

            ' The slip date is compared with ToBasicJigyoNendo, but the shifted year below is
            ' built from ToJigyoNendo.
            If (usercontext.Komonsaki.ToBasicJigyoNendo < slipDate) Then
                'スキャン帳票の年月日が基本事業年度を超えた日であれば、基本事業年度+1年 - 1日
                model.BusinessYearFrom = DateAdd(DateInterval.Day, 1, usercontext.Komonsaki.ToJigyoNendo)
                ' From is the day after the current year's end, and To is one year after From
                ' minus one day. A year ending on the last day of March thus gives the first of
                ' April through the last day of March of the following year.
                model.BusinessYearTo = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Year, 1, model.BusinessYearFrom))
            Else
                model.BusinessYearFrom = usercontext.Komonsaki.FromJigyoNendo
                model.BusinessYearTo = usercontext.Komonsaki.ToJigyoNendo
            End If

            model.SlipDate = slipDate
            ' Json.NET serializes the dictionary with its integer keys as JSON property names and
            ' each byte array as base64 text.
            model.Images = imageData

            Dim url As String = GetAPI() + "imageanalysisv2/addimage"
            Return Me.PostRequest(Of ZaiFwFintechAnalysisAddImageResultModel)(url, model)

        End Using
    End Function

    ''' <summary>
    ''' 読取結果の利用回数を加算
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="maisuCount"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AddCount(usercontext As UserContextData, maisuCount As Integer, ImageKey As String) As ZaiFwFintechResultModel

        Me.GetFintechInfoData(usercontext)
        Me.GethirobaData(usercontext)


        Dim model As New ZaiFwFintechAnalysisAddCountModel
        model.GroupID = fintechInfoData.FintechGroupID
        model.UserID = hirobaData.HirobaUserID
        model.Count = maisuCount
        model.ImageKey = ImageKey

        ' UserType is 2 only for a cloud login whose user GroupKbn is 1 and whose working group
        ' differs from the login group. Otherwise it is 1 for a Komonsaki user and 0 for everyone
        ' else.
        If Jalnorex.Ixvorio.Framework.UI.AccessController.Instance.isCloud AndAlso usercontext.User.GroupKbn = "1" AndAlso usercontext.GroupID <> usercontext.LoginGroupID Then
            '単一法人利用者ではない、顧問先グループのログインで作業をする場合
            model.UserType = "2"
        Else
            If usercontext.User.IsKomonsakiUser Then
                model.UserType = "1"
            Else
                model.UserType = "0"
            End If
        End If


        '顧問先法人IDが存在するならば、それを使う
        Me.Get_KigyoID(usercontext)

        ' Same fallback as in GetAnalysis: a Nothing or empty corporate ID sends the Fintech group
        ' ID as KomonsakiGroupID.
        If kigyoID <> "" Then
            model.KomonsakiGroupID = kigyoID
        Else
            model.KomonsakiGroupID = model.GroupID
        End If

        Dim url As String = GetAPI() + "imageanalysisv2/addcount"
        Return Me.PostRequest(Of ZaiFwFintechResultModel)(url, model)
    End Function

    ''' <summary>
    ''' フィードバック情報を送信
    ''' </summary>
    ''' <param name="imageKey"></param>
    ''' <param name="inputData"></param>
    ''' <param name="outputData"></param>
    ''' <returns></returns>
    Public Function FeedBack(fintechGroupID As String, targetkigyoID As String, industryCD As String, imageKey As String,
                                  inputData As ZaiFwFintechAnalysisResultModel, outputData As ZaiFwFintechAnalysisResultModel) As ZaiFwFintechResultModel

        ' 共通データ(既にgetlogin時に収集された、もしくは管理されている)
        Dim model As New ZaiFwFintechAnalysisFeedBackModel
        ' Reads no cache: every ID comes from the arguments, so this works on a fresh instance.
        model.GroupID = fintechGroupID
        model.KomonsakiGroupID = targetkigyoID
        model.IndustryCD = industryCD
        model.ImageKey = imageKey
        model.InputData = inputData
        model.OutputData = outputData


        Dim url As String = GetAPI() + "imageanalysisv2/feedback"
        Return Me.PostRequest(Of ZaiFwFintechResultModel)(url, model)
    End Function

    ''' <summary>
    ''' Caches downloads in the roaming application data work folder as imageKey.jpeg. It downloads
    ''' only when that file is missing, so a file already there is returned as is.
    ''' </summary>
    Public Function GetFullImageFile(imageKey As String) As String
        Dim WorkFolder As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) +
                    "\JalnorexSoftware\ePAP\Temp\Work\"
        Dim filePath As String = WorkFolder + imageKey + ".jpeg"
        Dim isDownloadNeed As Boolean = False

        ' A folder that was just created cannot hold the file yet, so creating it also means a
        ' download.
        If Not Directory.Exists(WorkFolder) Then
            Directory.CreateDirectory(WorkFolder)
            isDownloadNeed = True
        Else
            If Not File.Exists(filePath) Then
                isDownloadNeed = True
            End If
        End If

        If isDownloadNeed Then
            Dim url As String = GetAPI() + "imageanalysis/getfullimage?imageKey=" + imageKey
            Dim wcl As New WebClient
            ' DownloadFile writes straight to filePath and throws on failure; the returned path is
            ' the same whether or not a download ran.
            wcl.DownloadFile(url, filePath)

        End If
        Return filePath
    End Function
    ''' <summary>
    ''' 口座リストを取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAccountList(userContext As UserContextData) As ZaiFwFintechAccountListResultModel

        ' The zaim endpoints take the corporate ID as groupID with no fallback to the Fintech
        ' group ID. A Nothing kigyoID is passed through UrlEncode into String.Format and so goes
        ' out as an empty value.
        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Dim url As String = GetAPI() + "zaim/getaccountlist?groupID={0}&userID={1}"
        url = String.Format(url, HttpUtility.UrlEncode(kigyoID), HttpUtility.UrlEncode(hirobaData.HirobaUserID))
        Return Me.GetRequest(Of ZaiFwFintechAccountListResultModel)(url)
    End Function
    ''' <summary>
    ''' 大分類区分リストを取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCategoryList(userContext As UserContextData) As ZaiFwFintechCategoryListResultModel

        ' Same query shape and IDs as GetAccountList, against the category list endpoint.
        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Dim url As String = GetAPI() + "zaim/getcategorylist?groupID={0}&userID={1}"
        url = String.Format(url, HttpUtility.UrlEncode(kigyoID), HttpUtility.UrlEncode(hirobaData.HirobaUserID))
        Return Me.GetRequest(Of ZaiFwFintechCategoryListResultModel)(url)
    End Function
    ''' <summary>
    ''' 小分類区分リストを取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetGenreList(userContext As UserContextData) As ZaiFwFintechGenreListResultModel

        ' Same query shape and IDs as GetAccountList, against the genre list endpoint.
        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Dim url As String = GetAPI() + "zaim/getgenrelist?groupID={0}&userID={1}"
        url = String.Format(url, HttpUtility.UrlEncode(kigyoID), HttpUtility.UrlEncode(hirobaData.HirobaUserID))
        Return Me.GetRequest(Of ZaiFwFintechGenreListResultModel)(url)
    End Function
    ''' <summary>
    ''' 入出金リストを取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetMoneyList(userContext As UserContextData, fromDate As DateTime, toDate As DateTime, accountID As String) As ZaiFwFintechMoneyListResultModel

        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Dim url As String = GetAPI() + "zaim/getmoneylist?groupID={0}&userID={1}&fromDate={2}&toDate={3}&accountID={4}"
        ' Only the date part is sent, as yyyyMMdd text; the time of day is dropped, and accountID
        ' is encoded like the IDs.
        url = String.Format(url, HttpUtility.UrlEncode(kigyoID), HttpUtility.UrlEncode(hirobaData.HirobaUserID),
                             HttpUtility.UrlEncode(fromDate.ToString("yyyyMMdd")), HttpUtility.UrlEncode(toDate.ToString("yyyyMMdd")), HttpUtility.UrlEncode(accountID))
        Return Me.GetRequest(Of ZaiFwFintechMoneyListResultModel)(url)
    End Function
    ''' <summary>
    ''' Returns the corporate ID when one is found, otherwise the Fintech group ID. This is the same
    ''' fallback used for KomonsakiGroupID in the analysis and count requests.
    ''' </summary>
    Public Function GetKigyoIdSetFinUserID(UserContext As UserContextData) As String
        Me.Get_KigyoID(UserContext)
        If kigyoID = "" Then
            Me.GetFintechInfoData(UserContext)
            Return Me.fintechInfoData.FintechGroupID
        Else
            Return kigyoID
        End If

    End Function
    ''' <summary>
    ''' Turns a missing corporate ID into String.Empty so callers never receive Nothing.
    ''' </summary>
    Public Function GetKigyoID(userContext As UserContextData) As String
        Me.Get_KigyoID(userContext)
        If kigyoID Is Nothing Then
            ' データ無し 
            Return String.Empty
        Else
            Return kigyoID
        End If
    End Function

    ''' <summary>
    ''' Returns the online user ID from the cached login data, loading it first when needed.
    ''' </summary>
    Public Function GetJalnorexID(userContext As UserContextData) As String
        Me.GethirobaData(userContext)
        Return hirobaData.HirobaUserID
    End Function
    Public Function BankFileDataConvert(userContext As UserContextData, filePath As String, industryCD As String) As ZaiFwFintechBankFileDataConvertResultModel

        Me.GetFintechInfoData(userContext)
        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Dim result As ZaiFwFintechBankFileDataConvertResultModel
        Using model As New ZaiFwFintechBankFileDataConvertModel
            ' fintechInfoData is loaded above when it is not yet cached on this instance.
            model.GroupID = fintechInfoData.FintechGroupID
            ' A Nothing or empty corporate ID falls back to the Fintech group ID, as in
            ' GetAnalysis.
            If kigyoID <> "" Then
                model.KomonsakiGroupID = kigyoID
            Else
                model.KomonsakiGroupID = model.GroupID
            End If

            model.UserID = hirobaData.HirobaUserID
            model.IndustryCD = industryCD
            model.FromJigyoNendo = userContext.Komonsaki.FromJigyoNendo
            model.ToJigyoNendo = userContext.Komonsaki.ToJigyoNendo
            ' The whole file is read into memory and sent as a byte array. Json.NET writes that as
            ' base64 text, about four bytes per three, so a 3,000,000 byte file adds about
            ' 4,000,000 bytes to the body.
            model.ImportData = File.ReadAllBytes(filePath)
            model.IsCredit = 1

            result = Me.PostRequest(Of ZaiFwFintechBankFileDataConvertResultModel)(GetAPI() + "bankfile/convert", model)
        End Using

        Return result

    End Function
    ''' <summary>
    ''' Posts the caller's model unchanged; no cached IDs are added.
    ''' </summary>
    Public Function BankFileFeedBack(feedBackData As ZaiFwFintechBankFileDataFeedBackModel) As ZaiFwFintechResultModel
        Return Me.PostRequest(Of ZaiFwFintechResultModel)(GetAPI() + "bankfile/feedback", feedBackData)

    End Function


    ''' <summary>
    ''' Checks reachability with a HEAD request to the FinTechApiUrl root rather than to an API
    ''' path, so no body is transferred.
    ''' </summary>
    Public Function GetWebConnectFintech(ByVal userContext As UserContextData) As Boolean
        Try
            ' Create a HttpWebRequest object for the site root.
            Dim request As HttpWebRequest = CType(WebRequest.Create(RegUtil.GetSettingString("FinTechApiUrl", "SystemInfo")), HttpWebRequest)

            ' Send a 'HEAD' request to only check the response headers.
            request.Method = "HEAD"
            'タイムアウト 
            Dim strValue As String = RegUtil.GetSettingString("ServerAliveCheckTimeout", Nothing) + ""
            ' Appending an empty string turns a Nothing setting into "", so Length is safe. An
            ' empty value gives 30 seconds, and a value that is not an integer makes CType throw,
            ' which the Catch turns into False.
            request.Timeout = If((strValue.Length) = 0, 30 * 1000, CType(strValue, Integer))

            ' GetResponse throws for 4xx and 5xx statuses, so those reach the Catch; only a 200
            ' reply returns True.
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                ' If the status code is 'OK', return true.
                Return (response.StatusCode = HttpStatusCode.OK)
            End Using
        Catch e As Exception
            ' Every failure is logged with the full exception text and reported as False instead
            ' of being rethrown.
            Logger.Instance.WriteLine(LogLevel.Error, "スマート・インプット処理用サーバに接続できませんでした。" + vbCrLf + e.ToString)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' 顧問先法人ID取得 
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub Get_KigyoID(userContext As UserContextData)
        ' 取得済み
        If kigyoID Is Nothing Then
            ' Only a non-empty CorporateID is cached. With no rows or an empty value, kigyoID
            ' stays Nothing and every later call queries again.
            Dim mCorpLogic As New FwkKomonsakiUtilLogicGW
            ' 顧問先法人IDを取得 
            Dim dstResult As DataSet = mCorpLogic.GetKomonsakiValue(userContext)

            ' 顧問先法人ID 
            If dstResult.Tables(0) IsNot Nothing AndAlso dstResult.Tables(0).Rows.Count > 0 Then
                ' Only the first row of the first table is read; NullReplace.NStr is applied
                ' before the empty check.
                If NullReplace.NStr(dstResult.Tables(0).Rows(0)("CorporateID")) <> "" Then
                    kigyoID = NullReplace.NStr(dstResult.Tables(0).Rows(0)("CorporateID"))
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fintechグループ基本情報取得 
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub GetFintechInfoData(userContext As UserContextData)
        ' Fetches the group info once per instance; later calls reuse it until GetFintechInfo is
        ' called again.
        If fintechInfoData Is Nothing Then
            fintechInfoData = GetFintechInfo(userContext)
        End If
    End Sub
    ''' <summary>
    '''  スマート・インプット関連のIDをオンラインサービスから取得
    ''' </summary>
    '''
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Sub GethirobaData(userContext As UserContextData)

        ' The login setting is looked up for the context's own UserID. Once loaded it is kept
        ' until GetLogin, GetFreeFormat or Dispose clears it.
        If hirobaData Is Nothing Then
            ' Hirobaログイン設定データを取得 
            Dim logic As New FwkHirobaLogicGW
            hirobaData = logic.GetLoginSetting(userContext, userContext.User.UserID)
        End If
    End Sub

    ''' <summary>
    ''' REST API GET処理
    ''' </summary>
    ''' <param name="url"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRequest(Of T As New)(url As String) As T
        ' The new T only gives result a value before the request; it is replaced by whatever the
        ' deserializer returns.
        Dim result As New T


        ' 最初のリクエストを作成 
        Dim firstReq As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)

        ' BASIC認証情報を設定 
        firstReq.Credentials = New NetworkCredential(GetServerUserID(), GetPassword())

        ' APIコール設定(GET,POST) 
        firstReq.Method = "GET"

        ' HttpWebRequest.Timeout is in milliseconds; the same setting drives every remote request.
        firstReq.Timeout = GetAPITimeout()

        ' リクエスト送信 
        Using firstRes As HttpWebResponse = CType(firstReq.GetResponse(), HttpWebResponse)
            Using resStream As Stream = firstRes.GetResponseStream()
                ' The body is always decoded as UTF-8, whatever charset the response declares.
                Using resStreamReader As StreamReader = New StreamReader(resStream, System.Text.Encoding.GetEncoding("UTF-8"))

                    Dim firstResult As String = resStreamReader.ReadToEnd()
                    result = JsonConvert.DeserializeObject(Of T)(firstResult)
                End Using ' using Res StreamReader
            End Using ' using Res
        End Using ' using Req 
        Return result
    End Function

    Private Function PostRequest(Of T As New)(url As String, jsonCon As Object) As T
        ' Single-page form: page 1 keeps the base timeout unchanged.
        Return Me.PostRequest(Of T)(url, jsonCon, 1)
    End Function
    ''' <summary>
    ''' REST API POST処理
    ''' </summary>
    ''' <param name="url"></param>
    ''' <param name="jsonCon"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PostRequest(Of T As New)(url As String, jsonCon As Object, page As Integer) As T
        Dim Communication_TimeOut As Integer = GetAPITimeout()

        ' APIコール結果初期化 
        Dim firstResult As New T

        ' 最初のリクエストを作成 
        Dim firstReq As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)

        Dim encoding As New System.Text.UTF8Encoding

        ' BASIC認証情報を設定 
        firstReq.Credentials = New NetworkCredential(GetServerUserID(), GetPassword())

        ' APIコール設定(GET,POST)
        firstReq.Method = "Post"
        firstReq.ContentType = "application/json"
        ' For page 1 the timeout is the base value; each extra page adds 80 percent of it. A base
        ' of 60000 ms with page 3 gives 60000 + CInt(60000 * 2 * 0.8) = 156000 ms. Very large page
        ' counts overflow CInt and throw.
        firstReq.Timeout = If(page = 1, Communication_TimeOut, Communication_TimeOut + CInt(Communication_TimeOut * (page - 1) * 0.8))

        ' ボディデータを設定 
        Dim sendData As String = JsonConvert.SerializeObject(jsonCon)
        ' UTF8Encoding.GetBytes never adds a byte order mark, so the body starts directly with the
        ' JSON text.
        Dim postData As Byte() = encoding.GetBytes(sendData)
        ' The body must be written and the stream closed before GetResponse sends the request.
        Using reqStream As Stream = firstReq.GetRequestStream()
            reqStream.Write(postData, 0, postData.Length)
            reqStream.Close()
        End Using

        ' リクエスト送信 
        Using firstRes As HttpWebResponse = CType(firstReq.GetResponse(), HttpWebResponse)
            Using resStream As Stream = firstRes.GetResponseStream()
                Using resStreamReader As StreamReader = New StreamReader(resStream, System.Text.Encoding.GetEncoding("UTF-8"))

                    ' 取得値はJSON形式にてそのままバインド 
                    sendData = resStreamReader.ReadToEnd()
                    'JSON文字列転記 
                    firstResult = JsonConvert.DeserializeObject(Of T)(sendData)
                End Using ' using Res StreamReader
            End Using ' using Res
        End Using 'using Req 

        ' The reply body is deserialized into T exactly as received; no ReturnCode is checked
        ' here.
        Return firstResult
    End Function

    ''' <summary>
    ''' スマート・インプットAPI(共通入力)を取得 
    ''' </summary>
    ''' <returns></returns>
    Private Function GetAPI() As String
        Dim apiUrl As String
        ' The setting must end with a slash, because api/fintechapi/ is appended directly and
        ' every endpoint name is appended after that.
        apiUrl = RegUtil.GetSettingString("FinTechApiUrl", "SystemInfo") + "api/fintechapi/"

        Return apiUrl
    End Function

    Private Function GetAPITimeout() As Integer
        ' The registry text goes through NullReplace.NInt; the result is the millisecond timeout
        ' for remote requests and the base of the local server timeouts.
        Return NullReplace.NInt(RegUtil.GetSettingString("FinTechApiRequestTimeout", "SystemInfo"))
    End Function

    ''' <summary>
    ''' サブシステムFINTECHサーバユーザIDを取得 
    ''' </summary>
    ''' <returns></returns>
    Private Function GetServerUserID() As String
        ' Both credential helpers return constant strings, and every remote request builds its
        ' NetworkCredential from them.
        Return "<SERVER_USER_ID>"
    End Function

    ''' <summary>
    ''' サブシステムFINTECHサーバユーザパスワードを取得 
    ''' </summary>
    ''' <returns></returns>
    Private Function GetPassword() As String
        Return "<SERVER_PASSWORD>"
    End Function
#Region " 請求書用スマート読取インタフェース "
    ''' <summary>
    ''' 利用者登録ユーザ番号取得
    ''' </summary>
    ''' <param name="pram">取得条件</param>
    ''' <param name="result">結果格納用データテーブル</param>
    ''' <returns>空文字列の場合API呼び出し成功。それ以外はエラーメッセージ。</returns>
    Public Function GetTodayInvoiceInfoData(pram As ZaiFwGetRegistratedNumberModel, ByRef result As ZaiTodayInvoiceInfoData) As String

        'API呼び出し
        Dim res As ZaiFwRegistratedNumberResultModel = GetRegistratedNumberData(pram)

        '通常のレスポンスコードは00か90

        'メモ：本テーブルは取得実施日時（NUpdateDate)が更新されるたびにレコードが増えるのが特徴

        For Each regMdl As ZaiFwRegistratedNumberModel In res.RegistratedNumbers

            ' Rows with other codes are skipped. For each accepted row, the table row with the
            ' same registered number and update date is reused or a new one is added, and then its
            ' other columns are overwritten with the latest values.
            If regMdl.ReturnCode = "00" OrElse regMdl.ReturnCode = "90" Then

                '228 2023.11.27 ファインテック変更対応 Start
                Dim objDate As Object = DateConvert(regMdl.UpdateDate, True)
                ' The update date is converted with isLowValue True, so a blank or unparsable date
                ' becomes the fixed low date and CDate never sees DBNull. That keeps the key
                ' lookup valid.
                Dim dt As ZaiTodayInvoiceInfoData.T_ZaiTodayInvoiceInfoRow = result.T_ZaiTodayInvoiceInfo.FindByRegistratedNumberUpdateDate(regMdl.RegistratedNumber, CDate(objDate))
                If dt Is Nothing Then
                    dt = result.T_ZaiTodayInvoiceInfo.NewT_ZaiTodayInvoiceInfoRow
                    dt.RegistratedNumber = regMdl.RegistratedNumber
                    dt.NUpdateDate = objDate
                    result.T_ZaiTodayInvoiceInfo.AddT_ZaiTodayInvoiceInfoRow(dt)
                End If

                dt.Process = regMdl.Process
                dt.Correct = regMdl.Correct

                ' These dates are converted with isLowValue False, so blank or unparsable values
                ' are stored as DBNull.
                dt.NRegistrationDate = DateConvert(regMdl.RegistrationDate)
                dt.NDisposalDate = DateConvert(regMdl.DisposalDate)
                dt.NExpireDate = DateConvert(regMdl.ExpireDate)
                dt.Name = regMdl.Name
                '228 2023.11.27 ファインテック変更対応 End

            End If

        Next

        '正常終了の場合戻り値なし
        If res.ReturnCode = "00" Then
            ' Only an overall ReturnCode of 00 counts as success. Any other code returns the
            ' service message, even though accepted rows were already merged into result.
            Return String.Empty
        End If

        Return res.ReturnMessage


    End Function

    ''' <summary>
    ''' 利用者登録ユーザ番号取得
    ''' </summary>
    ''' <param name="pram">取得条件</param>
    ''' <returns></returns>
    Private Function GetRegistratedNumberData(pram As ZaiFwGetRegistratedNumberModel) As ZaiFwRegistratedNumberResultModel

        Dim url As String = GetAPI() + "invoice/getregistratednumberlist"

        ' Posts the condition model unchanged; no cached login data is added.
        Dim result = Me.PostRequest(Of ZaiFwRegistratedNumberResultModel)(url, pram)

        Return result

    End Function

    ''' <summary>
    ''' Returns Object so the one helper can supply either a DateTime or DBNull for DataRow columns.
    ''' </summary>
    Private Function DateConvert(target As String, Optional ByVal isLowValue As Boolean = False) As Object

        ' Blank or whitespace-only input never reaches the parse.
        If target Is Nothing OrElse target.Trim = "" Then
            If isLowValue Then
                Return New DateTime(1900, 1, 1)
            Else
                Return DBNull.Value
            End If
        End If

        Dim result As DateTime
        ' Inserting at index 6 first keeps index 4 in place, turning yyyyMMdd text into yyyy/MM/dd
        ' for TryParse. Input of fewer than six characters makes Insert throw instead of returning
        ' the low value.
        If DateTime.TryParse(target.Insert(6, "/").Insert(4, "/"), result) Then
            Return result
        Else
            If isLowValue Then
                Return New DateTime(1900, 1, 1)
            Else
                Return DBNull.Value
            End If
        End If

    End Function

#End Region

#Region " スマート会計連携インタフェース "

    ''' <summary>
    ''' スマート会計データ選択情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="ServiceType">サービス種別</param>
    ''' <returns>実行結果</returns>
    Public Function GetSmartAccountingSelectData(ByVal userContext As UserContextData,
        ByVal ServiceType As String) As ZaiFwSharedImportResultAccountingDataSelectModel

        ' Returns Nothing without calling the service when no corporate ID is found, so callers
        ' must handle a Nothing result.
        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        If kigyoID Is Nothing OrElse kigyoID.Equals(String.Empty) Then
            Return Nothing
        End If

        Using model As New ZaiFwSharedImportAccountingDataSelectModel

            model.ServiceType = ServiceType
            model.JalnorexID = hirobaData.HirobaUserID
            model.CorpGroupID = kigyoID

            Dim url As String = GetAPI() + "accounting/getdataselectinfo"
            Return Me.PostRequest(Of ZaiFwSharedImportResultAccountingDataSelectModel)(url, model)

        End Using

    End Function

    ''' <summary>
    ''' スマート会計データ取得
    ''' </summary>
    Public Function GetSmartAccountingData(ByVal userContext As UserContextData,
        ByVal fromDate As DateTime, ByVal toDate As DateTime, ByVal serviceType As String,
        ByVal groupModel As ZaiFwSharedImportDataSelectGroupModel, ByVal includeAutoAnalysis As Boolean) As ZaiFwSharedImportResultAccountingDataModel

        ' Unlike the select call, this sends even when kigyoID is Nothing; CorpGroupID is then
        ' serialized as null.
        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Using model As New ZaiFwSharedImportAccountingDataModel

            model.ServiceType = serviceType
            model.JalnorexID = hirobaData.HirobaUserID
            ' GroupID comes from the group chosen by the caller, not from the cached Fintech info.
            model.GroupID = groupModel.GroupID
            model.CorpGroupID = kigyoID
            model.FromDate = fromDate
            model.ToDate = toDate
            model.IncludeAutoAnalysis = includeAutoAnalysis

            Dim url As String = GetAPI() + "accounting/getdata"
            Return Me.PostRequest(Of ZaiFwSharedImportResultAccountingDataModel)(url, model)

        End Using

    End Function

    ''' <summary>
    ''' スマート会計既登録画像取得
    ''' </summary>
    Public Function GetSmartAccountingImages(ByVal userContext As UserContextData,
        ByVal serviceType As String, ByVal imageKey As String) As ZaiFwSharedImportResultAccountingImagesModel

        ' userContext is not used; the service type and image key alone form the query.
        Dim url As String = GetAPI() + "accounting/getimages?ServiceType={0}&ImageKey={1}"
        url = String.Format(url, HttpUtility.UrlEncode(serviceType), HttpUtility.UrlEncode(imageKey))
        Return Me.GetRequest(Of ZaiFwSharedImportResultAccountingImagesModel)(url)

    End Function

    ''' <summary>
    ''' スマート会計新規画像登録
    ''' </summary>
    Public Function AddSmartImage(ByVal userContext As UserContextData, ByVal serviceType As String,
        ByVal groupModel As ZaiFwSharedImportDataSelectGroupModel, ByVal denpyoDate As DateTime, ByVal fileName As String, ByVal imageKey As String,
        ByVal saveMode As Boolean) As ZaiFwSharedImportResultAccountingAddImagesModel

        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Using model As New ZaiFwSharedImportAccountingAddImagesModel

            model.ServiceType = serviceType
            model.JalnorexID = hirobaData.HirobaUserID
            model.GroupID = groupModel.GroupID
            ' Unlike AddImage, the business year is always the current one and is not shifted by
            ' the slip date.
            model.BusinessYearFrom = userContext.Komonsaki.FromJigyoNendo
            model.BusinessYearTo = userContext.Komonsaki.ToJigyoNendo
            model.SlipDate = denpyoDate
            model.FileName = fileName
            model.ImageKey = imageKey
            model.SaveMode = saveMode

            Dim url As String = GetAPI() + "accounting/addimages"
            Return Me.PostRequest(Of ZaiFwSharedImportResultAccountingAddImagesModel)(url, model)

        End Using

    End Function

    ''' <summary>
    ''' スマート会計仕訳確定
    ''' </summary>
    Public Function SmartAccountingConfirm(ByVal userContext As UserContextData, ByVal serviceType As String,
        ByVal groupModel As ZaiFwSharedImportDataSelectGroupModel, ByVal fileID As String,
        ByVal billingCount As Integer, ByVal detailNos As List(Of Integer), ByVal fintechImageKey As String) As ZaiFwSharedImportResultAccountingConfirmModel

        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Using model As New ZaiFwSharedImportAccountingConfirmModel

            model.ServiceType = serviceType
            model.JalnorexID = hirobaData.HirobaUserID
            model.GroupID = groupModel.GroupID
            ' As in the other accounting calls, GroupID comes from the chosen group and
            ' CorpGroupID from the cached corporate ID.
            model.CorpGroupID = kigyoID

            model.FileID = fileID
            model.BillingCount = billingCount
            ' The detail numbers are serialized as a JSON array in list order.
            model.DetailNos = detailNos
            model.FintechImageKey = fintechImageKey

            Dim url As String = GetAPI() + "accounting/confirm"
            Return Me.PostRequest(Of ZaiFwSharedImportResultAccountingConfirmModel)(url, model)

        End Using

    End Function
    ''' <summary>
    ''' 取込済データのロック解除処理 
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function UnlockSmartAccountingData(ByVal userContext As UserContextData, ByVal serviceType As String,
        ByVal groupModel As ZaiFwSharedImportDataSelectGroupModel, ByVal fileIDs As List(Of String)) As ZaiFwSharedImportResultAccountingUnLockModel

        Me.GethirobaData(userContext)
        Me.Get_KigyoID(userContext)

        Using model As New ZaiFwSharedImportAccountingUnLockModel

            model.ServiceType = serviceType
            model.JalnorexID = hirobaData.HirobaUserID
            model.GroupID = groupModel.GroupID
            ' fileIDs is sent as a JSON array, so several imported files are unlocked in one
            ' request.
            model.CorpGroupID = kigyoID
            model.FileIDs = fileIDs
            Dim url As String = GetAPI() + "accounting/unlock"
            Return Me.PostRequest(Of ZaiFwSharedImportResultAccountingUnLockModel)(url, model)

        End Using

    End Function
    ''' <summary>
    ''' 登録済画像のパスリストを取得する。 
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="imageKey">ImageKey</param>
    ''' <returns>既登録画像パスリスト</returns>
    Public Function GetSmartShiwakeImages(ByVal userContext As UserContextData, ByVal imageKey As String) As List(Of String)
        Dim returnList As New List(Of String)

        Dim workFolderPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) +
                    "\JalnorexSoftware\ePAP\Temp\Work\"
        ' This is the same work folder that GetFullImageFile uses.
        If Not Directory.Exists(workFolderPath) Then Directory.CreateDirectory(workFolderPath)

        Dim folda As New DirectoryInfo(workFolderPath)

        ' Any file whose name starts with imageKey counts as a cached copy. When at least one
        ' exists, the service is not called.
        Dim files As FileInfo() = folda.GetFiles(imageKey + "*")
        ' A nonzero Length converts to True, so this tests for a non-empty result.
        If files.Length Then
            For Each file As FileInfo In files
                returnList.Add(file.FullName)
            Next

        Else

            Dim url As String = GetAPI() + "accounting/getshiwakeimages?ImageKey={0}"
            url = String.Format(url, HttpUtility.UrlEncode(imageKey))
            Dim result As ZaiFwSharedImportResultShiwakeImagesModel = Me.GetRequest(Of ZaiFwSharedImportResultShiwakeImagesModel)(url)

            For Each item As KeyValuePair(Of Integer, Byte()) In result.images
                ' Each image is named imageKey_ plus its integer key padded to six digits, so key
                ' 3 gives imageKey_000003.jpg. The name sort below then matches numeric order for
                ' keys up to 999999.
                Dim imagePath As String = Path.Combine(workFolderPath, String.Format("{0}_{1:D6}.jpg", imageKey, item.Key))
                File.WriteAllBytes(imagePath, item.Value)
                returnList.Add(imagePath)
            Next

        End If

        ' Sorting by file name alone gives cached and freshly downloaded lists the same order.
        Return returnList.OrderBy(Of String)(Function(x) Path.GetFileName(x)).ToList

    End Function

#End Region

#Region " 汎用インポートインターフェース "

    ''' <summary>
    ''' Sends only the online user ID and the file bytes; the reply is read as the same accounting
    ''' data model that GetSmartAccountingData returns.
    ''' </summary>
    Public Function SharedFileImport(ByVal userContext As UserContextData, ByVal filePath As String) As ZaiFwSharedImportResultAccountingDataModel

        ' common
        Me.GethirobaData(userContext)

        Dim Result As ZaiFwSharedImportResultAccountingDataModel
        Using CModel As New ZaiFwSharedImportFileDataConvertModel

            ' common 
            CModel.UserID = hirobaData.HirobaUserID

            ' bank file data 
            CModel.ImportData = File.ReadAllBytes(filePath)

            Result = Me.PostRequest(Of ZaiFwSharedImportResultAccountingDataModel)(GetAPI() + "sharedfile/convert", CModel)

        End Using
        Return Result
    End Function


#End Region

#Region " PDF分割・画像化インタフェース "

    ''' <summary>
    ''' Reset to False at the start of each export and split, and checked before each page, so
    ''' setting it during a run stops the loop before the next page.
    ''' </summary>
    Private _PDFAbortRequested As Boolean
    Public Property PDFAbortRequested() As Boolean
        Get
            Return _PDFAbortRequested
        End Get
        Set(value As Boolean)
            _PDFAbortRequested = value
        End Set
    End Property

    ''' <summary>
    ''' ReturnCode is 0 on success or a PDFium error code; ReturnFileName lists output paths.
    ''' </summary>
    Public Class ExportPDFToImagesResult
        Public Property ReturnCode As Integer
        Public Property ReturnFileName As List(Of String)
    End Class

    ''' 定数・API宣言（必要最小限）
    Private Const FPDF_ANNOT As Integer = &H1
    ''' <summary>
    ''' Combined with FPDF_ANNOT as the render flags, so PDFium draws annotations and uses
    ''' LCD-optimized text.
    ''' </summary>
    Private Const FPDF_LCD_TEXT As Integer = &H2
    Private Const FPDF_SAVE_INCREMENTAL As UInteger = &H1
    ''' <summary>
    ''' Save flag used by SaveDocumentToMemory, so each copy is written as a full document rather
    ''' than an incremental update.
    ''' </summary>
    Private Const FPDF_SAVE_NO_INCREMENTAL As UInteger = &H2


    ''' <summary>
    ''' The buffer belongs to the caller and must stay valid and unmoved until FPDF_CloseDocument,
    ''' which is why both callers pin the byte array.
    ''' </summary>
    <DllImport("pdfium.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_LoadMemDocument(data As IntPtr, size As Integer, password As String) As IntPtr
    End Function
    ''' <summary>
    ''' Must run before other PDFium calls; both PDF entry points call it at the start of each run.
    ''' </summary>
    <DllImport("pdfium.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDF_InitLibrary()
    End Sub
    <DllImport("pdfium.dll", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_LoadDocument(file_path As String, password As String) As IntPtr
    End Function
    ' FPDF_CloseDocument の DllImport を改正
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDF_CloseDocument(document As IntPtr)
    End Sub

    ''' <summary>
    ''' Returns the code of the last failed PDFium call; used for ReturnCode and in exception texts.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_GetLastError() As Integer
    End Function

    ''' <summary>
    ''' Releases a page from FPDF_LoadPage; called in a Finally so each loaded page is closed once.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDF_ClosePage(page As IntPtr)
    End Sub

    ''' <summary>
    ''' color is 0xAARRGGBB, so the value used below is opaque white.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDFBitmap_FillRect(bitmap As IntPtr, left As Integer, top As Integer, width As Integer, height As Integer, color As UInteger)
    End Sub

    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_GetPageCount(doc As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' page_index is 0-based here, unlike the 1-based range strings of FPDF_ImportPages.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_LoadPage(doc As IntPtr, page_index As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' Width and height are in points of 1/72 inch, which is why rendering scales by DPI / 72.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_GetPageWidth(page As IntPtr) As Double
    End Function

    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_GetPageHeight(page As IntPtr) As Double
    End Function

    ''' <summary>
    ''' alpha 1 asks for a 32-bit bitmap with an alpha channel; IntPtr.Zero means failure.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDFBitmap_Create(width As Integer, height As Integer, alpha As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' Frees a bitmap from FPDFBitmap_Create; its buffer pointer is invalid afterwards.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDFBitmap_Destroy(bitmap As IntPtr)
    End Sub

    ''' <summary>
    ''' The buffer belongs to the bitmap and is valid only until FPDFBitmap_Destroy.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDFBitmap_GetBuffer(bitmap As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Row length in bytes, which can exceed width times 4, so rows are copied one at a time.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDFBitmap_GetStride(bitmap As IntPtr) As Integer
    End Function


    ''' <summary>
    ''' Draws the page scaled to size_x by size_y pixels into the bitmap; rotate 0 means no
    ''' rotation.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDF_RenderPageBitmap(bitmap As IntPtr, page As IntPtr, start_x As Integer, start_y As Integer, size_x As Integer, size_y As Integer, rotate As Integer, flags As Integer)
    End Sub

    ''' <summary>
    ''' Releases library state; called at the end of PDFFileSplitBySizeLimit.
    ''' </summary>
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Sub FPDF_DestroyLibrary()
    End Sub

    ' 全ページを指定DPIで画像化（最頻用）
    Public Function ExportPDFToImages(ByVal pdfPath As String, ByVal outputFolder As String, Optional ByVal DPI As Integer = 300) As ExportPDFToImagesResult
        ' endPage -1 means through the last page.
        Return ExportPDFToRengeImages(pdfPath, outputFolder, 1, -1, DPI)
    End Function

    ' TOPページのみを指定DPIで画像化（最頻用）
    Public Function ExportPDFTopImage(ByVal pdfPath As String, ByVal outputFolder As String, Optional ByVal DPI As Integer = 300) As ExportPDFToImagesResult
        ' Range 1 to 1, so only the first page is rendered.
        Return ExportPDFToRengeImages(pdfPath, outputFolder, 1, 1, DPI)
    End Function

    ' 指定ページ範囲を指定DPIで画像化（必要なページのみ）
    Public Function ExportPDFToRengeImages(ByVal pdfPath As String, ByVal outputFolder As String, ByVal startPage As Integer, ByVal endPage As Integer, Optional ByVal DPI As Integer = 300) As ExportPDFToImagesResult

        Me.PDFAbortRequested() = False

        Dim ret As New ExportPDFToImagesResult
        ret.ReturnCode = 0
        ret.ReturnFileName = New List(Of String)

        Dim pdfFileName As String = Path.GetFileNameWithoutExtension(pdfPath)

        ' The whole PDF is read into memory and pinned so the garbage collector cannot move the
        ' array while PDFium reads it.
        Dim pdfBytes As Byte() = File.ReadAllBytes(pdfPath)

        FPDF_InitLibrary()

        Dim h As GCHandle = GCHandle.Alloc(pdfBytes, GCHandleType.Pinned)
        Dim doc As IntPtr = IntPtr.Zero

        Try
            ' メモリからドキュメントをロード（パスワードなし: nullptr を渡す）
            doc = FPDF_LoadMemDocument(h.AddrOfPinnedObject(), pdfBytes.Length, Nothing)
            If doc = IntPtr.Zero Then
                ' メモリロードに失敗した場合、空パスワードで再試行する
                doc = FPDF_LoadMemDocument(h.AddrOfPinnedObject(), pdfBytes.Length, "")
            End If
            If doc = IntPtr.Zero Then
                ' 特にパスワードが必要な場合 FPDF_ERR_PASSWORD (4) が返る
                ret.ReturnCode = FPDF_GetLastError()
            Else

                Dim pageCount As Integer = FPDF_GetPageCount(doc)
                If startPage < 1 Then startPage = 1
                ' startPage below 1 is raised to 1, and endPage -1 or past the end becomes the
                ' page count. A 5-page file with startPage 0 and endPage 9 therefore renders pages
                ' 1 to 5.
                If endPage = -1 OrElse endPage > pageCount Then endPage = pageCount

                ' Walks every page index, checks the abort flag first, and renders only the pages
                ' inside the 1-based range.
                For pageIndex As Integer = 0 To pageCount - 1

                    If PDFAbortRequested = True Then
                        Exit For
                    End If

                    ' Names use the 1-based page number padded to six digits, so the second page
                    ' of report.pdf becomes report_000002.png. outputFolder must already exist for
                    ' Save to succeed.
                    Dim outPath As String = Path.Combine(outputFolder, String.Format("{0}_{1:D6}.png", pdfFileName, pageIndex + 1))

                    If pageIndex >= startPage - 1 AndAlso pageIndex <= endPage - 1 Then
                        Dim page As IntPtr = IntPtr.Zero
                        Try
                            page = FPDF_LoadPage(doc, pageIndex)
                            ' A page that fails to load empties the file list and stops the loop
                            ' with PDFium's code in ReturnCode; PNGs already written stay on disk.
                            If page = IntPtr.Zero Then
                                ret.ReturnCode = FPDF_GetLastError()
                                ret.ReturnFileName.Clear()
                                Logger.Instance.WriteLine(LogLevel.Error, "PDF To Jpeg FPDF_LoadPage Error.{0}", ret.ReturnCode)
                                Exit For
                            End If

                            ' 1) 幅・高さはポイント単位 → DPI に応じてピクセルに変換
                            Dim scale As Single = CSng(DPI / 72.0) ' points → pixels 変換係数（72DPI基準）
                            ' At 300 DPI the scale is 300 / 72, about 4.17, so a 612 by 792 point
                            ' page becomes 2550 by 3300 pixels; Math.Max keeps each side at least
                            ' 1 pixel.
                            Dim width As Integer = Math.Max(1, CInt(FPDF_GetPageWidth(page) * scale))
                            Dim height As Integer = Math.Max(1, CInt(FPDF_GetPageHeight(page) * scale))

                            Dim bitmap As IntPtr = IntPtr.Zero
                            Try

                                bitmap = FPDFBitmap_Create(width, height, 1) ' 1 = default to 32-bit ARGB (alpha included)
                                If bitmap = IntPtr.Zero Then
                                    ret.ReturnCode = FPDF_GetLastError()
                                    ret.ReturnFileName.Clear()
                                    Logger.Instance.WriteLine(LogLevel.Error, "PDF To Jpeg FPDFBitmap_Create Error.{0}", ret.ReturnCode)
                                    Exit For
                                End If

                                ' Opaque white is filled first so that transparent areas of the
                                ' page come out white in the PNG.
                                FPDFBitmap_FillRect(bitmap, 0, 0, width, height, &HFFFFFFFFUI)

                                ' 3) FPDF_RenderPageBitmap に指定DPI解像度の bitmap を渡す（最小フラグ）
                                FPDF_RenderPageBitmap(bitmap, page, 0, 0, width, height, 0, FPDF_LCD_TEXT Or FPDF_ANNOT)

                                ' 4) FPDFBitmap_GetBuffer の生バッファから Bitmap に復元して保存
                                Dim bufferPtr As IntPtr = FPDFBitmap_GetBuffer(bitmap)
                                Dim stride As Integer = FPDFBitmap_GetStride(bitmap)
                                ' stride times height covers the whole PDFium buffer; a 2550-pixel
                                ' row at 4 bytes per pixel needs a stride of at least 10200 bytes.
                                Dim byteLength As Integer = stride * height
                                Dim raw(byteLength - 1) As Byte
                                ' The pixels are copied into a managed array before the Finally
                                ' destroys the PDFium bitmap.
                                Marshal.Copy(bufferPtr, raw, 0, byteLength)

                                ' 5) System.Drawing.Bitmap へコピーして保存
                                Using bmp As New Bitmap(width, height, Drawing.Imaging.PixelFormat.Format32bppArgb)
                                    Dim rect As New Rectangle(0, 0, width, height)
                                    Dim bmData = bmp.LockBits(rect, Drawing.Imaging.ImageLockMode.WriteOnly, bmp.PixelFormat)
                                    Try
                                        ' Math.Abs copes with a bottom-up bitmap whose Stride is
                                        ' negative, and copying the smaller row length keeps every
                                        ' row inside both buffers.
                                        Dim dstStride As Integer = Math.Abs(bmData.Stride)
                                        Dim copyBytesPerRow As Integer = Math.Min(dstStride, stride)
                                        For y As Integer = 0 To height - 1
                                            Dim srcOffset As Integer = y * stride
                                            Dim dstOffset As Integer = y * dstStride
                                            Marshal.Copy(raw, srcOffset, IntPtrAdd(bmData.Scan0, dstOffset), copyBytesPerRow)
                                        Next
                                    Finally
                                        ' UnlockBits runs even when a copy throws, so the Bitmap
                                        ' can still be disposed.
                                        bmp.UnlockBits(bmData)
                                    End Try
                                    bmp.Save(outPath, Drawing.Imaging.ImageFormat.Png)
                                    ret.ReturnFileName.Add(outPath)
                                    ' Continue For skips the add after the If, so a rendered page
                                    ' is listed once; the Using and both Finally blocks still
                                    ' release the Bitmap, the PDFium bitmap and the page.
                                    Continue For
                                End Using

                            Finally
                                If bitmap <> IntPtr.Zero Then FPDFBitmap_Destroy(bitmap)
                            End Try
                        Finally
                            If page <> IntPtr.Zero Then FPDF_ClosePage(page)
                        End Try

                    End If

                    ret.ReturnFileName.Add(outPath)

                Next
            End If

            ' Returning inside Try still runs the Finally. It closes the document before unpinning
            ' the bytes, because PDFium may read the buffer until the document is closed.
            Return ret
        Finally

            If doc <> IntPtr.Zero Then FPDF_CloseDocument(doc)
            h.Free()

        End Try
    End Function


    ' 生ポインタへの安全な加算
    Private Function IntPtrAdd(ByVal basePtr As IntPtr, ByVal offset As Integer) As IntPtr
        ' Adds with 64-bit or 32-bit arithmetic to match the process pointer size; ToInt32 on a
        ' large 64-bit pointer would throw.
        If IntPtr.Size = 8 Then
            Return New IntPtr(basePtr.ToInt64() + offset)
        Else
            Return New IntPtr(basePtr.ToInt32() + offset)
        End If
    End Function


#Region "自己完結型で、利用可能なPDF分割機能"
    ''' <summary>
    ''' Splits greedily. Pages go in order into the current part while the part's estimated saved
    ''' size stays within sizeLimitBytes and, unless pageLimit is -1, while it has fewer than
    ''' pageLimit pages. Otherwise the part is saved and a new one begins, and a page whose own
    ''' estimate exceeds the limit is written as a part by itself.
    ''' </summary>
    Public Function PDFFileSplitBySizeLimit(ByVal srcPath As String, ByVal outputPrefix As String, ByVal sizeLimitBytes As Long, Optional pageLimit As Integer = -1) As List(Of ZaiFwFintechSplitPageData)
        PDFAbortRequested() = False
        Dim ret As New List(Of ZaiFwFintechSplitPageData)
        FPDF_InitLibrary()
        Dim src As IntPtr = IntPtr.Zero
        Dim current As IntPtr = IntPtr.Zero
        Dim partIndex As Integer = 1 ' ファイル命名用の接頭辞制御
        Dim pdfBytes As Byte() = Nothing
        Dim pinHandle As GCHandle = Nothing
        ' Parts go into the outputPrefix folder and are named after the source, so in.pdf gives
        ' in_part000001.pdf, in_part000002.pdf and so on.
        Dim srcPrefix As String = Path.Combine(outputPrefix, Path.GetFileNameWithoutExtension(srcPath))

        ' Holds the 1-based page numbers of the current part, kept in step with the pages imported
        ' into current.
        Dim currentPages As New List(Of Integer)
        Try
            pdfBytes = File.ReadAllBytes(srcPath)
            pinHandle = GCHandle.Alloc(pdfBytes, GCHandleType.Pinned)
            Dim ptr = pinHandle.AddrOfPinnedObject()
            ' The pointer stays valid because pinHandle is freed only in the Finally, after src is
            ' closed.
            src = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechUILogic.FPDF_LoadMemDocument(ptr, pdfBytes.Length, Nothing)

            If src = IntPtr.Zero Then
                Throw New ApplicationException("入力PDFのメモリロードに失敗。LastError=" & FPDF_GetLastError.ToString)
            End If

            Dim totalPages As Integer = FPDF_GetPageCount(src)
            ' A document that loads but has no pages is treated as an error, not as an empty
            ' result.
            If totalPages <= 0 Then
                Throw New ApplicationException("ページがありません。")
            End If

            ' 作業用ドキュメントを作成（コミット対象用）
            current = FPDF_CreateNewDocument()
            If current = IntPtr.Zero Then
                Throw New ApplicationException("新規PDFの作成に失敗。")
            End If

            ' Each step builds and saves a trial document with the current part's pages plus p, so
            ' the work grows with the square of the pages per part.
            For p As Integer = 1 To totalPages
                If PDFAbortRequested = True Then
                    Exit For
                End If
                ' 仮にこのページを追加した場合の推定サイズ
                Dim candidatePages As New List(Of Integer)(currentPages)
                candidatePages.Add(p)
                Dim est As Long = EstimateSize(src, candidatePages)

                If est <= sizeLimitBytes Then
                    ' pageLimitが設定されており、現在のページ数が上限に達している場合は分割を開始
                    If pageLimit = -1 OrElse currentPages.Count < pageLimit Then
                        ' サイズ内に収まる場合はコミット用ドキュメントに取り込む
                        Dim beforeCount As Integer = FPDF_GetPageCount(current)
                        ' Appends p after the pages already in current; PDFium page ranges are
                        ' 1-based, so p is passed as is.
                        Dim ok As Boolean = FPDF_ImportPages(current, src, p.ToString(), beforeCount)
                        If Not ok Then
                            Throw New ApplicationException("コミット用ページインポートに失敗。page=" & p & " LastError=" & FPDF_GetLastError().ToString)
                        End If
                        currentPages.Add(p)
                        Continue For
                    End If
                End If

                ' ここに来るのは、候補サイズが超過するか、ページ数上限に達した場合
                ' 方針: 現在までのコミットを保存してクローズし、新規の作業ドキュメントに移行

                If currentPages.Count > 0 Then
                    ' Saves current, which holds exactly the pages listed in currentPages.
                    Dim out1 As String = String.Format("{0}_part{1:D6}.pdf", srcPrefix, partIndex)
                    SaveDocumentToFile(current, out1)
                    ' The page list is copied because currentPages is cleared below.
                    ret.Add(New ZaiFwFintechSplitPageData With {.FileName = out1, .pages = New List(Of Integer)(currentPages)})
                    partIndex += 1
                    ' current を閉じて新規作成
                    FPDF_CloseDocument(current)
                    current = FPDF_CreateNewDocument()
                    If current = IntPtr.Zero Then
                        Throw New ApplicationException("新規PDFの再作成に失敗。")
                    End If
                    currentPages.Clear()
                End If

                ' 次にこのページを処理（単一ページが制限超過なら単独出力）
                Dim singlePage As New List(Of Integer) From {p}
                ' With a 1,000,000 byte limit and pages estimating about 400,000 bytes each, pages
                ' 1 and 2 make about 800,000, and adding page 3 exceeds the limit. Part 1 is then
                ' saved with pages 1 and 2, and page 3 starts part 2 here.
                Dim singleEst As Long = EstimateSize(src, singlePage)

                ' A page over the limit on its own is saved at once as its own part. current and
                ' currentPages stay empty for the next page.
                If singleEst > sizeLimitBytes Then
                    ' 単一ページでも制限を超える場合、このページのためにパートを作る
                    Dim [single] As IntPtr = FPDF_CreateNewDocument()
                    If [single] = IntPtr.Zero Then
                        Throw New ApplicationException("単一ページ出力用doc作成失敗。")
                    End If
                    Try
                        Dim ok As Boolean = FPDF_ImportPages([single], src, p.ToString(), 0)
                        If Not ok Then
                            Throw New ApplicationException("単一ページインポート失敗。page=" & p)
                        End If
                        Dim outSingle As String = String.Format("{0}_part{1:D6}.pdf", srcPrefix, partIndex)
                        SaveDocumentToFile([single], outSingle)
                        ret.Add(New ZaiFwFintechSplitPageData With {.FileName = outSingle, .pages = New List(Of Integer)(singlePage)})

                        partIndex += 1
                    Finally
                        ' The single-page document is closed even when its import or save throws.
                        FPDF_CloseDocument([single])
                    End Try
                    ' 現在のページはcurrentに統合されていない
                    ' currentPages も更新されていない
                Else
                    ' 単一ページ自体は制限内なので、新しい空のcurrentに追加（次のループで判定）
                    ' currentは既に閉じられ再作成されているので、空。ここではcurrentPagesも空。
                    Dim ok As Boolean = FPDF_ImportPages(current, src, p.ToString(), 0)
                    If Not ok Then
                        Throw New ApplicationException("新パートへのページインポートに失敗。page=" & p)
                    End If
                    ' current now holds only p, so the next page's estimate starts from this
                    ' single page.
                    currentPages.Add(p)
                End If

            Next

            ' 残っているコミットを保存
            If currentPages.Count > 0 AndAlso FPDF_GetPageCount(current) > 0 Then
                ' Saves the last part, including pages imported before an abort; no empty part is
                ' written when nothing is pending.
                Dim out1 As String = String.Format("{0}_part{1:D6}.pdf", srcPrefix, partIndex)
                SaveDocumentToFile(current, out1)
                ret.Add(New ZaiFwFintechSplitPageData With {.FileName = out1, .pages = New List(Of Integer)(currentPages)})
            End If

            ' The Finally closes both documents, unpins the buffer and calls FPDF_DestroyLibrary,
            ' also after an exception. Parts saved before an exception stay on disk, but no list
            ' is returned.
            Return ret
        Finally
            If src <> IntPtr.Zero Then FPDF_CloseDocument(src)
            If current <> IntPtr.Zero Then FPDF_CloseDocument(current)
            If pinHandle.IsAllocated Then pinHandle.Free()
            FPDF_DestroyLibrary()
        End Try
    End Function

    ' 指定ページのみを含むドキュメントを作成し、保存後のサイズを見積もる
    Private Function EstimateSize(ByVal srcDoc As IntPtr, ByVal pages As IList(Of Integer)) As Long
        ' Measures by saving a throwaway document to memory, so the estimate is the byte length of
        ' a full save of just those pages.
        Dim tempDoc As IntPtr = FPDF_CreateNewDocument()
        If tempDoc = IntPtr.Zero Then
            Throw New ApplicationException("見積もり用ドキュメントの作成に失敗。")
        End If
        Try
            Dim pageRange As String = BuildPageRange(pages)
            ' An empty list skips the import and measures an empty document.
            If pages.Count > 0 Then
                Dim ok As Boolean = FPDF_ImportPages(tempDoc, srcDoc, pageRange, 0)
                If Not ok Then
                    Throw New ApplicationException("見積もりのためのページインポートに失敗。LastError=" & FPDF_GetLastError().ToString)
                End If
            End If
            Dim bytes As Byte() = SaveDocumentToMemory(tempDoc)
            Return bytes.Length
        Finally
            ' The trial document is closed even when the import or the save throws.
            FPDF_CloseDocument(tempDoc)
        End Try
    End Function

    ' ページ番号リストからページ範囲文字列（例: "1,2,3"）を作成
    Private Function BuildPageRange(ByVal pages As IList(Of Integer)) As String
        ' Joins the 1-based numbers with commas, so {1, 2, 5} gives "1,2,5", the range text
        ' FPDF_ImportPages reads.
        Dim sb As New StringBuilder()
        For i As Integer = 0 To pages.Count - 1
            If i > 0 Then
                sb.Append(","c)
            End If
            sb.Append(pages(i).ToString())
        Next
        Return sb.ToString()
    End Function
#End Region

    ' 新規ドキュメント作成
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_CreateNewDocument() As IntPtr
    End Function

    ' ページインポート（pages 指定文字列、insert_index は 0..destPageCount）
    <DllImport("pdfium.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_ImportPages(ByVal dest_doc As IntPtr, ByVal src_doc As IntPtr, ByVal page_range As String, ByVal insert_index As Integer) As Boolean
    End Function

    ' FPDF_SaveAsCopy: writer を渡してコピー保存
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDF_SaveAsCopy(document As IntPtr, ByRef fileWrite As FPDF_FILEWRITE, flags As UInteger) As Boolean
    End Function

    ' 追加：Delete（ページ削除）
    <DllImport("pdfium.dll", CallingConvention:=CallingConvention.Cdecl)>
    Private Shared Function FPDFPage_Delete(document As IntPtr, page_index As Integer) As Boolean
    End Function


    ' FPDF_FILEWRITE 構造体（x86 / x64 互換）
    <StructLayout(LayoutKind.Sequential)>
    Private Structure FPDF_FILEWRITE
        ''' <summary>
        ''' PDFium expects Version 1; the field order matches the native struct, an int followed by
        ''' the callback pointer.
        ''' </summary>
        Public Version As Integer
        Public WriteBlock As IntPtr ' function pointer: int WriteBlock(struct FPDF_FILEWRITE* fileWrite, const void* data, unsigned long size)
    End Structure

    ' コールバック署名
    <UnmanagedFunctionPointer(CallingConvention.Cdecl)>
    Private Delegate Function WriteBlockDelegate(ByRef fileWrite As FPDF_FILEWRITE, ByVal data As IntPtr, ByVal size As UInteger) As Integer

    ' 一時的にキャプチャする書き込みストリーム
    Private _currentStream As Stream = Nothing

    ' ライトブロックのマネージド実装
    Private Function WriteBlockHandler(ByRef fileWrite As FPDF_FILEWRITE, ByVal data As IntPtr, ByVal size As UInteger) As Integer
        ' PDFium calls this once per chunk during FPDF_SaveAsCopy. It copies the native bytes into
        ' _currentStream and returns 1, or returns 0, which makes the save fail, when no stream is
        ' set or writing throws.
        Try
            If _currentStream Is Nothing Then
                Return 0
            End If
            ' Chunks larger than Integer.MaxValue make CInt throw, and the Catch turns that into a
            ' failed save.
            Dim len As Integer = CInt(size)
            Dim buf(len - 1) As Byte
            Marshal.Copy(data, buf, 0, len)
            _currentStream.Write(buf, 0, len)
            Return 1
        Catch
            Return 0
        End Try
    End Function

    ' delegate のキャッシュ（GC対策）
    Private _writeDelegate As WriteBlockDelegate = AddressOf WriteBlockHandler

    ' ドキュメントをメモリに保存してバイト配列を返すヘルパー
    Private Function SaveDocumentToMemory(ByVal document As IntPtr) As Byte()
        If document = IntPtr.Zero Then
            Throw New InvalidOperationException("document が無効です。")
        End If
        Using ms As New MemoryStream()
            ' _currentStream is an instance field shared with WriteBlockHandler, so only one save
            ' may run at a time on an instance. It is cleared right after the save so stray
            ' callbacks write nothing.
            _currentStream = ms

            ' 構造体と関数ポインタを作成
            Dim fw As New FPDF_FILEWRITE With {.Version = 1, .WriteBlock = Marshal.GetFunctionPointerForDelegate(_writeDelegate)}

            ' The cached _writeDelegate keeps the callback alive for the whole save; a delegate
            ' created inline could be collected while PDFium still holds its pointer.
            Dim ok As Boolean = FPDF_SaveAsCopy(document, fw, FPDF_SAVE_NO_INCREMENTAL)
            _currentStream = Nothing
            If Not ok Then
                Throw New ApplicationException("FPDF_SaveAsCopy 失敗。LastError=" & FPDF_GetLastError().ToString)
            End If
            ' ToArray copies the written bytes before the Using disposes the stream.
            Return ms.ToArray()
        End Using
    End Function

    ' ドキュメントをファイルに保存
    Private Sub SaveDocumentToFile(ByVal document As IntPtr, ByVal outputPath As String)
        ' Saves to memory first, so nothing is written when PDFium fails; the target folder is
        ' created when missing, and an existing file is overwritten.
        Dim bytes As Byte() = SaveDocumentToMemory(document)
        Dim dir As String = Path.GetDirectoryName(outputPath)
        If Not String.IsNullOrEmpty(dir) AndAlso Not Directory.Exists(dir) Then
            Directory.CreateDirectory(dir)
        End If
        File.WriteAllBytes(outputPath, bytes)
    End Sub

    ''' <summary>
    ''' Deserialization target for the image_adjust reply: result holds one record per page with its
    ''' bbox values and angle, and data holds the analysis model.
    ''' </summary>
    Public Class ZaiFwFintechImageAdjustResult
        Public Property result As List(Of ZaiFwFintechImageAdjustResultDetail)
        Public Property data As ZaiFwFintechAnalysisResultModel

        Public Class ZaiFwFintechImageAdjustResultDetail
            Public Property page As Integer
            Public Property bbox As List(Of Integer)
            Public Property angle As Double
        End Class
    End Class

#End Region

#Region " 画像補整インタフェース "

    Public Function FintechImageAdjust(
        filePaths As List(Of String), komonsakiID As String, analysisData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechAnalysisResultModel,
        matchThreshold1 As Integer, matchThreshold2 As Integer, matchThreshold3 As Integer, matchThreshold4 As Integer, matchThresholdTekiyo As Integer,
        isUnUsedSummary As Boolean, isTekiyoNameMatch As Boolean, isSeizo As Boolean,
        vectorTempPath As String) As ZaiFwFintechImageAdjustResult

        ' Allows 20 seconds for the first file and 10 more for each further one, so three files
        ' give 20000 + 2 * 10000 = 40000 ms. An empty list gives 10000 ms.
        Dim apiTimeout As Integer = 20000 + (filePaths.Count - 1) * 10000

        ' The dictionary keys become the JSON field names the local server receives, so renaming
        ' one changes the request.
        Dim dic As New Dictionary(Of String, Object)
        dic.Add("FilePaths", filePaths)
        dic.Add("KomonsakiID", komonsakiID)
        dic.Add("vlmData", analysisData)
        dic.Add("MT1", matchThreshold1)
        dic.Add("MT2", matchThreshold2)
        dic.Add("MT3", matchThreshold3)
        dic.Add("MT4", matchThreshold4)
        dic.Add("MTT", matchThresholdTekiyo)
        dic.Add("isUnUsedSummary", isUnUsedSummary)
        dic.Add("isTekiyoNameMatch", isTekiyoNameMatch)
        dic.Add("isSeizo", isSeizo)
        dic.Add("VectorPath", vectorTempPath)

        Dim tupleJson As String = JsonConvert.SerializeObject(dic)
        Dim send_byte_array As Byte() = Encoding.UTF8.GetBytes(tupleJson)

        ' Posts to the local server address from ZaiFwUIUtil.LocalServerGetURL instead of the
        ' remote service, with the UTF-8 JSON bytes and the computed timeout.
        Dim url As String = ZaiFwUIUtil.LocalServerGetURL + "image_adjust"
        Dim ret As ZaiFwFintechImageAdjustResult = ZaiFwUIUtil.LocalServerPostRequest(Of ZaiFwFintechImageAdjustResult)(url, send_byte_array, If(apiTimeout = 0, 0, apiTimeout))

        Return ret
    End Function

    ''' <summary>
    ''' With a base timeout of 60000 ms, a journal list of 200 entries gives 60000 + 200 * 100 =
    ''' 80000 ms.
    ''' </summary>
    Public Function SetFintechNameMatchJournal(journalData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchJournalDataModel) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchJournalResult
        ' タイムアウトの設定(共通入力APIの規定値 + 仕訳明細数 * 0.1秒)
        Dim apiTimeout As Integer = GetAPITimeout() + (journalData.JournalList.Count * 100)

        Dim tupleJson As String = JsonConvert.SerializeObject(journalData)

        Dim send_byte_array As Byte() = Encoding.UTF8.GetBytes(tupleJson)

        Dim url As String = ZaiFwUIUtil.LocalServerGetURL + "journal_setup"
        Return ZaiFwUIUtil.LocalServerPostRequest(Of Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchJournalResult)(url, send_byte_array, If(apiTimeout = 0, 0, apiTimeout))
    End Function

    ''' <summary>
    ''' methodName is appended to the local server address as the endpoint path, so one method
    ''' serves several name match operations; 500 subjects add 5000 ms to the base timeout.
    ''' </summary>
    Public Function SetFintechNameMatch(kamokuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchDataModel, methodName As String) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchResult
        ' タイムアウトの設定(共通入力APIの規定値 + 科目数 * 0.01秒)
        Dim apiTimeout As Integer = GetAPITimeout() + (kamokuData.KamokuList.Count * 10)

        Dim tupleJson As String = JsonConvert.SerializeObject(kamokuData)

        Dim send_byte_array As Byte() = Encoding.UTF8.GetBytes(tupleJson)

        Dim url As String = ZaiFwUIUtil.LocalServerGetURL + methodName
        Return ZaiFwUIUtil.LocalServerPostRequest(Of Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchResult)(url, send_byte_array, If(apiTimeout = 0, 0, apiTimeout))
    End Function

    ''' <summary>
    ''' Sends only the komonsaki ID in a one-key JSON object to the local server's clear endpoint.
    ''' </summary>
    Public Function ClearFintechNameMatch(komonsakiID As String) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchResult
        ' タイムアウトの設定(共通入力APIの規定値)
        Dim apiTimeout As Integer = GetAPITimeout()

        Dim dic As New Dictionary(Of String, Object)
        dic.Add("KomonsakiID", komonsakiID)
        Dim tupleJson As String = JsonConvert.SerializeObject(dic)
        Dim send_byte_array As Byte() = Encoding.UTF8.GetBytes(tupleJson)

        Dim url As String = ZaiFwUIUtil.LocalServerGetURL + "clear"
        ' Unlike the other local calls, this passes the base timeout unchanged.
        Return ZaiFwUIUtil.LocalServerPostRequest(Of Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwFintechDaemonNameMatchResult)(url, send_byte_array, apiTimeout)
    End Function
#End Region


End Class
