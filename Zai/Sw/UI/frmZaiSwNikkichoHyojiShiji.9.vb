' Validates the search conditions on a journal display-instruction form, hands them to a
' basic-check form, and keeps the colour-specification labels up to date.
' IsValidNikkichoHyojiShiji checks the fields in a fixed order: From date, To date, date reversal,
' debit and credit account ranges, slip number, amount, department code and tax class. It stops at
' the first failure and returns False. BasicCheck copies the month range and the modification
' state from myDataHolder into CommonData.BasicCheck, replaces this form with frmZaiKcBasicCheck
' through m_ShiwakeInputBaseDataHolder, and then closes this form. ChildFormClosed and
' SetColorShiji read the colour conditions held in m_ShiwakeInputBaseDataHolder and turn them into
' display names.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Infragistics.Win
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits frmZaiFw2HyojiShijiBase

#Region " 継承メソッド群 "

#Region " チェック（共通） "

    ''' <summary>
    ''' 日付／科目制限チェック
    ''' </summary>
    ''' <returns>False：エラー、True：OK</returns>
    Private Function IsValidNikkichoHyojiShiji() As Boolean

        ' Both gateways are created once and reused for the From and the To date, so each date
        ' goes through the same CheckHiduke and conversion calls.
        Dim ShiwakeDenpyoErrChk As New ZaiSwShiwakeDenpyoErrCheckLogicGW()
        Dim TsukisuCalcGW As New ZaiFwTsukisuCalcLogicGW

        ' These hold the converted From and To dates for the reversal check further down. They are
        ' assigned only on NormalEnd. Any result code without a Case below falls through and
        ' leaves the variable at DateTime's default value.
        Dim ToConvertJobNengetsu As DateTime
        Dim FromConvertJobNengetsu As DateTime

        ''日付チェック：有効月数とマスタチェック
        If Me.txtFromDenpyoMonth.DisplayText.Equals(String.Empty) = True Then
            Me.CloseProgress()
            Me.txtFromDenpyoMonth.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
            Me.txtFromDenpyoMonth.Focus()
            Return False
        End If
        ' The month error is cleared as soon as the month is present. The day error is cleared
        ' only after CheckHiduke accepts the whole date.
        Me.txtFromDenpyoMonth.ClearError()

        If Me.txtFromDenpyoDay.DisplayText.Equals(String.Empty) = True Then
            Me.CloseProgress()
            Me.txtFromDenpyoDay.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
            Me.txtFromDenpyoDay.Focus()
            Return False
        End If

        ' CheckHiduke receives the valid month range from CommonData, the term class KiKbn, and
        ' the typed month and day. Its result code chooses one of the branches below.
        Dim errcheck As Integer = ShiwakeDenpyoErrChk.CheckHiduke( _
                                         Me.UserContext _
                                       , Me.myDataHolder.CommonData.YukoFromTsuki _
                                       , Me.myDataHolder.CommonData.YukoToTsuki _
                                       , CInt(Me.myDataHolder.KiKbn) _
                                       , CInt(Me.txtFromDenpyoMonth.Value) _
                                       , CInt(Me.txtFromDenpyoDay.Value))

        Select Case errcheck

            Case EnumResultCode.NormalEnd

                ''結果があればエラー設定をクリア（日付）
                FromConvertJobNengetsu = TsukisuCalcGW.ConvertGappiToNengetsu(UserContext, CInt(Me.myDataHolder.KiKbn), CInt(Me.txtFromDenpyoMonth.Value), CInt(Me.txtFromDenpyoDay.Value))
                Me.txtFromDenpyoDay.ClearError()

            ' NotExist means the month is outside the valid range, so the month field is marked
            ' rather than the day.
            Case EnumResultCode.NotExist
                '有効月数範囲外（前期、後期より前期）＝エラー　マスタ例外だが、n+3で発生しないためエラーとする
                '有効月数範囲外（後期、後期より前期）＝エラー

                Me.CloseProgress()
                Me.txtFromDenpyoMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
                Me.txtFromDenpyoMonth.Focus()
                Return False

            ' For ModuleError, HasTsukiInputCheck decides which field is at fault. If the month
            ' itself is not valid for the term class, the month is marked. Otherwise the month is
            ' accepted and the day is marked.
            Case EnumResultCode.ModuleError
                'マスタ例外だが、n+3で発生しないためエラーとする

                ''まずはマスタチェックを行う
                Dim IsMasterOk As Boolean = TsukisuCalcGW.HasTsukiInputCheck(Me.UserContext, CInt(Me.myDataHolder.KiKbn), CInt(Me.txtFromDenpyoMonth.Value))
                If IsMasterOk = False Then
                    '有効月数範囲外（前期、後期より前期）＝エラー　マスタ例外だが、n+3で発生しないためエラーとする
                    '有効月数範囲外（後期、後期より前期）＝エラー

                    Me.CloseProgress()
                    Me.txtFromDenpyoMonth.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
                    Me.txtFromDenpyoMonth.Focus()
                    Return False

                Else
                    ''有効ならば日付エラー

                    Me.CloseProgress()
                    Me.txtFromDenpyoDay.SetError()
                    Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
                    Me.txtFromDenpyoDay.Focus()
                    Return False
                End If
        End Select

        ' The To date goes through the same sequence as the From date. Its day error is not
        ' cleared on success here; it is cleared only once the reversal check has passed.
        If Me.txtToDenpyoMonth.DisplayText.Equals(String.Empty) = True Then
            Me.CloseProgress()
            Me.txtToDenpyoMonth.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
            Me.txtToDenpyoMonth.Focus()
            Return False
        End If
        Me.txtToDenpyoMonth.ClearError()

        If Me.txtToDenpyoDay.DisplayText.Equals(String.Empty) = True Then
            Me.CloseProgress()
            Me.txtToDenpyoDay.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
            Me.txtToDenpyoDay.Focus()
            Return False
        End If

        ' errcheck is reused, so the From result is no longer available after this call.
        errcheck = ShiwakeDenpyoErrChk.CheckHiduke( _
                                 Me.UserContext _
                               , Me.myDataHolder.CommonData.YukoFromTsuki _
                               , Me.myDataHolder.CommonData.YukoToTsuki _
                               , CInt(Me.myDataHolder.KiKbn) _
                               , CInt(Me.txtToDenpyoMonth.Value) _
                               , CInt(Me.txtToDenpyoDay.Value))

        Select Case errcheck

            Case EnumResultCode.NormalEnd

                ''結果があれば変換した年月を保持（日付）
                ToConvertJobNengetsu = TsukisuCalcGW.ConvertGappiToNengetsu(UserContext, CInt(Me.myDataHolder.KiKbn), CInt(Me.txtToDenpyoMonth.Value), CInt(Me.txtToDenpyoDay.Value))

            Case EnumResultCode.NotExist

                Me.CloseProgress()
                Me.txtToDenpyoMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
                Me.txtToDenpyoMonth.Focus()
                Return False

            Case EnumResultCode.ModuleError
                'マスタ例外だが、n+3で発生しないためエラーとする

                ''まずはマスタチェックを行う
                Dim IsMasterOk As Boolean = TsukisuCalcGW.HasTsukiInputCheck(Me.UserContext, CInt(Me.myDataHolder.KiKbn), CInt(Me.txtToDenpyoMonth.Value))
                If IsMasterOk = False Then
                    '有効月数範囲外（前期、後期より前期）＝エラー　マスタ例外だが、n+3で発生しないためエラーとする

                    Me.CloseProgress()
                    Me.txtToDenpyoMonth.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
                    Me.txtToDenpyoMonth.Focus()
                    Return False

                Else
                    ''有効ならば日付エラー

                    Me.CloseProgress()
                    Me.txtToDenpyoDay.SetError()
                    Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date")
                    Me.txtToDenpyoDay.Focus()
                    Return False
                End If
        End Select

        ''日付の範囲（From／To）の逆転チェック
        If CInt(Me.txtToDenpyoMonth.Value) = Me.KessanTsuki AndAlso _
            CInt(Me.txtToDenpyoMonth.Value) < CInt(Me.txtFromDenpyoMonth.Value) OrElse _
            ToConvertJobNengetsu < FromConvertJobNengetsu Then
            ' AndAlso binds tighter than OrElse, so the condition is (To month equals KessanTsuki
            ' AndAlso To month is less than From month) OrElse (converted To is earlier than
            ' converted From). For example, if KessanTsuki is 3, a To month of 3 with a From month
            ' of 5 is rejected by the first part alone.
            Me.CloseProgress()
            Me.txtToDenpyoDay.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.txtToDenpyoDay.Focus()
            Return False
        End If

        ' From this point, every date-related error mark has been cleared.
        Me.txtToDenpyoDay.ClearError()
        ''ここまでで日付関連のエラーはクリア

        If Me.uclKariKamokuHojoFrom.KamokuCode = -1 AndAlso _
            Me.uclKariKamokuHojoTo.KamokuCode <> -1 AndAlso _
            Me.uclKariKamokuHojoTo.Enabled = True Then
            ' A KamokuCode of -1 is treated as no code entered. Giving only the To end of the
            ' debit account range is rejected, but only while the To control is enabled. When that
            ' control is disabled, all three debit checks are skipped.
            Me.CloseProgress()
            Me.uclKariKamokuHojoFrom.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclKariKamokuHojoFrom.Focus()
            Return False
        Else
            Me.uclKariKamokuHojoFrom.ClearError()
        End If

        If Me.uclKariKamokuHojoFrom.KamokuCode <> -1 AndAlso _
            Me.uclKariKamokuHojoTo.KamokuCode = -1 AndAlso _
            Me.uclKariKamokuHojoTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclKariKamokuHojoTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclKariKamokuHojoTo.Focus()
            Return False
        End If

        ' The debit codes are compared through their string forms. The order therefore follows
        ' character comparison under the project's Option Compare setting, not numeric value. When
        ' both ends are -1, the strings are equal and the check passes.
        If Me.uclKariKamokuHojoTo.KamokuCode.ToString < Me.uclKariKamokuHojoFrom.KamokuCode.ToString AndAlso _
                Me.uclKariKamokuHojoTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclKariKamokuHojoTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclKariKamokuHojoTo.Focus()
            Return False
        Else
            Me.uclKariKamokuHojoTo.ClearError()
        End If

        ' The credit-side account range gets the same three checks as the debit side: From
        ' missing, To missing, then To before From. Each check again applies only while the To
        ' control is enabled.
        If Me.uclKashiKamokuHojoFrom.KamokuCode = -1 AndAlso _
            Me.uclKashiKamokuHojoTo.KamokuCode <> -1 AndAlso _
            Me.uclKashiKamokuHojoTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclKashiKamokuHojoFrom.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclKashiKamokuHojoFrom.Focus()
            Return False
        Else
            Me.uclKashiKamokuHojoFrom.ClearError()
        End If

        If Me.uclKashiKamokuHojoFrom.KamokuCode <> -1 AndAlso _
                    Me.uclKashiKamokuHojoTo.KamokuCode = -1 AndAlso Me.uclKashiKamokuHojoTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclKashiKamokuHojoTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclKashiKamokuHojoTo.Focus()
            Return False
        End If
        If Me.uclKashiKamokuHojoTo.KamokuCode.ToString < Me.uclKashiKamokuHojoFrom.KamokuCode.ToString AndAlso _
            Me.uclKashiKamokuHojoTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclKashiKamokuHojoTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclKashiKamokuHojoTo.Focus()
            Return False
        Else
            Me.uclKashiKamokuHojoTo.ClearError()
        End If


        ''伝票番号・伝票金額
        ''範囲違いもエラー扱いにする
        If Me.txtDenpyoNumberFrom.DisplayText.Equals(String.Empty) = True AndAlso _
           Me.txtDenpyoNumberTo.DisplayText.Equals(String.Empty) = False Then
            ' Slip numbers must be given at both ends or at neither. Leaving one end empty is
            ' reported with the same message key for either end.
            Me.CloseProgress()
            Me.txtDenpyoNumberFrom.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero")
            Me.txtDenpyoNumberFrom.Focus()
            Return False
        End If
        Me.txtDenpyoNumberFrom.ClearError()

        If Me.txtDenpyoNumberFrom.DisplayText.Equals(String.Empty) = False AndAlso _
           Me.txtDenpyoNumberTo.DisplayText.Equals(String.Empty) = True Then
            Me.CloseProgress()
            Me.txtDenpyoNumberTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero")
            Me.txtDenpyoNumberTo.Focus()
            Return False
        End If
        ' When this line is reached, both slip number ends are either empty or filled, so the two
        ' NullReplace.NInt values are compared directly as integers.
        If NullReplace.NInt(Me.txtDenpyoNumberTo.DBValue) < NullReplace.NInt(Me.txtDenpyoNumberFrom.DBValue) Then
            Me.CloseProgress()
            Me.txtDenpyoNumberTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.txtDenpyoNumberTo.Focus()
            Return False
        End If
        Me.txtDenpyoNumberTo.ClearError()

        ' The amount range follows the same pattern as the slip number range, with decimal
        ' comparison through NullReplace.NDec.
        If Me.txtKingakuFrom.DisplayText.Equals(String.Empty) = True AndAlso _
           Me.txtKingakuTo.DisplayText.Equals(String.Empty) = False Then
            Me.CloseProgress()
            Me.txtKingakuFrom.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoKingaku")
            Me.txtKingakuFrom.Focus()
            Return False
        End If
        Me.txtKingakuFrom.ClearError()

        If Me.txtKingakuFrom.DisplayText.Equals(String.Empty) = False AndAlso _
           Me.txtKingakuTo.DisplayText.Equals(String.Empty) = True Then
            Me.CloseProgress()
            Me.txtKingakuTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoKingaku")
            Me.txtKingakuTo.Focus()
            Return False
        End If
        If NullReplace.NDec(Me.txtKingakuTo.DBValue) < NullReplace.NDec(Me.txtKingakuFrom.DBValue) Then
            Me.CloseProgress()
            Me.txtKingakuTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.txtKingakuTo.Focus()
            Return False
        End If
        Me.txtKingakuTo.ClearError()

        ''部門コード
        If Me.uclBumonCodeFrom.Text.Equals(String.Empty) AndAlso _
           Me.uclBumonCodeTo.Text.Equals(String.Empty) = False AndAlso Me.uclBumonCodeTo.Enabled = True Then
            ' Unlike the slip number and amount checks, the department code checks test Text, and
            ' each of the three applies only while uclBumonCodeTo is enabled.
            Me.CloseProgress()
            Me.uclBumonCodeFrom.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode")
            Me.uclBumonCodeFrom.Focus()
            Return False
        End If
        Me.uclBumonCodeFrom.ClearError()

        If Me.uclBumonCodeFrom.Text.Equals(String.Empty) = False AndAlso _
           Me.uclBumonCodeTo.Text.Equals(String.Empty) AndAlso Me.uclBumonCodeTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclBumonCodeTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode")
            Me.uclBumonCodeTo.Focus()
            Return False
        End If
        ' String.Compare without options uses culture-sensitive ordering. Two empty texts compare
        ' as equal, so an unused department range passes.
        If String.Compare(Me.uclBumonCodeTo.Text, Me.uclBumonCodeFrom.Text) < 0 AndAlso Me.uclBumonCodeTo.Enabled = True Then
            Me.CloseProgress()
            Me.uclBumonCodeTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclBumonCodeTo.Focus()
            Return False
        End If
        Me.uclBumonCodeTo.ClearError()

        ''課税区分
        If Me.uclKazeiKbnFrom.DBValue Is DBNull.Value AndAlso Me.uclKazeiKbnTo.DBValue IsNot DBNull.Value Then
            ' An unset tax class end is detected by DBValue being DBNull.Value. These checks do
            ' not depend on whether either control is enabled.
            Me.CloseProgress()
            Me.uclKazeiKbnFrom.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn")
            Me.uclKazeiKbnFrom.Focus()
            Return False
        End If
        Me.uclKazeiKbnFrom.ClearError()

        If Me.uclKazeiKbnFrom.DBValue IsNot DBNull.Value AndAlso Me.uclKazeiKbnTo.DBValue Is DBNull.Value Then
            Me.CloseProgress()
            Me.uclKazeiKbnTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn")
            Me.uclKazeiKbnTo.Focus()
            Return False
        End If
        ' Both tax class ends are present or both are DBNull here, and their DBValues are compared
        ' through NullReplace.NInt.
        If NullReplace.NInt(Me.uclKazeiKbnTo.DBValue) < NullReplace.NInt(Me.uclKazeiKbnFrom.DBValue) Then
            Me.CloseProgress()
            Me.uclKazeiKbnTo.SetError()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclKazeiKbnTo.Focus()
            Return False
        End If
        Me.uclKazeiKbnTo.ClearError()

        ' This point is reached only when no check failed, and each error mark set earlier in this
        ' function has been cleared along the way.
        Return True

    End Function

