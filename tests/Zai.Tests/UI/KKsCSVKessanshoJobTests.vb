Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The e-Tax CSV closing statement preview (mnuKsCSVKessanshoPreview: 089 opens 006
''' frmZaiKsCSVKessanshoCommon in mode "1"): the file mnuKsCSVKessanshoOutput writes for the client
''' (export folder \ client ID \ 財務分析 \ HOT010_3.0_name_era-year年度.csv) is checked by 032 and previewed
''' through 004 ZaiKsCSVKessanshoOutputEdit with its client, period and statement title. The file is
''' written here in the form the output job writes it (its own run stops earlier: see the report) and
''' deleted at the end.
''' </summary>
<Collection("Database")>
Public Class KKsCSVKessanshoJobTests

    <Fact>
    Public Sub PreviewPrintsTheStatementFileOfTheClient()
        Dim errors As New List(Of String)()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsCSVKessanshoOutputEdit-*")
        Dim csv As String = Nothing
        Dim created As String = Nothing
        Try
            UiThread.Run(Sub()
                             Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                             AddHandler Application.ThreadException, onError
                             Dim menu As frmZaiFwMenu = Program.CreateMenu()
                             Try
                                 Dim context = menu.UserContext
                                 Dim era As JapaneseEra = New DateUtil().ToJapaneseEra(context.Komonsaki.FromJigyoNendo)
                                 Dim folder As String = Path.Combine(New FwkFolderSettingLogicGW().GetFolderPath(context, "ExportFolderPath"), context.Komonsaki.KomonsakiID, "財務分析")
                                 ' The first folder of the path the test makes, removed again at the end.
                                 created = folder
                                 While Not Directory.Exists(Path.GetDirectoryName(created))
                                     created = Path.GetDirectoryName(created)
                                 End While
                                 If Directory.Exists(created) Then created = Nothing
                                 Directory.CreateDirectory(folder)
                                 csv = Path.Combine(folder, String.Format("HOT010_3.0_{0}_{1}{2}年度.csv", Regex.Replace(context.Komonsaki.Name, "[\x00-\x1f<>:""/\\|?*]", ""), era.Era, era.Year))
                                 File.WriteAllText(csv, String.Join(vbCrLf, {"A,BS,,,", "B," & StrConv(context.Komonsaki.Name, VbStrConv.Wide) & ",,,", "C1,2026-04-01,,,", "C2,2027-03-31,,,", "貸借対照表,,,,"}) & vbCrLf, Encoding.GetEncoding("shift_jis"))
                                 menu.Show()
                                 Application.DoEvents()
                                 menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuKsCSVKessanshoPreview"}, EventArgs.Empty)
                                 Application.DoEvents()
                             Finally
                                 menu.Close()
                                 Application.DoEvents()
                                 If Not menu.IsDisposed Then
                                     menu.ReleaseExclusion()
                                     menu.Dispose()
                                 End If
                                 RemoveHandler Application.ThreadException, onError
                             End Try
                         End Sub)
        Finally
            If csv IsNot Nothing AndAlso File.Exists(csv) Then File.Delete(csv)
            If created IsNot Nothing AndAlso Directory.Exists(created) Then Directory.Delete(created, True)
        End Try
        Assert.Empty(errors)
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsCSVKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "the preview printed " & printed.Length & " files")
        Dim text As String = File.ReadAllText(printed(0))
        Assert.Matches(New Regex(" Title: 貸借対照表\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" KomonsakiName: サンプル商事株式会社\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" JigyoNendo: R09\.03\.31現在\r?$", RegexOptions.Multiline), text)
    End Sub

End Class
