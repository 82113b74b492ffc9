' Partial code-behind for the two-pane journal entry screen, covering load, close, keyboard paging
' and the menu items that hand off to other screens. Load first applies the optional colour theme.
' It then fills the screen either from a data holder passed in by the previous screen, with a
' background sort, or from the database, and finally waits for the sort before InitForm. Close
' writes pending entries, may veto closing on a balance check, releases exclusion locks, and tears
' down guides. Before most menu handlers swap to another screen, they flush entries with WriteDB,
' close the stacker guide and fill a shared holder.
#Region "インポート"
Imports System.Threading
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
#End Region

''' <summary>
'''   財務会計システム 取引入力（２画面入力） 画面クラス
'''   （業務コード：Zai-Sw-00002）
''' </summary>
Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

    'ガイド用の残高照会クラス

#Region "フィールド"
#End Region

#Region "プロパティ"

#End Region

#Region "ShiwakeInputBaseクラスで実装している抽象プロパティ"


#End Region

    ''' <summary>
    ''' 画面読込時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Exceptions are shown in a message box, and Finally marks the load as done, so
        ' isMainLoaded becomes True even after an early Return or a failure.
        Try

            ' In the designer, none of the runtime setup below applies.
            If DesignMode Then
                Return
            End If

            ' The scroll handler is attached before the exclusion check, so it exists on every
            ' runtime load; the Closed handler removes it unconditionally.
            AddHandler vsbDenpyoIchiran.ValueChanged, AddressOf vsbDenpyoIchiran_ValueChanged


            ' When another user holds the exclusion lock, or query notification failed, the rest
            ' of the load is skipped and the screen stays mostly uninitialised. Closing and Closed
            ' test the same condition and skip their work too.
            If IsExclusionError OrElse ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then Return


            '幅を保持
            column1Width = dgdShiwakeDenpyo.GetColumnWidth(1)
            ' The widths of grid columns 1 to 3 go into fields before any later change, so other
            ' members of the class can read the widths as loaded.
            column2Width = dgdShiwakeDenpyo.GetColumnWidth(2)
            column3Width = dgdShiwakeDenpyo.GetColumnWidth(3)

            ' The owner form found here is closed from the Closed handler when this screen was
            ' opened for neither main nor sub input.
            myOwnerForm = FormController.Instance.FindParentForm(Me)

            '色設定（デフォルト設定）
            If isFormColorChange Then
                ' Theme colours apply only when isFormColorChange is set; otherwise the designer
                ' colours remain.
                Me.BackColor = formBackColor
                pnlBaseList.BackColor = formBackColor
                pnlBaseImplantGuide.BackColor = formBackColor
                For Each cont As Object In pnlInputArea.Controls
                    ' In the input area the consumption tax amount box is skipped, so it keeps its
                    ' own colours.
                    If Not cont Is txtShohizeigaku Then
                        ctrlChangeColor(cont)
                    End If
                Next
                For Each cont As Object In Me.Controls
                    ctrlChangeColor(cont)
                Next
                For Each cont As Object In pnlBaseInput.Controls
                    ctrlChangeColor(cont)
                Next
                For Each cont As Object In pnlUnderStatus.Controls
                    ctrlChangeColor(cont)

                Next
                ' The additional-info label gets the theme's disabled background; when the journal
                ' colour setting is "2" its text is also forced to white.
                lblAdditionalInfoInput.Appearance.BackColorDisabled = formDisabledBackColor
                If ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") Then
                    lblAdditionalInfoInput.Appearance.ForeColor = Color.White
                End If
                ctrlChangeColor(GetsujiSelector1)


                uclShiwakeJishoLabel.BackColor = formBackColor
                uclShiwakeJishoLabel.ForeColor = formForeColor
                uclShiwakeJishoLabelNumber.BackColor = formBackColor
                uclShiwakeJishoLabelNumber.ForeColor = formForeColor
                ctrlChangeColor(uclShiwakeJisho)
                ctrlChangeColor(uclShiwakeJisho.lblSelectDenpyoNumber)
                uclShiwakeJisho.lblSelectDenpyoNumber.Appearance.BackColor = formBackColor

                ' The header label, stacker label and embedded selection-number labels are
                ' coloured one by one. Their Appearance colours are set directly after
                ' ctrlChangeColor, so these explicit values are the ones that remain.
                lblSelectDenpyoNumber.BackColor = formBackColor
                lblSelectDenpyoNumber.ForeColor = formForeColor

                lblShiwakeStackerNumber.BackColor = formBackColor
                lblShiwakeStackerNumber.ForeColor = formForeColor
                ctrlChangeColor(uclShiwakeStackerEditor)
                ctrlChangeColor(uclShiwakeStackerEditor.lblSelectDenpyoNumber)
                uclShiwakeStackerEditor.lblSelectDenpyoNumber.Appearance.BackColor = formBackColor


                lblZeiGakuShiwakeAutoKbn.Appearance.BackColor = formBackColor
                lblRenzokuSearch.Appearance.BackColor = formBackColor

                txtKessanKbn.Appearance.BackColor = formBackColor
                txtKessanKbn.Appearance.BackColorDisabled = formBackColor

                lblInfo.Appearance.ForeColor = formForeColor

                '主画面日付入力のみ
                If MainInputKbn Then
                    ' The processing-settings control is recoloured only for main-screen date
                    ' entry.
                    uclShoriSettei.BackColor = formBackColor
                    uclShoriSettei.ForeColor = formForeColor
                End If

                'ガイド系の色設定
                KamokuGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                HojoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                BumonGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                ShohizeiGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                RensoTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                KeyTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                CodeTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                TorihikisakiGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                TannitsuJishoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)

                ' The stacker guide gets formLabelBackColor, while each guide above gets
                ' LabelBackColor.
                ShiwakeStackerGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)

                '１欄目
                dgdShiwakeDenpyo.AlterLineColor = False
                ' Alternating row colours and reverse colouring are turned off with an empty
                ' pattern array, so rows take the theme background. The gray area uses
                ' Me.BackColor, which already holds formBackColor by this point.
                dgdShiwakeDenpyo.MRowColorPattern = New Color() {}
                dgdShiwakeDenpyo.SingleBorderColor = formSingleBorderColor
                dgdShiwakeDenpyo.FocusForeColor = formForeColor
                dgdShiwakeDenpyo.GrayAreaColor = Me.BackColor
                dgdShiwakeDenpyo.UseReverseColor = False
                dgdShiwakeDenpyo.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(formShiwakeActiveBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin)

                uclInputBaseFixGuide.ContentBackColor = formBackColor
                uclInputBaseFixGuide.ContentBorderColor = formSingleBorderColor
                uclInputBaseFixGuide.ForeColor = formForeColor
            End If

            '固定ガイドの再処理除外コントロール設定
            uclInputBaseFixGuide.FixGuideExclusionControlNames.Add("dgdShiwakeDenpyo")


            ' The grid's cells are initialised after theming and before data is loaded into the
            ' screen.
            dgdShiwakeDenpyo.Controller.InitCell()


            ProgressValue(40)

            ' isFromDataHolder remembers which branch ran, so the background sort is awaited later
            ' only if it was started.
            Dim isFromDataHolder As Boolean = False
            Dim sortTannitsuDatasort_IAsyResult As System.IAsyncResult = Nothing

            ' A non-Nothing DataHolder means a previous screen handed over state. In that case
            ' every field comes from the holder and no database searches run.
            If DataHolder IsNot Nothing Then
                isFromDataHolder = True
                '...........................................................
                '前画面から引き継がれたデータホルダーに基づいて初期化を行う
                '...........................................................
                '引き継がれたデータを画面項目に反映する
                '（各検索は行わずに全てデータホルダーにある値で初期化する）
                GetDataFromDataHolder()

                ' SortTannitsuData runs on a thread-pool thread through the delegate's
                ' BeginInvoke. The loading below continues in parallel, and the IAsyncResult is
                ' kept so the sort can be awaited before InitForm.
                Dim sortTannitsuDataDelegate As New MethodInvoker(AddressOf SortTannitsuData)
                sortTannitsuDatasort_IAsyResult = _
                        sortTannitsuDataDelegate.BeginInvoke(Nothing, Nothing)

            Else
                '................................................................
                '前画面から引き継がれたデータホルダーが空の場合は初期化を行う
                '................................................................
                '引き継がれたデータが無いので画面独自の初期化を行う
                '（初期状態の仕訳データを作成）
                GetDataFromDataBase()

                ' In the database path the progress bar steps 50 then 60 around the join with the
                ' initial-data thread.
                ProgressValue(50)

                ' Join blocks until InitDataThread ends, and the reference is then cleared.
                ' BasicInfoData is read only after this join.
                InitDataThread.Join()
                InitDataThread = Nothing
                ProgressValue(60)

                ' When the basic-info TsukijiKbn is "2", the period selector is switched to the
                ' Nenji item before the period data is written.
                If BasicInfoData.M_ZaiBasicInfo(0).TsukijiKbn = "2" Then
                    MyBase.GetsujiSelector1.ComboSelectItem = ShoritsukiKbnStringNenji
                End If

                '期選択を入力担当者の業務日付を元に本期を設定する
                WriteGetsujiSelectorData()
            End If


            ' The remaining steps run for both branches.
            InitMenuItem()
            ProgressValue(70)

            ' In expansion type 0, a list panel shorter than 121 pixels gets an embedded-guide
            ' panel 250 pixels high; for example, a height of 120 gets the resize and 121 keeps
            ' the current height.
            Select Case FormExpansionType
                Case 0  'メニュー＞標準
                    If pnlBaseList.Height < 121 Then
                        Me.pnlBaseImplantGuide.Height = 250
                    End If
            End Select


            ' The embedded guide area is laid out with False before InitForm runs.
            ChangeImplantGuideArea(False)

            ' ValidDate is taken from the client's ToJigyoNendo.
            ValidDate = UserContext.Komonsaki.ToJigyoNendo

            SetSF10LabelVisible()

            ' Progress closes either here or after InitForm. For main or sub input with
            ' ZandakaDispKbn set, the bar stops at 80 and closes after InitForm, which covers the
            ' balance display. In every other case it reaches 100 and closes here.
            If (MainInputKbn OrElse SubInputKbn) AndAlso BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn Then
                ProgressValue(80)

            Else
                ProgressValue(100)
                ProgressClose()
            End If

            'データセットバインディングの開始
            IsReBindEnable = True

            ' The background sort must finish before InitForm, because the form is built from the
            ' sorted data. WaitOne blocks the UI thread until then.
            If isFromDataHolder = True Then
                sortTannitsuDatasort_IAsyResult.AsyncWaitHandle.WaitOne()
            End If
            InitForm()

            ' This completes the 80 to 100 progress path described above; the condition is the
            ' same one, checked in two steps.
            If MainInputKbn OrElse SubInputKbn Then
                If BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn Then
                    MyBase.ProgressValue(100)
                    ProgressClose()
                End If
            End If

            ' With the VerR07 option licence, features not needed on this screen are removed from
            ' the list menu bar.
            If IsOptionLicence("VerR07") Then
                'リストメニューの不要機能をバーから削除する
                SetShiwakeListMenuDeletes()

            End If
            ' The period kind in force after loading is stored in beforeKiKbn.
            beforeKiKbn = KiKbn


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            isMainLoaded = True
        End Try
    End Sub

    ''' <summary>
    ''' 画面が開いた後に行う初期設定
    ''' </summary>
    ''' <remarks>必要に応じてフックして使用します</remarks>
    Public Overrides Sub FormOpend()
        '画面が開いた時点ではシートサイズ変更イベント無し
        m_mRowSheetSizeChanged = False
    End Sub

    ''' <summary>
    ''' 画面終了開始時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The incoming Cancel is captured and then reset. Closing is vetoed again below only when
        ' the cancel arrived before this handler and the close is not silent, or when the balance
        ' check fails.
        Try
            Dim befCancel As Boolean = e.Cancel
            e.Cancel = False

            ' Under an exclusion or notification error the form closes without writing data. The
            ' lock is released only for a notification error, because an exclusion error means
            ' this screen does not own the lock.
            If IsExclusionError OrElse ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                If IsExclusionError = False Then
                    '排他エラー以外の時は排他解除を行う
                    If MainInputKbn OrElse SubInputKbn Then ReleaseExclusion()
                End If
                Return
            End If


            ' A silent close skips the write, the checks and the lock release, and goes straight
            ' to releasing the guides.
            If Not Me.IsSilentClose Then


                ' Entries are written before ShokutiZandakaCheck runs. When that check returns
                ' True, the close is cancelled and Exit Sub skips the guide release, but the data
                ' has already been written.
                If Not befCancel Then


                    '仕訳データの書き込み（別画面起動前）
                    WriteDB()

                    If ShokutiZandakaCheck() Then
                        e.Cancel = True
                        Exit Sub
                    End If

                    '消費税処理関係
                    If MainInputKbn OrElse SubInputKbn Then

                        ' For main or sub input, the consumption-tax taxable-business check runs
                        ' before the exclusion lock is released.
                        ShohizeiKentoJohoKazeiGyoshaCheck()

                        '排他解除
                        ReleaseExclusion()

                    End If

                Else
                    ' A cancel that arrived before this handler is kept, so nothing is written or
                    ' released.
                    e.Cancel = True

                End If

            End If

            ' Embedded guide instances are released only when the form really closes. A cancelled
            ' close leaves them for the still-open screen.
            If e.Cancel = False Then
                ReleaseImplantGuideInstance()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The ValueChanged handler that Load attached is removed, and isClosedEnd is set, before
        ' the error check. Both therefore happen on every close.
        Try
            RemoveHandler vsbDenpyoIchiran.ValueChanged, AddressOf vsbDenpyoIchiran_ValueChanged
            isClosedEnd = True

            ' This is the same early-exit condition as Load. When Load stopped early, myOwnerForm
            ' was never assigned, and this return keeps it from being used.
            If IsExclusionError OrElse ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then Return

            '残高ガイドを削除
            If m_zandakaGuide IsNot Nothing Then
                m_zandakaGuide.DeleteGuide()
                m_zandakaGuide = Nothing
            End If

            If Not Me.IsSilentClose Then
                ' When the screen was opened for neither main nor sub input, closing it also
                ' closes its parent form, unless the close is silent.
                If Not MainInputKbn AndAlso Not SubInputKbn Then
                    myOwnerForm.Close()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キーが押され時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try

            ' Key combinations with Ctrl are left to other handlers.
            If e.Control Then Exit Sub
            Dim jumpIndex As Integer
            Select Case e.KeyCode
                ' PageDown moves forward by one less than the visible row count. For example,
                ' index 10 with 5 visible rows gives 14; with 12 entries this goes past the end,
                ' so ScrollDenpyo(12) is called with the count. A jump of zero or less does
                ' nothing.
                Case Keys.PageDown
                    jumpIndex = CurrentDenpyoIndex + (GetDispRowCount() - 1)
                    If 0 < jumpIndex AndAlso jumpIndex < ShiwakeDataView.Count Then
                        ScrollDenpyo(jumpIndex)
                    ElseIf jumpIndex >= ShiwakeDataView.Count Then
                        ScrollDenpyo(ShiwakeDataView.Count)
                    End If
                    e.Handled = True

                ' PageUp moves back by the same amount. For example, index 3 with 5 visible rows
                ' gives -1, which is clamped to ScrollDenpyo(0); a result of exactly 0 also takes
                ' the clamp branch.
                Case Keys.PageUp
                    jumpIndex = CurrentDenpyoIndex - (GetDispRowCount() - 1)
                    If 0 < jumpIndex AndAlso jumpIndex < ShiwakeDataView.Count Then
                        ScrollDenpyo(jumpIndex)
                    ElseIf jumpIndex <= 0 Then
                        ScrollDenpyo(0)
                    End If
                    e.Handled = True

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' VisibleChanged発生時の処理を行う
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        Try

            '残高ガイドのチェック
            If m_zandakaGuide IsNot Nothing Then
                m_zandakaGuide.ZandakaGuideVisible = Me.Visible
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の表示/非表示が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub


    '計算書メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuKcGokeiZandaka1ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcGokeiZandaka1ItemClick

        ' Unsaved entries are written before the trial balance screen replaces this one.
        Try

            '仕訳データの書き込み（別画面起動前）
            WriteDB()

            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()

            Dim kessanKbn As String

            ' The settlement flag is "1" in any non-monthly period mode. In monthly mode it is "1"
            ' only when ToTsuki is 13, so ToTsuki 12 gives "0" and 13 gives "1".
            If MyBase.GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) Then
                If ToTsuki = 13 Then
                    kessanKbn = "1"
                Else
                    kessanKbn = "0"
                End If
            Else
                kessanKbn = "1"
            End If

            Dim holder As New ZaiSwShisanhyoKanjoShukeiHolder

            ' 財務会計対応
            m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder()
            holderBasicCheck = New ZaiFwBasicCheckHolder()
            m_holderMotochoNikkichoCommon.KiKbn = KiKbn
            m_holderMotochoNikkichoCommon.YukoFromTsuki = YukoFromTsuki
            m_holderMotochoNikkichoCommon.YukoToTsuki = YukoToTsuki
            m_holderMotochoNikkichoCommon.BasicCheck = holderBasicCheck
            m_holderMotochoNikkichoCommon.CurrentFormName = "frmZaiSwShisanhyoKanjoShukei"
            m_holderMotochoNikkichoCommon.IsKcMode = False
            m_holderMotochoNikkichoCommon.IsModified = False
            m_holderMotochoNikkichoCommon.ModifiedSerialNumber = Nothing
            holder.CommonData = m_holderMotochoNikkichoCommon
            holder.FromTsuki = FromTsuki
            holder.ToTsuki = ToTsuki
            holder.KessanKbn = kessanKbn
            ' The trial balance holder is put into the shared data holder passed to OpenReplace,
            ' so the next screen reads its range and flags from there.
            ShiwakeInputBaseDataHolder.DataHolder = holder

            '残高ガイドの入力保留状態を解除する
            ProtectGuideState()

            ' The daily and month-by-month summary holders are reset so that the next screen
            ' starts without earlier summary state.
            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            FormController.Instance.OpenReplace( _
                "frmZaiSwShisanhyoKanjoShukei", _
                Me, ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「試算表（勘定集計）画面」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '日記帳指示メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwNikkichoInputItemClick


        ' Same hand-off sequence as the trial balance item, plus a reset of the continuous-search
        ' flag.
        Try

            '仕訳データの書き込み（別画面起動前）
            WriteDB()

            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()

            Dim holder As New ZaiSwNikkichoHyojiShijiHolder

            ' 財務会計対応
            m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder()
            holderBasicCheck = New ZaiFwBasicCheckHolder()
            ' The new common holder is attached first, so the range and check assignments through
            ' holder.CommonData land on the object just created.
            holder.CommonData = m_holderMotochoNikkichoCommon
            holder.CommonData.YukoFromTsuki = YukoFromTsuki
            holder.CommonData.YukoToTsuki = YukoToTsuki
            holder.CommonData.BasicCheck = holderBasicCheck
            holder.CurrentFormName = "frmZaiSwNikkichoHyojiShiji"
            holder.KiKbn = KiKbn
            holder.FromTsuki = FromTsuki
            holder.ToTsuki = ToTsuki
            holder.CommonData.IsKcMode = False
            holder.IsModified = False
            holder.ModifiedSerialNumber = Nothing
            ShiwakeInputBaseDataHolder.DataHolder = holder

            '残高ガイドの入力保留状態を解除する
            ProtectGuideState()

            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder

            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            '検索状態の初期化
            IsRenzokuSearch = False

            FormController.Instance.OpenReplace( _
                "frmZaiSwNikkichoHyojiShiji", _
                Me, ShiwakeInputBaseDataHolder)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「日記帳画面」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '元帳指示メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuSwMotochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwMotochoInputItemClick


        ' Mirrors the journal hand-off; only the holder type and the target form name differ.
        Try


            '仕訳データの書き込み（別画面起動前）
            WriteDB()

            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()


            Dim holder As New ZaiSwMotochoHyojiShijiHolder

            ' 財務会計対応
            m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder()
            holderBasicCheck = New ZaiFwBasicCheckHolder()
            holder.CommonData = m_holderMotochoNikkichoCommon
            holder.CommonData.YukoFromTsuki = YukoFromTsuki
            holder.CommonData.YukoToTsuki = YukoToTsuki
            holder.CommonData.BasicCheck = holderBasicCheck
            holder.CurrentFormName = "frmZaiSwMotochoHyojiShiji"
            holder.KiKbn = KiKbn
            holder.FromTsuki = FromTsuki
            holder.ToTsuki = ToTsuki
            holder.CommonData.IsKcMode = False
            holder.IsModified = False
            holder.ModifiedSerialNumber = Nothing
            ShiwakeInputBaseDataHolder.DataHolder = holder

            '残高ガイドの入力保留状態を解除する
            ProtectGuideState()

            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            '検索状態の初期化
            IsRenzokuSearch = False

            FormController.Instance.OpenReplace( _
                        "frmZaiSwMotochoHyojiShiji", _
                            Me, ShiwakeInputBaseDataHolder)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「元帳画面」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '連続仕訳検索指示メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuSwRenzokuSearchItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwRenzokuSearchItemClick
        ' The whole continuous journal search flow is handled by CallRenzokuSearchShiji.
        Try
            '連続仕訳検索の呼び出し
            CallRenzokuSearchShiji()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「仕訳連続検索」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '勘定科目指示メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuMsKanjoKamokuInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsKanjoKamokuInputItemClick

        Try

            ' A snapshot for the balance popup is taken with True before the account master screen
            ' opens. It is kept in a field, so it outlives this handler.
            befZandakaPopupUpdateCheckData = GetZandakaPopupUpdateCheckData(True)

            UpdateKamokuGuideDispKbn()


            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()

            ' HasUpdateData starts as False on a new holder each time this master screen is
            ' opened.
            m_holderKamokuInput = New ZaiMsKanjoInputHolder
            m_holderKamokuInput.HasUpdateData = False

            FormController.Instance.OpenReplace( _
                "frmZaiMsKanjoKamokuInput", _
                Me, m_holderKamokuInput)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「勘定科目」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '補助科目指示メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuMsHojoKamokuInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsHojoKamokuInputItemClick
        Try

            ' This is the same snapshot as for the account item, but taken with False. Unlike the
            ' account item, no guide display-kind update and no WriteDB run before opening.
            befZandakaPopupUpdateCheckData = GetZandakaPopupUpdateCheckData(False)

            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()

            m_holderHojoInput = New ZaiMsHojoInputHolder
            m_holderHojoInput.HasUpdateData = False

            ' The account ID comes from the debit or credit account box, whichever matches the
            ' active sub-account box. With any other focus the holder keeps its default ID.
            If Me.ActiveControl Is uclKariHojoCode Then
                m_holderHojoInput.KamokuNaibuID = uclKariKamokuCode.GetKamokuNaibuID()
            ElseIf Me.ActiveControl Is uclKashiHojoCode Then
                m_holderHojoInput.KamokuNaibuID = uclKashiKamokuCode.GetKamokuNaibuID()
            End If

            FormController.Instance.OpenReplace( _
                "frmZaiMsHojoKamokuInput", _
                Me, m_holderHojoInput)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「補助科目」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '摘要指示メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuMsTekiyoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsTekiyoInputItemClick

        Try
            ' Use counts for the associative and key description guides are updated only in
            ' main-screen input.
            If MainInputKbn Then
                UpdateRensoTekiyoGuideUserCount()
                UpdateKeyTekiyoGuideUserCount()
            End If

            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()

            m_holderTekiyoInput = New ZaiMsTekiyoInputHolder

            FormController.Instance.OpenReplace( _
                "frmZaiMsTekiyoInput", _
                Me, m_holderTekiyoInput)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「摘要」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the screen that sets where taxable categories appear in the guide. No holder is
    ''' passed, and nothing is written first.
    ''' </summary>
    Private Sub frmZaiSwZaimu2Input_mnuMsKazeiKubunSortSetteiItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsKazeiKubunSortSetteiItemClick
        Try
            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()

            FormController.Instance.OpenReplace( _
                "frmZaiMsKazeiKubunSortSettei", _
                Me, Nothing)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「消費税課税区分ガイド表示位置」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    '確認マーク入力メニュー項目クリック処理
    Private Sub frmZaiSwZaimu2Input_mnuMsKakuninMarkInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsKakuninMarkInputItemClick

        Try

            '仕訳ガイドを閉じる
            CloseShiwakeStackerGuide()
            ' The currently selected check-mark index is saved before the check-mark master screen
            ' replaces this one.
            befKakuninMark = uclKakuninMark.SelectedIndex
            FormController.Instance.OpenReplace( _
            "frmZaiMsKakuninMarkInput", _
            Me, Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「確認マーク」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

End Class