#End Region

#Region " 基本チェック "

    ''' <summary>
    ''' 基本チェック画面へ移動する
    ''' </summary>
    ''' <param name="checkType">チェック種別</param>
    Private Sub BasicCheck(ByVal checkType As ZaiFwConst.BasicCheckType)

        ' The gateway turns the From and To month numbers in myDataHolder into the start and end
        ' of the slip date range for the basic check search.
        Dim TateShohizeiGW As New ZaiFwTsukisuCalcLogicGW

        ''検索データを基本チェック側に設定
        myDataHolder.CommonData.BasicCheck.CheckType = checkType
        ' The term class is copied as an integer, because the gateway calls below take KiKbn
        ' through CInt as well.
        myDataHolder.CommonData.BasicCheck.Kikbn = CInt(myDataHolder.KiKbn)

        ' The From month becomes the start date and the To month becomes the end date. Each date
        ' is paired with a flag that is True only when its month equals KessanTsuki.
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStr = TateShohizeiGW.GetTsukiFromDate(Me.UserContext, CInt(Me.myDataHolder.KiKbn), Me.myDataHolder.FromTsuki)
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStrKessanKbn = (myDataHolder.FromTsuki = Me.KessanTsuki)
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEnd = TateShohizeiGW.GetTsukiToDate(Me.UserContext, CInt(Me.myDataHolder.KiKbn), Me.myDataHolder.ToTsuki)
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEndKessanKbn = (myDataHolder.ToTsuki = Me.KessanTsuki)

        ''修正データも基本チェック側に渡す
        myDataHolder.CommonData.BasicCheck.IsModified = myDataHolder.IsModified
        ' The modification flag and the serial number travel with the search data, so the basic
        ' check form receives the same edit state as this form.
        myDataHolder.CommonData.BasicCheck.ModifiedSerialNumber = myDataHolder.ModifiedSerialNumber

        ''移動
        With Me.m_ShiwakeInputBaseDataHolder
            ' The basic-check holder is placed inside the shared m_ShiwakeInputBaseDataHolder, and
            ' that shared holder is the object passed to the opened form.
            .DataHolder = myDataHolder.CommonData.BasicCheck

            ' The target form is named by string and opened under this form's parent, replacing
            ' the current form there.
            FormController.Instance.OpenReplace("frmZaiKcBasicCheck" _
                , FormController.Instance.FindParentForm(Me) _
                , m_ShiwakeInputBaseDataHolder)
            Me.EvasionValid()
        End With

        ''このフォーム自体を閉じる
        IsSilentClose = True
        Me.Close()

    End Sub

