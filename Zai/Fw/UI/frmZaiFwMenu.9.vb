' Runs the menu form's startup checks that decide later behaviour. One check compares each trading
' partner's stored invoice-issuer registration with today's invoice data and sets
' needsTorihikisakiUpdate on the first difference. Another check queries usage of the SmartStorage
' and SmartSeikyuKanri services into two flags. The journal routines build name-match journal rows
' and push them to the local fintech server for AI vectorization. CreateJournalVectorData relies
' on IsVectorData to skip the work when a vector file for the client already exists, and
' IsCreateVector caches fintech settings in m_FintechInfoData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.IO
Imports System.Threading

Partial Public Class frmZaiFwMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.MenuBase
    Implements IZaiMenuForm, IZaiUserMenuSettei


#Region "プライベート変数"
#End Region

#Region "初期処理メソッド"
    ''' <summary>
    ''' 取引先の請求書発行事業者登録情報の更新チェックを行う
    ''' </summary>
    Private Sub CheckTorihikisakiInvoiceDataUpdate()
        'すでに更新があった場合
        If needsTorihikisakiUpdate = True Then
            ' This method never clears the flag, so once a difference has been found, later calls
            ' skip the comparison until other code resets it.
            Return
        End If
        ' Each dataset is loaded through its own gateway instance, and both are disposed when the
        ' Using block ends.
        Using torihikisakiData As CmmTorihikisakiData = (New ZaiFwTorihikisakiLogicGW()).GetTorihikisakiData(UserContext), _
            todayinvoiceData As ZaiTodayInvoiceInfoData = (New ZaiFwTorihikisakiLogicGW()).GetTodayInvoiceInfoData(UserContext)
            For Each torihiki As CmmTorihikisakiData.M_CmmTorihikisakiRow In torihikisakiData.M_CmmTorihikisaki.Rows
                ' Partners without an invoice number are never compared, so they cannot trigger an
                ' update.
                If torihiki.InvoiceNumber = String.Empty Then
                    Continue For
                Else
                    '当日情報における取引先番号を元に、記録情報を取得
                    Dim todayinvoice = (From info As ZaiTodayInvoiceInfoData.T_ZaiTodayInvoiceInfoRow In todayinvoiceData.T_ZaiTodayInvoiceInfo _
                        Where info.RegistratedNumber.EndsWith(torihiki.InvoiceNumber.TrimStart("T"c)) Order By info.UpdateDate Descending Select info).FirstOrDefault
                    ' The match uses the partner's number, with all leading 'T' characters
                    ' removed, as a suffix; for example, "T123" matches any registered number
                    ' ending in "123". When several rows match, the one with the latest UpdateDate
                    ' wins. A partner with no matching row counts as unchanged.
                    If todayinvoice IsNot Nothing Then
                        ' A today row without a registration date agrees only with a partner that
                        ' also has none; if the partner has a date, the data differ.
                        If todayinvoice.IsRegistrationDateNull = True Then
                            If torihiki.IsTorokuDateNull = True Then
                                Continue For
                            Else
                                needsTorihikisakiUpdate = True
                                Return
                            End If
                        End If

                        ' Differing registration dates fall to the Else branch and flag an update.
                        ' With equal dates, the name is checked first, then the cancellation date
                        ' against the expire and disposal dates.
                        If torihiki.NTorokuDate.Equals(todayinvoice.NRegistrationDate) Then
                            If torihiki.TorokuName.Equals(todayinvoice.Name) = False Then
                                needsTorihikisakiUpdate = True
                                Return
                            End If
                            ' A partner with no cancellation date is out of date if today's data
                            ' now carry an expire or disposal date.
                            If torihiki.IsTorokuTorikeshiDateNull = True Then
                                If todayinvoice.IsExpireDateNull = False Then
                                    needsTorihikisakiUpdate = True
                                    Return
                                End If
                                If todayinvoice.IsDisposalDateNull = False Then
                                    needsTorihikisakiUpdate = True
                                    Return
                                End If
                            End If

                            ' With a cancellation date stored, today's row must have at least one
                            ' of expire or disposal date, and each one present must equal it. For
                            ' example, an equal expire date with a null disposal date passes.
                            If torihiki.IsTorokuTorikeshiDateNull = False Then
                                If todayinvoice.IsExpireDateNull AndAlso todayinvoice.IsDisposalDateNull Then
                                    needsTorihikisakiUpdate = True
                                    Return
                                End If

                                If todayinvoice.IsExpireDateNull = False Then
                                    If torihiki.TorokuTorikeshiDate.Equals(todayinvoice.ExpireDate) = False Then
                                        needsTorihikisakiUpdate = True
                                        Return
                                    End If
                                End If

                                If todayinvoice.IsDisposalDateNull = False Then
                                    If torihiki.TorokuTorikeshiDate.Equals(todayinvoice.DisposalDate) = False Then
                                        needsTorihikisakiUpdate = True
                                        Return
                                    End If
                                End If
                            End If
                        Else
                            needsTorihikisakiUpdate = True
                            Return
                        End If
                    End If
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Both usage flags start False, and each is set only when its service returns code "00" with
    ''' select groups. isDoneSharedImportLicense is set True before any query, so it stays True even
    ''' if every query fails.
    ''' </summary>
    Private Sub GetSmartThread()
        useSmartStorageImport = False
        useSmartSeikyuKanri = False
        isDoneSharedImportLicense = True
        Dim services As String() = New String() {ZaiFwConst.SharedImport.ServiceType.SmartStorage.Value _
                                               , ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri.Value}
        For Each elem In services
            Dim selectData As ZaiFwSharedImportResultAccountingDataSelectModel = fintechUILogic.GetSmartAccountingSelectData(UserContext, elem)
            ' A Nothing result leaves that service's flag False and is not logged.
            If selectData Is Nothing Then
                Continue For
            End If
            ' Only "00" and "99" are handled; any other code leaves the flag False silently.
            If selectData.ReturnCode = "00" Then
                ' Count is converted to Boolean, so any nonzero count counts as True.
                If selectData.SelectGroups.Count Then
                    Select Case elem
                        Case ZaiFwConst.SharedImport.ServiceType.SmartStorage.Value
                            useSmartStorageImport = True
                        Case ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri.Value
                            useSmartSeikyuKanri = True
                    End Select
                End If
            ElseIf selectData.ReturnCode = "99" Then
                'ユーザー側での問題が発生したため警告として出力
                Logger.Instance.WriteLine(LogLevel.Warning, "スマート・ストレージ及びスマート請求管理の使用状況取得に失敗しました。" & vbCrLf & selectData.ReturnMessage)
            End If
        Next
    End Sub

    ''' <summary>AIベクトル化用の仕訳一覧を作成します</summary>
    Private Sub CreateJournalVectorData()
        ' An empty path means this client's vector file already exists, so no journal list is
        ' built or sent.
        Dim vectorTempPath As String = IsVectorData()
        If vectorTempPath = String.Empty Then
            Return
        End If

        Dim NameMatchSuitoDataList As CZaiNameMatchSuitochoData = (New ZaiFwMenuLogicGW()).GetNameMatchSuitocho(UserContext)
        Dim parameter As ZaiFwFintechDaemonNameMatchJournalDataModel = New ZaiFwFintechDaemonNameMatchJournalDataModel()
        parameter.KomonsakiID = UserContext.Komonsaki.KomonsakiID
        parameter.JournalList = New List(Of ZaiFwFintechDaemonNameMatchJournalDetail)()
        parameter.VectorTempPath = vectorTempPath
        ' Each name-match row becomes one journal detail. DetailType is "3" when InOutKbn is True
        ' and "2" otherwise.
        For Each matchRow As CZaiNameMatchSuitochoData.C_ZaiNameMatchSuitochoRow In NameMatchSuitoDataList.C_ZaiNameMatchSuitocho
            parameter.JournalList.Add(New ZaiFwFintechDaemonNameMatchJournalDetail() With {
                .JiKamokuID = matchRow.JiKamokuNaibuID,
                .JiHojoID = matchRow.JiHojoNaibuID,
                .JiBumonID = matchRow.JiBumonNaibuID,
                .DetailType = If(matchRow.InOutKbn = True, "3", "2"),
                .AiteKamokuID = matchRow.AiteKamokuNaibuID,
                .AiteHojoID = matchRow.AiteHojoNaibuID,
                .AiteBumonID = matchRow.AiteBumonNaibuID,
                .Kingaku = matchRow.Kingaku,
                .Tekiyo = matchRow.Tekiyo,
                .LenTekiyo = matchRow.LenTekiyo,
                .TaxRate = matchRow.ZeiritsuKbn
            })
        Next

        'DB登録完了時に、AIベクトル化開始パラメータを設定
        Dim waitCount As Integer = 0
        Dim result As ZaiFwFintechDaemonNameMatchJournalResult = Nothing
        ' LocalServerUse is polled every two seconds. waitCount passes 20 only after the 21st
        ' sleep, so the method gives up after about 42 seconds without sending anything, logging
        ' only at Debug level.
        While True
            'PullからPushへ変更。AIデーモンとのTCP接続サーバーが起動中ならば(Pull用Daemonは不要)
            If ZaiFwUIUtil.LocalServerUse = True Then
                result = fintechUILogic.SetFintechNameMatchJournal(parameter)
                Exit While
            Else
                'FintechDaemonが起動していないならば、２秒待機後に再チェック開始
                Thread.Sleep(2000)
                waitCount += 1
                If waitCount > 20 Then
                    'リトライ最大回数を超えたら、ログを出力して処理を終了
                    Logger.Instance.WriteLine(LogLevel.Debug, "FintechDaemon Not Running.Retry Cancelled.")
                    Exit While
                End If
            End If
        End While
    End Sub

    ''' <summary>
    ''' Returns True only when fintech use is on, the year is not a past year, and the first fintech
    ''' settings row enables both name matching and Tekiyo matching. Row 0 of the basic info is read
    ''' unchecked, so that table must hold at least one row. Fintech settings are fetched once and
    ''' cached; a Nothing result is fetched again on the next call.
    ''' </summary>
    Private Function IsCreateVector() As Boolean
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = True Then
            If Me.UserContext.IsKanendo = False Then
                If m_FintechInfoData Is Nothing Then
                    m_FintechInfoData = New ZaiFwMenuLogicGW().GetFintechInfo(Me.UserContext)
                End If

                If m_FintechInfoData IsNot Nothing Then
                    ' Rows.Count converts to Boolean, so an empty table returns False.
                    If m_FintechInfoData.M_ZaiFintechInfo.Rows.Count Then
                        If m_FintechInfoData.M_ZaiFintechInfo.Item(0).UseNameMatch = True Then
                            If m_FintechInfoData.M_ZaiFintechInfo(0).UseNameMatchTekiyo = True Then
                                Return True
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return False
    End Function

    Private Function IsVectorData() As String
        ' The folder sits under the roaming ApplicationData path and is created when missing, even
        ' if the method then returns an empty string.
        Dim vectorTempPath As String = String.Format("{0}\JalnorexSoftware\ePAP\Temp\Work\Fintech\VectorTempPath", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
        If Not Directory.Exists(vectorTempPath) Then
            Directory.CreateDirectory(vectorTempPath)
        End If
        ' The file name is keyed by KomonsakiID; for example, ID 42 gives "42_vectors.npy".
        Dim targetPath As String = Path.Combine(vectorTempPath, $"{UserContext.Komonsaki.KomonsakiID}_vectors.npy")
        If File.Exists(targetPath) Then
            Return String.Empty
        End If
        Return vectorTempPath
    End Function


#End Region

#Region "別スレッドプロパティ"
    ''' <summary>
    ''' 別処理実行用本処理呼び出し（非同期）メソッド
    ''' </summary>
    Private Delegate Sub ShowThreadExceptionDelegate(ex As Exception)

    ''' <summary>
    ''' 別処理実行用本処理呼び出し（非同期）メソッド
    ''' </summary>
    Private Delegate Sub delegatefintechThread_ShowMessage(messae As String, messageID As String, ex As Exception)

#End Region
End Class
