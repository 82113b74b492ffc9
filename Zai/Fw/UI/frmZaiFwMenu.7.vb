' Menu click handlers that each open another screen through FormController.Instance.Open, passing
' the target form's name as a string, this menu as owner, and a parameter holder that tells the
' shared target form which variant to run. The CSV statement and consumption-tax handlers pass a
' mode string such as "0" or "1". The check handlers build the holder with
' CreateShiwakeInputBaseDataHolder and attach either a GeneralDataHolder or a
' ZaiFwBasicCheckHolder to its DataHolder property. The mapping handlers pass a service type
' followed by a data class. Every handler wraps its work in Try/Catch, so any failure is shown in
' an error dialog and does not leave the click event.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.IntegrationMaster.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwColIdx
Imports Jalnorex.Ixvorio.Zai.Fw.Data.DsZaiFwShiwakeInputBaseData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwShiwakeInputKihonData
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Util
Imports System.IO.Directory
Imports System.Windows.Forms
Imports System.IO
Imports Infragistics.Win.UltraWinTree
Imports Files = System.IO.File

Partial Public Class frmZaiFwMenu
Inherits MenuBase
Implements IZaiMenuForm
Implements IZaiUserMenuSettei

#Region "決算系メニュー"

    ''' <summary>
    ''' [メニュー]CSV形式決算書データ作成ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKsCSVKessanshoOutput_Click(sender As Object, e As EventArgs)
        ' Anything thrown while building the parameters or inside Open is caught below and
        ' reported with UIUtil.ShowErrorMessage. The exception therefore stops here instead of
        ' reaching the menu's event caller.
        Try
            Dim gdHolder As New GeneralDataHolder
            ' GeneralData's first entry is the mode: "0" here for output. The preview handler
            ' passes "1" to the same form, so this string is the only thing that tells the two
            ' menu items apart.
            gdHolder.GeneralData.Add("0")    '出力
            ' The target form is named by a plain string, so a misspelt name is not caught at
            ' compile time. It would only fail at run time, where the Catch below turns it into an
            ' error dialog.
            FormController.Instance.Open("frmZaiKsCSVKessanshoCommon", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("CSV形式決算書データ作成ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]CSV形式決算書プレビューボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKsCSVKessanshoPreview_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            ' This is the same form and holder as mnuKsCSVKessanshoOutput_Click. Only the mode
            ' differs: "1" instead of "0".
            gdHolder.GeneralData.Add("1")    'プレビュー
            FormController.Instance.Open("frmZaiKsCSVKessanshoCommon", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("CSV形式決算書プレビューボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "消費税系メニュー"
    ''' <summary>
    ''' [メニュー]消費税エラーチェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcShohizeiErrorList_Click(sender As Object, e As EventArgs)
        Try
            ' The outer holder comes from CreateShiwakeInputBaseDataHolder. The mode for the
            ' target form is not added to it directly; it travels in the nested DataHolder set
            ' below.
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()

            Dim gdHolder As New GeneralDataHolder
            ' Mode "0" selects the error check. mnuKcShohizeiUchiwakeCheck_Click opens the same
            ' form with "1" for the breakdown-table check.
            gdHolder.GeneralData.Add("0") '0:エラーチェックボタン
            ' Nesting the GeneralDataHolder inside the shiwake holder lets the target form receive
            ' both the base data and the mode as one parameter object.
            dataHolder.DataHolder = gdHolder

            ' The form name here is the same one the breakdown-table check handler opens.
            FormController.Instance.Open("frmZaiKcShohizeiErrorList", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("消費税エラーチェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub


    ''' <summary>
    ''' [メニュー]消費税計算内訳表チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcShohizeiUchiwakeCheck_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()

            Dim gdHolder As New GeneralDataHolder
            ' This value is the only difference from mnuKcShohizeiErrorList_Click; the holder
            ' setup and form name are identical.
            gdHolder.GeneralData.Add("1") '1:消費税内訳表チェックボタン
            dataHolder.DataHolder = gdHolder

            FormController.Instance.Open("frmZaiKcShohizeiErrorList", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("消費税計算内訳表チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]仕訳エラーチェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcShiwakeErrorCheckShiji_Click(sender As Object, e As EventArgs)
        Try
            ' Unlike the consumption-tax handlers, no DataHolder is assigned here. The holder is
            ' passed exactly as CreateShiwakeInputBaseDataHolder returned it, with no mode value.
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()

            ' This handler opens its own dedicated form, so no selector is needed to choose a
            ' variant.
            FormController.Instance.Open("frmZaiKcShiwakeErrorCheckShiji", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("仕訳エラーチェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "試算表系"
    ''' <summary>
    ''' [メニュー]合計残高試算表（勘定集計）チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcGokeiZandaka_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()
            ' Every handler in this region opens frmZaiKcBasicCheck. The report to check is chosen
            ' only by the CheckType stored in a ZaiFwBasicCheckHolder, which takes the place of a
            ' GeneralDataHolder as the nested DataHolder.
            Dim zaiFwCheckHolder As New ZaiFwBasicCheckHolder
            ' GokeiZandaka selects the total/balance trial-balance check for this menu item.
            zaiFwCheckHolder.CheckType = ZaiFwConst.BasicCheckType.GokeiZandaka
            ' The check holder must be attached before Open is called, because the holder object
            ' passed to Open is the form's only input here.
            dataHolder.DataHolder = zaiFwCheckHolder

            FormController.Instance.Open("frmZaiKcBasicCheck", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("合計残高試算表（勘定集計）チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]二期比較試算表（前年同月比較）チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcNikiHikakuShisanDogetsu_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()
            Dim zaiFwCheckHolder As New ZaiFwBasicCheckHolder
            ' NikiHikakuShisankin serves the same-month prior-year comparison. The period-end
            ' handler below uses NikiHikakuShisankin2, so swapping the two members would swap what
            ' the two menu items show.
            zaiFwCheckHolder.CheckType = ZaiFwConst.BasicCheckType.NikiHikakuShisankin
            dataHolder.DataHolder = zaiFwCheckHolder

            ' This opens the same form as the other check handlers; the CheckType set above is
            ' what makes it behave differently.
            FormController.Instance.Open("frmZaiKcBasicCheck", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("二期比較試算表（前年同月比較）チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]二期比較試算表（前期末比較）チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcNikiHikakuShisanKimatsu_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()
            Dim zaiFwCheckHolder As New ZaiFwBasicCheckHolder
            ' NikiHikakuShisankin2 separates the period-end comparison from the same-month
            ' comparison, which otherwise shares this form and holder setup.
            zaiFwCheckHolder.CheckType = ZaiFwConst.BasicCheckType.NikiHikakuShisankin2
            dataHolder.DataHolder = zaiFwCheckHolder

            FormController.Instance.Open("frmZaiKcBasicCheck", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("二期比較試算表（前期末比較）チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]科目残高連月表チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcKamokuZandakaRengetsu_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()
            Dim zaiFwCheckHolder As New ZaiFwBasicCheckHolder
            ' KamokuZandaka selects the account-balance monthly-series check.
            zaiFwCheckHolder.CheckType = ZaiFwConst.BasicCheckType.KamokuZandaka
            dataHolder.DataHolder = zaiFwCheckHolder

            FormController.Instance.Open("frmZaiKcBasicCheck", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("科目残高連月表チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]予算比連月表チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcYosanhiRengetsu_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()
            Dim zaiFwCheckHolder As New ZaiFwBasicCheckHolder
            ' YosanhiRengetsu selects the budget-ratio monthly-series check.
            zaiFwCheckHolder.CheckType = ZaiFwConst.BasicCheckType.YosanhiRengetsu
            dataHolder.DataHolder = zaiFwCheckHolder

            FormController.Instance.Open("frmZaiKcBasicCheck", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("予算比連月表チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]予算/実績比較チェックボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKcYosanJissekiHikaku_Click(sender As Object, e As EventArgs)
        Try
            Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = CreateShiwakeInputBaseDataHolder()
            Dim zaiFwCheckHolder As New ZaiFwBasicCheckHolder
            ' YosanJissekiHikaku selects the budget/actual comparison check. It is the last of the
            ' six CheckType values used in this region.
            zaiFwCheckHolder.CheckType = ZaiFwConst.BasicCheckType.YosanJissekiHikaku
            dataHolder.DataHolder = zaiFwCheckHolder

            FormController.Instance.Open("frmZaiKcBasicCheck", Me, dataHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("予算/実績比較チェックボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "会計freeeスマートストレージ"
    ''' <summary>
    ''' [メニュー]freeeスマートストレージ用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtSmartStorageMapping1_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            ' Entry 0 is the service type and entry 1 is the data class. Every mapping handler in
            ' this file adds them in this order, so the two positions in GeneralData stay
            ' consistent for the shared form.
            gdHolder.GeneralData.Add(SharedImport.ServiceType.SmartStorage.Value)
            ' frmZaiFtSharedMappingJiKamoku serves every mapping menu. This
            ' service-type/data-class pair is the only thing that tells it which mapping to edit;
            ' here that is SmartStorage with Receipt.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Receipt.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(レシート・領収書用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]freeeスマートストレージ用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtSmartStorageMapping3_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.SmartStorage.Value)
            ' Invoice under SmartStorage. mnuFtBillOneFileMapping_Click also passes Invoice but
            ' with the BillOne service type, so both values are needed to tell those two menus
            ' apart.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Invoice.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(請求書用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]freeeスマートストレージ用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtSmartStorageMapping4_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.SmartStorage.Value)
            ' SmartStorage with Credit. This matches the credit-statement wording in the error
            ' message below.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Credit.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(クレジット明細用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]freeeスマートストレージ用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtSmartStorageMapping5_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.SmartStorage.Value)
            ' SmartStorage with Passbook completes the four data classes used for this service
            ' type.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Passbook.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(通帳用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "会計freeeスマート請求管理"
    ''' <summary>
    ''' [メニュー]freeeスマート請求管理用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtSmartSeikyuMapping1_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            ' The SmartSeikyuKanri service is used with Receivable here. The second handler in
            ' this region differs only by passing ReceivableDeposit.
            gdHolder.GeneralData.Add(SharedImport.ServiceType.SmartSeikyuKanri.Value)
            gdHolder.GeneralData.Add(SharedImport.DataClass.Receivable.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(請求書用) ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]freeeスマート請求管理用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtSmartSeikyuMapping2_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.SmartSeikyuKanri.Value)
            ' ReceivableDeposit is the deposit-processing mapping named in this handler's error
            ' message.
            gdHolder.GeneralData.Add(SharedImport.DataClass.ReceivableDeposit.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(入金処理用) ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "会計freeeBillONE"
    ''' <summary>
    ''' [メニュー]freeeBillONE用マッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtBillOneFileMapping_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            ' BillOne has a single mapping menu, which always passes the Invoice data class.
            gdHolder.GeneralData.Add(SharedImport.ServiceType.BillOne.Value)
            gdHolder.GeneralData.Add(SharedImport.DataClass.Invoice.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "会計freeeひとめでマルわかり"

    ''' <summary>
    ''' [メニュー]freeeひとめでマルわかりマッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtMappingReceiptInput_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            ' PassBookReceipt is used with the same four data classes as the SmartStorage region:
            ' Receipt, Invoice, Credit and Passbook. Each handler here mirrors one SmartStorage
            ' handler with only the service type changed.
            gdHolder.GeneralData.Add(SharedImport.ServiceType.PassBookReceipt.Value)
            gdHolder.GeneralData.Add(SharedImport.DataClass.Receipt.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(レシート・領収書用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]freeeひとめでマルわかりマッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtMappingReceiptInput2_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.PassBookReceipt.Value)
            ' PassBookReceipt with Invoice mirrors mnuFtSmartStorageMapping3_Click.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Invoice.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(請求書用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' [メニュー]freeeひとめでマルわかりマッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtMappingReceiptInput3_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.PassBookReceipt.Value)
            ' PassBookReceipt with Credit mirrors mnuFtSmartStorageMapping4_Click.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Credit.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(クレジット明細用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub


    ''' <summary>
    ''' [メニュー]freeeひとめでマルわかりマッピング設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuFtMappingReceiptInput4_Click(sender As Object, e As EventArgs)
        Try
            Dim gdHolder As New GeneralDataHolder
            gdHolder.GeneralData.Add(SharedImport.ServiceType.PassBookReceipt.Value)
            ' PassBookReceipt with Passbook mirrors mnuFtSmartStorageMapping5_Click and is the
            ' last mapping handler in this file.
            gdHolder.GeneralData.Add(SharedImport.DataClass.Passbook.Value)
            FormController.Instance.Open("frmZaiFtSharedMappingJiKamoku", Me, gdHolder)

        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("マッピング設定(通帳用)ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region


End Class
