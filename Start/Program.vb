' Starts the finance program's main menu. Main calls CreateMenu before entering the message loop.
' CreateMenu sets the Japanese culture, checks the configuration, signs in the configured user,
' loads the client's fiscal-year data and registers the menu as the root form. Any exception
' thrown along the way leaves Main before any window opens.
Imports System.Configuration
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' 財務プログラムの起動：サインインし、事務所・顧問先のユーザーコンテキストでメインメニューを表示する
''' </summary>
Public Module Program

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(CreateMenu())
    End Sub

    ''' <summary>
    ''' 設定の事務所・ユーザー・顧問先でサインインし、メインメニューを作成する
    ''' </summary>
    Public Function CreateMenu() As frmZaiFwMenu
        ' 日本語の日付・曜日・金額の書式で動きます(この後に作るスレッドも)
        Dim japanese As New System.Globalization.CultureInfo("ja-JP")
        ' The Default properties affect only threads created later, so the current thread is set
        ' separately below.
        System.Globalization.CultureInfo.DefaultThreadCurrentCulture = japanese
        System.Globalization.CultureInfo.DefaultThreadCurrentUICulture = japanese
        System.Threading.Thread.CurrentThread.CurrentCulture = japanese
        System.Threading.Thread.CurrentThread.CurrentUICulture = japanese
        ' This fails early with a clear message when the Pap05DB connection string is missing.
        If ConfigurationManager.ConnectionStrings("Pap05DB") Is Nothing Then
            Throw New ConfigurationErrorsException("接続文字列 Pap05DB が設定されていません。")
        End If
        Dim settings = ConfigurationManager.AppSettings
        Dim context As New UserContextData()
        context.JimushoID = settings("JimushoID")
        context.SubSystemID = "Zai"
        context.User.UserID = SignInStandIn.SignIn(settings("UserID"))
        ' CInt throws when the setting is missing or not numeric.
        context.Komonsaki.NaibuID = CInt(settings("KomonsakiNaibuID"))

        ' Index 0 throws when no client row is returned for this context.
        Dim komonsaki = New ZaiFwMenuLogicGW().GetCmmKomonsakiInfoData(context).M_CmmKomonsakiInfo(0)
        context.Komonsaki.KomonsakiID = komonsaki.KomonsakiID
        context.Komonsaki.Name = komonsaki.KomonsakiName
        context.Komonsaki.FromJigyoNendo = CDate(komonsaki.FromJigyoNendo)
        context.Komonsaki.ToJigyoNendo = CDate(komonsaki.ToJigyoNendo)
        context.Komonsaki.ShimebiMonth = komonsaki.ShimebiMonth
        context.Komonsaki.ShimebiDay = komonsaki.ShimebiDay

        Dim menu As New frmZaiFwMenu()
        menu.UserContext = context
        FormController.Instance.SetRootForm(menu)
        Return menu
    End Function

End Module
