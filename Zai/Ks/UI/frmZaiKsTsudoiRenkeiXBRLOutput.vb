' Works as an invisible launcher: on load it reads a mode number from the data holder, runs one of
' three XBRL actions and then closes itself. Mode 0 checks for the master file EdnetBunseki.XTX,
' runs the report logic so that it leaves XBRL.XML in a per-client application-data folder, merges
' that XML into the master's CONTENTS element and writes the result to the client's export folder.
' Mode 1 opens that written file in the external XiRUTEFRP.exe viewer. Mode 2 shows the mapping
' dialog modally. The build and preview steps each compute the output path on their own, so the
' two computations must stay identical.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports System.IO
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.UI

Public Class frmZaiKsTsudoiRenkeiXBRLOutput
    Inherits Framework.UI.FormBase

    '財務業務決算書データ出力

    Protected m_DssFolderPath As String
    Protected m_UserContext As UserContextData
    ''' <summary>
    ''' Shared, so the viewer template is edited at most once per process; it is set only after the
    ''' edit call returns, so a throwing edit is retried on the next preview.
    ''' </summary>
    Private Shared isModifyToXBRLViewTemplate As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Hidden from construction so the form never flashes on screen while it performs a single
        ' action.
        Me.Visible = False
    End Sub

    '-------------------------------------------------------------------------------
    '   機能 : 画面ロード処理
    '   注意 : 
    '-------------------------------------------------------------------------------
    Private Sub frmZaiKsInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Visible = False

            ' A mode other than 0, 1 or 2 matches no case, so the form just closes.
            Select Case Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(CType(DataHolder, GeneralDataHolder).GeneralData(0))
                Case 0
                    XBRLFileMake()
                Case 1
                    XBRLPreview()
                Case 2
                    XBRLSettei()
            End Select
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Runs after every outcome, including errors, so each instance performs exactly one
            ' action.
            Me.Close()
        End Try
    End Sub

    Private Sub XBRLFileMake()

        Dim genponFilePath As String
        Dim oUserContext As UserContextData = UserContext
        Dim xmlDoc As New XmlDocument
        Dim nodeContent As XmlElement

        '財務書式参照処理
        Dim xmlDocKess As XmlDocument = Nothing

        ' The root path is joined by plain concatenation, so it must already end with a path
        ' separator.
        m_DssFolderPath = PathInfo.GetDssServerRootPath()

        '原本ファイル存在チェック
        genponFilePath = m_DssFolderPath & "EdnetBunseki.XTX"

        If System.IO.File.Exists(genponFilePath) = False Then
            UIUtil.ShowErrorMessage(String.Format("XBRL決算書出力中にエラーが発生しました。{0}申告の原本ファイルが存在せず、環境が不正です。", vbCrLf), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End If

        '作成先フォルダが存在しない場合、作成する
        Dim exportFolderPath = Path.Combine(New Framework.UI.ServiceGateway.FwkFolderSettingLogicGW().GetFolderPath(MyBase.UserContext, "ExportFolderPath"), MyBase.UserContext.Komonsaki.KomonsakiID + "\財務分析")

        If Not Directory.Exists(exportFolderPath) Then
            Try
                Directory.CreateDirectory(exportFolderPath)
            Catch ex As Exception
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_ExportFolderPath", "", "", "", "", "", "")
                Exit Sub
            End Try
        End If

        Dim SakiFileFol As String = exportFolderPath
        ' Built before the name is normalised, so the file name uses the original client name,
        ' e.g. RHO0010_123_ABC.XTX; XBRLPreview builds this same path.
        Dim saveFolder As String = Path.Combine(SakiFileFol, ZaiFwUIUtil.FileNameCheck("RHO0010_" & UserContext.Komonsaki.KomonsakiID & "_" & UserContext.Komonsaki.Name & ".XTX", ""))

        ' The shared context object is modified below, so its name is saved here and restored both
        ' after Start and in Finally, even when the report throws.
        Dim wKomonsakiName As String = oUserContext.Komonsaki.Name
        Try

            '作成
            oUserContext.Komonsaki.Name = cnvRenzokuSpace(oUserContext.Komonsaki.Name).Trim()

            ' The report logic sees the client name with runs of spaces collapsed to one
            ' full-width space and trimmed.
            Dim oReport As XBRL.Report.ZaiXBRLReportLogic = XBRL.Report.ZaiXBRLReportLogic.Create(oUserContext)
            Dim oData As New XBRL.Data.ZaiXBRLReportShijiData

            '一時ファイル作成用フォルダ
            Dim KomonsakiID As String = oUserContext.Komonsaki.KomonsakiID
            ' Per-client folder under roaming application data; XBRL.XML is expected to appear
            ' here once Start finishes.
            Dim windowtmpdir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\JalnorexSoftware\ePAP\Dss\XML\" & KomonsakiID

            If Not Directory.Exists(windowtmpdir) Then
                Directory.CreateDirectory(windowtmpdir)
            End If

            oData.SakuseiDay = NullReplace.NStr(Now)
            oData.SakuseiNM = "JALNOREX"
            oData.SoftNM = "ePAP"

            'XBRLデータ作成処理
            oReport.Start(oData)

            oUserContext.Komonsaki.Name = wKomonsakiName
            Dim KomonsakiID2 As String = oUserContext.Komonsaki.KomonsakiID

            Dim Kessanmatukssxbrl As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\JalnorexSoftware\ePAP\Dss\XML\" & KomonsakiID2 & "\XBRL.XML"

            ' When the report produced no XBRL.XML, an information message is shown and nothing is
            ' written; Finally still restores the name.
            If File.Exists(Kessanmatukssxbrl) = False Then
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Inf_XBRLOutput", "", "", "", "", "", "")
                Exit Sub
            End If

            xmlDocKess = New XmlDocument
            xmlDocKess.Load(Kessanmatukssxbrl)

        Catch oEx As Pap05InvalidOperationException
            UIUtil.ShowErrorMessage(oEx.Message, oEx, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("XBRL決算書出力中にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        Finally
            oUserContext.Komonsaki.Name = wKomonsakiName
        End Try

        Dim sr As System.IO.StreamReader = Nothing
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            '２つのXMLディクメントをマージしてひとつに
            xmlDoc.Load(genponFilePath)

            If Not xmlDocKess Is Nothing Then
                ' Only the first CONTENTS element receives the data; if the master has none,
                ' AppendChild fails and the general handler reports it.
                nodeContent = CType(xmlDoc.GetElementsByTagName("CONTENTS").Item(0), XmlElement)
                For Each ChildNode As XmlNode In xmlDocKess.DocumentElement.ChildNodes
                    ' ImportNode makes a deep copy owned by the master document, which is required
                    ' before a node from another document can be appended.
                    nodeContent.AppendChild(xmlDoc.ImportNode(ChildNode, True))
                Next
            End If

            Dim tmpXmlDocument As New XmlDocument

            ' Written to a side file first so the line filter below can produce the final file
            ' from it.
            SaveXml(oUserContext, xmlDoc, saveFolder & ".tmp")

            sr = New System.IO.StreamReader(saveFolder & ".tmp", System.Text.Encoding.GetEncoding("UTF-8"))
            ' Opened with append False, so an earlier output file of the same name is overwritten.
            sw = New System.IO.StreamWriter(saveFolder, False, System.Text.Encoding.GetEncoding("UTF-8"))

            Dim XMLData As String

            While True
                XMLData = sr.ReadLine()
                If XMLData Is Nothing Then
                    Exit While
                End If

                If XMLData <> "" Then
                    ' Removes empty default-namespace declarations that saving can add to imported
                    ' elements without a namespace, e.g. <Item xmlns=""> becomes <Item >; blank
                    ' lines are still written unchanged.
                    XMLData = XMLData.Replace("xmlns=""""", "")
                End If
                sw.WriteLine(XMLData)
            End While

            '閉じる
            sr.Close()
            ' Both streams are closed before the delete because an open reader keeps the file in
            ' use; closing again in Finally has no further effect.
            sw.Close()

            If System.IO.File.Exists(saveFolder & ".tmp") Then
                System.IO.File.Delete(saveFolder & ".tmp")
            End If

            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Inf_XBRLOutputEnd", "", "", "", "", "", "")

        Catch oEx As Pap05Exception
            UIUtil.ShowErrorMessage(oEx.Message, oEx, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("XBRL決算書の作成中にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            If sr IsNot Nothing Then
                sr.Close()
            End If
            If sw IsNot Nothing Then
                sw.Close()
            End If
            ' Also removes the side file when the merge or copy failed part way.
            If System.IO.File.Exists(saveFolder & ".tmp") Then
                System.IO.File.Delete(saveFolder & ".tmp")
            End If
        End Try

    End Sub

    Private Sub SaveXml(ByVal UserContext As UserContextData, ByVal XmlObject As XmlDocument, ByVal XmlPath As String)
        ' With PreserveWhitespace on, Save writes the nodes without adding its own indentation.
        XmlObject.PreserveWhitespace = True
        XmlObject.Save(XmlPath)
    End Sub

    ''' <summary>
    ''' 一時ファイルの削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub DeleteTempFile()
        Try
            ' Deletes only files matching "*@*.tmp" in the Dss\Temp folder; any failure, such as a
            ' missing folder, is logged rather than shown.
            Dim strFiles() As String = Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\JalnorexSoftware\ePAP\Dss\Temp\", "*@*.tmp")

            For i As Integer = 0 To strFiles.Length - 1
                If IO.File.Exists(strFiles(i)) = True Then
                    IO.File.Delete(strFiles(i))
                End If
            Next
        Catch ex As Exception
            Logger.Instance.WriteLine(LogLevel.Error, "データ作成時の一時ファイルの削除に失敗しました。" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' 連続する空白を全角空白ひとつにまとめる
    ''' </summary>
    ''' <param name="strTarget"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function cnvRenzokuSpace(ByVal strTarget As String) As String

        ' Nothing or an empty string yields "" so the caller's Trim never sees Nothing.
        If strTarget Is Nothing OrElse strTarget.Length = 0 Then
            Return ""
        End If

        Dim strSpaceList() As String = {" ", "　"}
        Dim strUseSpace As String = "　"
        Dim strWork As String
        Dim strRet As String = ""
        Dim iLenMax As Integer
        Dim iLen As Integer
        Dim iCnt As Integer
        Dim iCntMax As Integer
        For iCnt = 1 To strTarget.Length
            For iCntMax = 0 To strSpaceList.Length - 1
                strWork = Mid(strTarget, iCnt, 1)
                If strWork = strSpaceList(iCntMax) Then
                    Exit For
                End If
            Next

            If iCntMax = strSpaceList.Length Then
                strRet = strRet & strWork
            ElseIf strRet.EndsWith(strUseSpace) = False Then
                strRet = strRet & strUseSpace
            End If
        Next

        Return strRet
    End Function

    Private Sub XBRLPreview()

        Try

            Dim oUserContext As UserContextData = UserContext
            Dim xbrlxml As String

            Dim p As System.Diagnostics.Process = Nothing

            ' Excel must be registered before the viewer is launched; otherwise an error is shown.
            If System.Type.GetTypeFromProgID("Excel.Application") Is Nothing Then
                UIUtil.ShowErrorMessage("EXCELアプリケーションがインストールされていません。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return
            End If

            ' When the viewer is already running, the method returns without any message.
            If ExistsProcess("XiRUTEFRP.exe") Then
                Exit Sub
            End If

            ' Must match the path XBRLFileMake writes, including the unnormalised client name.
            xbrlxml = System.IO.Path.Combine(New Framework.UI.ServiceGateway.FwkFolderSettingLogicGW().GetFolderPath(MyBase.UserContext, "ExportFolderPath"), System.IO.Path.Combine(MyBase.UserContext.Komonsaki.KomonsakiID + "\財務分析", ZaiFwUIUtil.FileNameCheck("RHO0010_" & UserContext.Komonsaki.KomonsakiID & "_" & UserContext.Komonsaki.Name & ".XTX", "")))

            ' The second part ends with "\", so the viewer path can be appended by concatenation.
            Dim KanredPassStr As String = System.IO.Path.Combine(RegUtil.GetSettingString("InstallPosition", "InstallInfo"), If(AccessController.Instance.isCloud(), "ePAPCloud\Dss\", "ePAP\Dss\")) '現在のアプリケーションパス

            If System.IO.File.Exists(xbrlxml) = False Then
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_XBRLDataNothing", "", "", "", "", "", "")
                Exit Sub
            End If

            'XBRL表示を行う
            If System.IO.File.Exists(KanredPassStr & "XBRLView\XiRUTEFRP.exe") = False Then
                Framework.UI.UIUtil.ShowErrorMessage(String.Format("XBRL決算書プレビュー処理に失敗しました。{0}XBRL決算書プレビュー環境が不正です。", vbCrLf), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Exit Sub
            End If

            'ARTEのテンプレートを編集
            If Not isModifyToXBRLViewTemplate Then
                InstanceUtil.ExcuteInstanceMethod(InstanceUtil.CreateInstance("Dss.UI.dll", "DssCommonUtil"), "ModifyToXBRLViewTemplate", Nothing)

                isModifyToXBRLViewTemplate = True
            End If

            p = New System.Diagnostics.Process
            p.StartInfo.FileName = KanredPassStr & "XBRLView\XiRUTEFRP.exe"
            ' The file path is quoted so spaces survive; cloud installs add a further " 2015"
            ' argument.
            p.StartInfo.Arguments = """" & xbrlxml & """"
            If AccessController.Instance.isCloud() Then
                p.StartInfo.Arguments &= " 2015"
            End If

            ' The viewer is started without waiting for it to exit.
            p.Start()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("XBRL決算書プレビュー処理に失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 引数で指定した実行ファイルが起動中かチェックする
    ''' </summary>
    ''' <param name="execFileName">実行ファイルフルパス＋拡張子（例:"calc.exe"）</param>
    ''' <returns>起動中であればTrue</returns>
    ''' <remarks></remarks>
    Public Shared Function ExistsProcess(ByVal execFileName As String) As Boolean
        Dim s As System.Management.ManagementObjectSearcher = Nothing
        Dim c As System.Management.ManagementObjectCollection = Nothing
        Try
            Dim exists As Boolean = False
            s = New System.Management.ManagementObjectSearcher
            ' Backslashes and single quotes are escaped for the WQL string literal, so "a'b.exe"
            ' becomes Name='a\'b.exe'; only the bare file name is compared, not a full path.
            Dim safeName As String = If(execFileName, "").Replace("\", "\\").Replace("'", "\'")
            s.Query.QueryString = "SELECT * FROM Win32_Process WHERE Name='" & safeName & "'"
            c = s.Get
            If c.Count > 0 Then
                exists = True
            End If
            Return exists
        Catch ex As Exception
            ' After logging, the function ends without a Return and so yields False, which makes a
            ' failed query count as not running.
            Logger.Instance.WriteLine(LogLevel.Fatal, ex.ToString)
        Finally
            If c IsNot Nothing Then
                c.Dispose()
            End If
            If s IsNot Nothing Then
                s.Dispose()
            End If
        End Try
    End Function
    Private Sub XBRLSettei()

        Try
            Using f As New XBRL.UI.frmZaiXBRLMapping
                ' The dialog is shown modally over the parent found for this form, and Using
                ' disposes it once it closes.
                FormController.Instance.ShowDialog(f, FormController.Instance.FindParentForm(Me), Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("XBRLマッピング画面の呼び出しでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

End Class