#End Region

#Region " 起動 "

    ''' <summary>
    ''' 機能一覧を開く
    ''' </summary>
    Protected Sub ShowKinoListMenu()

        ' The Using block disposes of the list dialog once the chosen menu item has been handled.
        Using kinoListMenu As New frmZaiSwKinoListMenu()

            ' The dialog gets the menu bar data and the IDs that uclShiwakeMenu reports as
            ' disabled, so it can reflect the same availability as the menu.
            kinoListMenu.ZaiMenuBarControl = Me.m_ShiwakeInputBaseDataHolder.MenuBarData
            kinoListMenu.DisableMenuList = Me.uclShiwakeMenu.GetDisabledMenuID()

            ''一覧メニュー → 開いたメニューを探しクリック
            If FormController.Instance.ShowDialog(kinoListMenu, Me) = Windows.Forms.DialogResult.OK Then
                ' On OK, the selected ID is looked up in uclShiwakeMenu and clicked, so the
                ' selection runs through the same handler as a direct menu click. If no item
                ' matches, nothing happens.
                Dim menuItem As System.Windows.Forms.MenuItem = _
                        Me.uclShiwakeMenu.FindShiwakeMenuItem(kinoListMenu.TargetMenuID)
                If Not menuItem Is Nothing Then
                    menuItem.PerformClick()
                End If
            End If

        End Using

    End Sub

#End Region

#Region " 画面戻り "

    ''' <summary>
    ''' 画面戻り後処理
    ''' </summary>
    ''' <param name="ChildFormName">閉じた子画面の名前</param>
    Public Overrides Sub ChildFormClosed(ByVal ChildFormName As String)

        ' Any exception during return handling is shown as an error message instead of being
        ' propagated to the caller.
        Try

            ' The child is identified by its class name. Whichever branch runs, SetColorShiji is
            ' called afterwards if no exception was thrown, so the colour labels are refreshed
            ' after every child form closes.
            Select Case ChildFormName
                Case GetType(frmZaiSwNikkichoInput).Name
                    ' 入力同様の画面なので画面戻りの処理を共通化
                    ZaiFwUIUtil.UpdateZeiritsuComboSelect(Me.uclZeiritsuKbn)
                Case Else
                    MyBase.ChildFormClosed(ChildFormName)
            End Select

            ' 指定カラー再設定
            SetColorShiji()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面戻り時の処理で例外が発生しました。", ex)
        End Try

    End Sub

#End Region

#End Region

#Region " 内部メソッド "

#Region " 指定カラー "

    ''' <summary>
    ''' 指定カラーを設定する
    ''' </summary>
    Private Sub SetColorShiji()

        ' Every colour label below is derived from this one set of search conditions held in
        ' m_ShiwakeInputBaseDataHolder.
        Dim tmpColorSearchShijiData As ZaiFwColorSearchShijiData = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

        ' 画面共通データ用区分名称マスタ情報設定処理
        Dim drColorInputKbnList As DataRow = (From dr As DataRow In Me.m_ShiwakeInputBaseDataHolder.InputKbnName.M_ZaiKbnNameInfo _
                           Where NullReplace.NStr(dr.Item("KbnNameItemID")) = tmpColorSearchShijiData.ColorInputKbn _
                           ).FirstOrDefault
        ' The first row whose KbnNameItemID, read through NullReplace.NStr, equals ColorInputKbn
        ' supplies the name. When no row matches, 指定なし is shown.
        If drColorInputKbnList Is Nothing Then
            Me.lblColorInputKbn.Text = "指定なし"
        Else
            Me.lblColorInputKbn.Text = NullReplace.NStr(drColorInputKbnList("KbnNameItemName1"))
        End If

        ' 画面共通データ用税率区分マスタ設定
        Dim shohizeiKbnLogicGW As New ZaiFwShohizeiKbnLogicGW
        ' null（変換元データなし）   :[] -10:[]前期税率 -11:[]後期税率　　‐100:[]軽減税率
        ' Nullはブランクに変換　その他はマスタから取得
        Dim myTargetDate As DateTime = Zai.Fw.UI.ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, Me.myDataHolder.KiKbn)
        ' GetZeiritsu receives the tax-rate list, the UseBeforeTermNewTax flag from basic-info row
        ' 0, and the date from GetZeiritsuValidDate. A Nothing result or a NotExist code both
        ' display 指定なし.
        Dim ZeiritsuRec As ZaiFwZeiritsuListData = shohizeiKbnLogicGW.GetZeiritsu(Me.UserContext, Me.m_ShiwakeInputBaseDataHolder.Zeiritsu, Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, myTargetDate, tmpColorSearchShijiData.ColorZeiritsuKbn)
        If ZeiritsuRec Is Nothing OrElse ZeiritsuRec.Code = EnumResultCode.NotExist Then
            Me.lblColorZeiritsuKbn.Text = "指定なし"
        Else
            Me.lblColorZeiritsuKbn.Text = ZeiritsuRec.ZeiritsuName
        End If

        ' 画面共通データ用課税区分マスタ設定
        If tmpColorSearchShijiData.ColorKazeiKbnFrom < 0 AndAlso tmpColorSearchShijiData.ColorKazeiKbnTo < 0 Then
            ' 指定なし is shown only when both tax class ends are negative. If only one end is
            ' negative, the range is still shown.
            Me.lblColorKazeiKbn.Text = "指定なし"
        Else
            ' A negative end is displayed as 0. For example, From -1 and To 5 appear as 0 ～ 5.
            Dim fromKazeiKbn As Integer = If(tmpColorSearchShijiData.ColorKazeiKbnFrom < 0, 0, tmpColorSearchShijiData.ColorKazeiKbnFrom)
            Dim toKazeiKbn As Integer = If(tmpColorSearchShijiData.ColorKazeiKbnTo < 0, 0, tmpColorSearchShijiData.ColorKazeiKbnTo)
            Me.lblColorKazeiKbn.Text = String.Format("{0} ～ {1}", fromKazeiKbn, toKazeiKbn)
        End If

        ' 画面共通データ用取引マスタ情報設定処理
        Dim SeikyuKbnMaster As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = (New ZaiFwSeikyuKbnLogicGW()).GetSeikyuKbnMaster( _
                                                                         Me.UserContext _
                                                                       , Me.UserContext.Komonsaki.FromJigyoNendo _
                                                                       , myTargetDate _
                                                                       , Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide _
                                                                       , Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

        'recordから情報を取得して表示用に設定
        Dim drColorSeikyuKbnList As ZaiFwSeikyuKbnData = (From tmpdr As ZaiFwSeikyuKbnData In SeikyuKbnMaster _
                           Where tmpdr.SeikyuKbn = tmpColorSearchShijiData.ColorSeikyuKbn _
                           ).FirstOrDefault
        ' The transaction master is fetched using the client's FromJigyoNendo, the same target
        ' date as the tax rate, and two flags from basic-info row 0. It is matched on SeikyuKbn,
        ' and no match shows 指定なし.
        If drColorSeikyuKbnList Is Nothing Then
            Me.lblColorSeikyuKbn.Text = "指定なし"
        Else
            Me.lblColorSeikyuKbn.Text = drColorSeikyuKbnList.MasterHyojiName
        End If

        ' 背景色の設定
        Me.lblBackColor.Appearance.BackColor = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor

        ' 軽減税色表記
        Me.lblKeigenZeiColorDisplayKbn.Text = If(tmpColorSearchShijiData.KeigenZeiColorDisplayKbn, "する", "しない")
        ' 背景色の設定
        Me.lblKeigenZeiBackColor.Appearance.BackColor = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor

        ' Only the local reference is cleared; the conditions object in
        ' m_ShiwakeInputBaseDataHolder is left as it is.
        tmpColorSearchShijiData = Nothing


        ' 消費税を使用するか
        If Me.IsUseShohizei Then
            ' Both colour group boxes are enabled or disabled together, following IsUseShohizei.
            Me.gpbColorShiji.Enabled = True
            Me.gpbKeigenZeiColorShiji.Enabled = True
        Else
            Me.gpbColorShiji.Enabled = False
            Me.gpbKeigenZeiColorShiji.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 消費税機能を使うか
    ''' </summary>
    ''' <returns>True：使う、False：使わない</returns>
    Protected Function IsUseShohizei() As Boolean

        ' The function returns False only when the client's KazeiKbn is the string "0" and
        ' MenzeiShohizeiCalcKbn is False. Every other combination returns True. It reads only row
        ' 0 of each table.
        If Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso _
           Me.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
            Return False
        End If

        Return True

    End Function

#End Region

    ''' <summary>
    ''' 起票区分コンボボックスをセット
    ''' </summary>
    Public Sub SetCboImportShiwake()
        ' The list is cleared first, so repeated calls do not duplicate the entries.
        cboImportShiwake.Items.Clear()

        ' A blank first item with value 0 is added, giving a no-selection entry ahead of the
        ' master rows.
        cboImportShiwake.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "", "", 0))

        ' Only rows whose KbnNameID is 93 are added. Each row's KbnNameItemID serves both as the
        ' image index into FintechImageList and as the item value, and KbnNameItemName2 supplies
        ' the text.
        For Each KbnRow As Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In Me.KbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 93")
            cboImportShiwake.Items.Add(New GrapeCity.Win.Input.ComboItem(0, FintechImageList.Images(CInt(KbnRow.KbnNameItemID)), KbnRow.KbnNameItemName2, "", CInt(KbnRow.KbnNameItemID)))
        Next

    End Sub

#End Region

End Class
