' Fills an Excel template with company details and three periods of figures from
' ZaiKbLocalBenchmarkResultData and saves it to filePath, returning whether the file got there.
' OutputEdit checks the Excel version and builds the template path from the sub-system's latest
' data version. In cloud mode it refreshes a local cached copy under a named mutex before opening
' it. It writes one sheet with recalculation suspended, saves directly or through a temporary file
' when the target is WebDAV smart storage, and closes Excel in Finally. Failures inside the main
' Try are shown as dialogs and leave the result False.
Imports System.Reflection
Imports System.IO

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class ZaiKbLocalBenchmarkOutputEdit
    Public Function OutputEdit(ByVal usercontext As UserContextData, ByVal result As Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbLocalBenchmarkResultData, ByVal filePath As String) As Boolean

        Dim isCloudFolder As Boolean
        ' saveFlag becomes True only after SaveAs returns. The final move can set it back to
        ' False, and it is the return value.
        Dim saveFlag As Boolean = False
        ' outputpath stays equal to filePath unless the target is a cloud folder, in which case a
        ' temporary path replaces it.
        Dim outputpath As String = filePath

        Dim excelData As New Jalnorex.Ixvorio.Evrilix.Fw.Report.TinyExcelCreator2007()
        Try

            'クラウドのフォルダを判定
            isCloudFolder = ProcessUtil.IsWebDAVSmartStorage(filePath)

            '##### EXCELバージョンチェック　#####
            If Convert.ToDouble(excelData.Version()) < 12 Then
                ' Version() is parsed as a number, so "11.0" lands here and "16.0" passes. The
                ' Return still runs Finally, which closes the Excel instance.
                UIUtil.ShowErrorMessage("EXCEL2003以前では出力できません。", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
                Return False
            End If

            '##### テンプレートの読み込み開始　#####
            'ｴｸｾﾙ の サービスにVersion情報取る
            Dim gw As New Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FwkVersionControlLogicGW
            ' The highest entry of this history, MaxVersionData.DataVersion, selects the template
            ' folder that PathInfo returns.
            Dim subSystemVer As Framework.Data.VersionControlDataCollection = gw.GetSubSystemVersionHistory(usercontext, usercontext.SubSystemID)

            '出力するEXCELのテンプレートパスを取得
            Dim crfFilePath As String = PathInfo.GetCrfFilePath(False, usercontext.SubSystemID, subSystemVer.MaxVersionData.DataVersion, True)
            '出力ファイル名を付加
            crfFilePath = crfFilePath & "ZaiKbLocalBenchmarkOutputEdit.exl"

            '開くテンプレートのパス取得
            If AccessController.Instance.isCloud Then
                'クラウドのキャッシュフォルダーを取得
                Dim cloudCachePath As String = IO.Path.Combine(RegUtil.GetSettingString("InstallPosition", "InstallInfo"), "ePAPCloud\Cache")
                'キャッシュフォルダー内の絶対パスへ
                cloudCachePath = IO.Path.Combine(cloudCachePath, crfFilePath.Replace(RegUtil.GetSettingString("ePAPFolder", "SystemInfo"), ""))

                '最新かどうかを判定
                Dim cloudFile As Application2Files.Application2File = Application2Files.Instance.GetApplication2FileByName(cloudCachePath)
                ' The cache path mirrors the template's location: the ePAPFolder setting is
                ' stripped from crfFilePath and the remainder is joined under the install
                ' position's cache folder. This first check lets an up-to-date cache skip the
                ' mutex.
                If Me.IsNeedCache(cloudCachePath, cloudFile) Then
                    '最新ではない場合、ダウンロード
                    Dim mutex As System.Threading.Mutex = New System.Threading.Mutex(False, "Download:" & cloudFile.FullName.Replace("\", ""))
                    mutex.WaitOne()
                    Try
                        ' The check is repeated after the wait, since another holder may have
                        ' refreshed the file meanwhile; this avoids a second download.
                        If IsNeedCache(cloudCachePath, cloudFile) Then
                            '削除
                            If System.IO.File.Exists(cloudCachePath) Then
                                ' The stale cached copy is removed before the download writes the
                                ' new one.
                                System.IO.File.Delete(cloudCachePath)
                            End If
                            'キャッシュへダウンロード
                            Dim cloud As New CloudUtil
                            crfFilePath = cloud.FileDownload(crfFilePath, cloudCachePath)
                        End If
                    Catch pex As Exception
                        ' Any caching failure is rethrown with the original as inner exception.
                        ' The outer handlers report it and the method returns False.
                        Throw New Pap05ArgumentException("フォームファイルのキャッシュに失敗しました。", pex)
                    Finally
                        ' Release and Close run on failure too, so other processes waiting on the
                        ' same name are not left blocked.
                        mutex.ReleaseMutex()
                        mutex.Close()
                    End Try
                End If

                'キャッシュへの絶対パスを適用
                crfFilePath = cloudCachePath
            End If

            ' crfFilePath is now the cached copy in cloud mode, or the template path otherwise.
            excelData.Open(crfFilePath)


            '再計算をOFF
            excelData.Calculation = TinyExcelCreator2007.xlCalculation.xlCalculationManual
            ' Calculation was set to manual just above, so the writes below do not trigger
            ' recalculation one by one. Automatic calculation is restored before saving.
            Dim serviceSheet As TinyExcelCreator2007.Sheet = excelData.Sheets("【入力】財務分析")
            ' BunsekiInfo must hold at least three entries. Indexes 0, 1 and 2 fill columns D, E
            ' and F with the same row layout from 25 to 38.
            Dim data As Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbLocalBenchmarkResultData = result
            ' 貼る
            serviceSheet.Cell("D5").Value = data.Shogo
            serviceSheet.Cell("D6").Value = data.Shozaichi
            serviceSheet.Cell("D7").Value = data.DaihyoshaName
            ' D12 to F12 are set to 0 on every export instead of being filled from data.
            serviceSheet.Cell("D12").Value = 0
            serviceSheet.Cell("E12").Value = 0
            serviceSheet.Cell("F12").Value = 0
            serviceSheet.Cell("D9").Value = data.DaiGyoshu
            serviceSheet.Cell("D10").Value = data.ShoGyoshu
            serviceSheet.Cell("D25").Value = data.BunsekiInfo(0).KessanNengetu
            serviceSheet.Cell("D26").Value = data.BunsekiInfo(0).ToukiUriagedaka
            serviceSheet.Cell("D27").Value = data.BunsekiInfo(0).ZenkiUriagedaka
            ' Shihonkin is written only for the first period, into D13, and the other two periods
            ' have no such cell.
            serviceSheet.Cell("D13").Value = data.BunsekiInfo(0).Shihonkin
            serviceSheet.Cell("D28").Value = data.BunsekiInfo(0).EigyoRieki
            serviceSheet.Cell("D37").Value = data.BunsekiInfo(0).Kariirekin
            serviceSheet.Cell("D30").Value = data.BunsekiInfo(0).GenkinYokin
            serviceSheet.Cell("D29").Value = data.BunsekiInfo(0).GenkaShokyakuhi
            serviceSheet.Cell("D38").Value = data.BunsekiInfo(0).JunShisan
            serviceSheet.Cell("D34").Value = data.BunsekiInfo(0).Fusai
            serviceSheet.Cell("D32").Value = data.BunsekiInfo(0).Urikakekin
            serviceSheet.Cell("D31").Value = data.BunsekiInfo(0).Uketoritegata
            serviceSheet.Cell("D33").Value = data.BunsekiInfo(0).TanaoroshiShisan
            serviceSheet.Cell("D36").Value = data.BunsekiInfo(0).Kaikakekin
            serviceSheet.Cell("D35").Value = data.BunsekiInfo(0).Shiharaitegata
            serviceSheet.Cell("E25").Value = data.BunsekiInfo(1).KessanNengetu
            serviceSheet.Cell("E26").Value = data.BunsekiInfo(1).ToukiUriagedaka
            serviceSheet.Cell("E27").Value = data.BunsekiInfo(1).ZenkiUriagedaka
            serviceSheet.Cell("E28").Value = data.BunsekiInfo(1).EigyoRieki
            serviceSheet.Cell("E37").Value = data.BunsekiInfo(1).Kariirekin
            serviceSheet.Cell("E30").Value = data.BunsekiInfo(1).GenkinYokin
            serviceSheet.Cell("E29").Value = data.BunsekiInfo(1).GenkaShokyakuhi
            serviceSheet.Cell("E38").Value = data.BunsekiInfo(1).JunShisan
            serviceSheet.Cell("E34").Value = data.BunsekiInfo(1).Fusai
            serviceSheet.Cell("E32").Value = data.BunsekiInfo(1).Urikakekin
            serviceSheet.Cell("E31").Value = data.BunsekiInfo(1).Uketoritegata
            serviceSheet.Cell("E33").Value = data.BunsekiInfo(1).TanaoroshiShisan
            serviceSheet.Cell("E36").Value = data.BunsekiInfo(1).Kaikakekin
            serviceSheet.Cell("E35").Value = data.BunsekiInfo(1).Shiharaitegata
            serviceSheet.Cell("F25").Value = data.BunsekiInfo(2).KessanNengetu
            serviceSheet.Cell("F26").Value = data.BunsekiInfo(2).ToukiUriagedaka
            serviceSheet.Cell("F27").Value = data.BunsekiInfo(2).ZenkiUriagedaka
            serviceSheet.Cell("F28").Value = data.BunsekiInfo(2).EigyoRieki
            serviceSheet.Cell("F37").Value = data.BunsekiInfo(2).Kariirekin
            serviceSheet.Cell("F30").Value = data.BunsekiInfo(2).GenkinYokin
            serviceSheet.Cell("F29").Value = data.BunsekiInfo(2).GenkaShokyakuhi
            serviceSheet.Cell("F38").Value = data.BunsekiInfo(2).JunShisan
            serviceSheet.Cell("F34").Value = data.BunsekiInfo(2).Fusai
            serviceSheet.Cell("F32").Value = data.BunsekiInfo(2).Urikakekin
            serviceSheet.Cell("F31").Value = data.BunsekiInfo(2).Uketoritegata
            serviceSheet.Cell("F33").Value = data.BunsekiInfo(2).TanaoroshiShisan
            serviceSheet.Cell("F36").Value = data.BunsekiInfo(2).Kaikakekin
            serviceSheet.Cell("F35").Value = data.BunsekiInfo(2).Shiharaitegata

            '再計算をON
            excelData.Calculation = TinyExcelCreator2007.xlCalculation.xlCalculationAutomatic

            ' For WebDAV smart storage, Excel saves to a uniquely named file under the user's
            ' application data folder. That file is moved into place only after Excel has closed.
            If isCloudFolder Then
                '一時ファイルの名前を作る。SmartStorage に直接保存を抑制する。保存中にデータ破壊が起きる
                Dim tempPathRoot = System.IO.Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData), "JalnorexSoftware\ePAP\Temp\Work")
                Dim ext = System.IO.Path.GetExtension(filePath)
                ' A new GUID per call keeps concurrent exports from colliding, and the extension
                ' of filePath is kept.
                outputpath = System.IO.Path.Combine(tempPathRoot, Guid.NewGuid.ToString & ext)
            End If

            '出力先にファイルがあるときは削除する
            If System.IO.File.Exists(filePath) Then
                ' Removing any existing destination first also lets the later File.Move succeed,
                ' because File.Move fails when the destination exists.
                File.Delete(filePath)
            End If

            '出力パスのディレクトリを作成しておく
            Dim dir As String = System.IO.Path.GetDirectoryName(outputpath)
            If Not System.IO.Directory.Exists(dir) Then
                ' In cloud mode this creates the temporary work folder; otherwise it creates the
                ' destination's own folder.
                System.IO.Directory.CreateDirectory(dir)
            End If

            excelData.SaveAs(outputpath)
            saveFlag = True
        Catch ex As IO.IOException
            ' An IOException, such as a file held by another process, is reported in this dialog
            ' and saveFlag stays False.
            Using fwkInfo As New frmFwkMessageInfo("ファイルオープンエラー", _
                                                   "別のプロセスが使用中です。" & vbCrLf & "この処理を中断します。", _
                                                   System.Windows.Forms.MessageBoxButtons.OK, _
                                                   System.Windows.Forms.MessageBoxIcon.Exclamation, False)
                'ダイアログ表示 
                fwkInfo.ShowDialog()
            End Using

        Catch ex As TargetInvocationException
            ' TargetInvocationException wraps the actual failure, so its inner message is appended
            ' when there is one.
            If ex.InnerException Is Nothing Then
                UIUtil.ShowErrorMessage("エクセル出力時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            Else
                UIUtil.ShowErrorMessage("エクセル出力時にエラーが発生しました。" + vbCrLf + vbCrLf + ex.InnerException.Message, ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("エクセル出力時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        Finally
            If excelData IsNot Nothing Then
                ' Close(False) discards changes to the open workbook before Quit and Dispose
                ' release Excel. This happens on every exit from the Try, including the early
                ' version Return.
                excelData.Close(False)
                excelData.Quit()
                excelData.Dispose()
                excelData = Nothing
            End If
        End Try


        Try
            ' The move runs only after Excel is closed and only for cloud folders, since for other
            ' targets SaveAs already wrote filePath.
            If saveFlag Then
                If isCloudFolder Then
                    IO.File.Move(outputpath, filePath)
                End If
            End If
        Catch ex As Exception
            ' A failed move sets the result back to False even though the temporary workbook was
            ' saved.
            saveFlag = False
            UIUtil.ShowErrorMessage("エクセル出力時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
        Return saveFlag

    End Function

    ''' <summary>
    ''' A refresh is needed when the cached file is missing or its last write time differs from
    ''' cloudFile.TimeStamp in either direction. A local copy one hour newer than the stamp is
    ''' downloaded again, just like an older one.
    ''' </summary>
    Protected Function IsNeedCache(ByVal path As String, cloudFile As Application2Files.Application2File) As Boolean
        If Not IO.File.Exists(path) OrElse IO.File.GetLastWriteTime(path) <> cloudFile.TimeStamp Then
            Return True
        End If
        Return False
    End Function

End Class
