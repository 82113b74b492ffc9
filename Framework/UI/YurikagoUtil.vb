' Looks up configured web-menu URLs, checks that each one answers over HTTP, and opens it in the
' browser. GetWebMenuContext and onLineManual both read a URL from the WebMenu settings section
' and pass it to CanConnect, which sends a HEAD request. ShowWeb then starts the URL as a process.
' Only onLineManual acts on the connection result, and it shows an error message instead of
' opening the page.
Imports System.Net
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' Web メニュー(外部サイト・オンラインマニュアル)をブラウザで開きます。
    ''' サイトの URL は構成ファイルの設定「サイト種類.メニュー.項目」(区分 WebMenu)、オンラインマニュアルは
    ''' 「OnlineManual」(区分 WebMenu)です。
    ''' </summary>
    Public Class YurikagoUtil

        ''' <summary>サイトの種類</summary>
        Public Enum siteShuruiEnum
            ''' <summary>
            ''' The enum member names are formatted into the settings key, so renaming a member
            ''' changes which setting is read.
            ''' </summary>
            Zaikei
            Hiroba
            Fintech
            crd
        End Enum

        ''' <summary>メニュー項目のページ情報を返します(接続できるかを含む)</summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="siteShurui">サイトの種類</param>
        ''' <param name="menuID">メニュー</param>
        ''' <param name="itemID">項目</param>
        Public Function GetWebMenuContext(ByVal userContext As UserContextData, ByVal siteShurui As siteShuruiEnum, ByVal menuID As String, ByVal itemID As String) As WebMenuContextData
            Dim context As New WebMenuContextData
            ' String.Format writes the enum by name, so Hiroba with menu "M1" and item "I2" reads
            ' the key "Hiroba.M1.I2".
            context.Url = RegUtil.GetSettingString(String.Format("{0}.{1}.{2}", siteShurui, menuID, itemID), "WebMenu")
            ' The HEAD request runs on the calling thread, so this call blocks until the server
            ' answers or the request fails.
            context.IsInternetConnect = CanConnect(context.Url)
            Return context
        End Function

        ''' <summary>ページをブラウザで開きます</summary>
        Public Sub ShowWeb(ByVal context As WebMenuContextData, ByVal siteShurui As siteShuruiEnum)
            ' A Nothing URL also returns here, because VB string comparison treats Nothing as
            ' equal to String.Empty.
            If context Is Nothing OrElse context.Url = String.Empty Then Return
            Process.Start(context.Url)
        End Sub

        ''' <summary>オンラインマニュアルを開きます(接続できないときはその旨を表示)</summary>
        Public Sub onLineManual(ByVal userContext As UserContextData)
            Dim context As New WebMenuContextData
            context.Url = RegUtil.GetSettingString("OnlineManual", "WebMenu")
            context.IsInternetConnect = CanConnect(context.Url)
            If context.IsInternetConnect Then
                ShowWeb(context, siteShuruiEnum.Zaikei)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End If
        End Sub

        Private Shared Function CanConnect(ByVal url As String) As Boolean
            If String.IsNullOrEmpty(url) Then Return False
            Try
                Dim req As WebRequest = WebRequest.Create(url)
                ' HEAD fetches only the headers.
                req.Method = "HEAD"
                req.Timeout = 5000
                Using res As WebResponse = req.GetResponse()
                End Using
                Return True
            Catch ex As WebException When ex.Response IsNot Nothing
                ' Closing the error response releases the connection.
                ex.Response.Close()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

End Namespace
