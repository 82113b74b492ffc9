' Decides, for each menu button on the menu form, whether it is enabled, shown or relabelled.
' There is one private handler per menu item, named SetButtonState_ followed by the menu ID, and
' each receives the ZaiFwMenuButton to adjust. The handlers read shared form state: the first row
' of m_KomonsakiInfo and of m_ZaiBasicInfoData, option licenses fetched through
' ZaiFwUIUtil.GetCmmOptionLicense, licenseInfo flags, fintech contract data, and the user's login
' and remote-access status. That state must already be loaded before any handler runs, since the
' handlers index row 0 directly. Most handlers write Enabled in both directions, but several only
' ever clear it, and a few also hide a button or a whole group box or rewrite the button text.
#Region "インポート"
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
#End Region

Partial Public Class frmZaiFwMenu
    Inherits MenuBase
    Implements IZaiMenuForm
    Implements IZaiUserMenuSettei

    '-------------------------------------------------------------------------------
    ' メンバー変数
    '-------------------------------------------------------------------------------
#Region "メンバー変数"

#End Region

    '-------------------------------------------------------------------------------
    ' メニュー項目のボタン制御
    '-------------------------------------------------------------------------------
#Region "メニュー項目のボタン制御"

#Region "消費税"
    ''' <summary>
    ''' Only a button that is currently enabled is re-evaluated, so a button already disabled before
    ''' this call stays disabled. The label rewrite below runs either way.
    ''' </summary>
    Private Sub SetButtonState_mnuShKikanShitei(ByVal Value As ZaiFwMenuButton)
        If Value.Enabled = True Then
            Dim MenuDisabled As Boolean = False

            ' UseShzSystem False disables the item whatever the tax settings checked next hold.
            If UseShzSystem = False Then
                MenuDisabled = True
            End If

            ' Disables when KazeiKbn in the first client row is "0" and MenzeiShohizeiCalcKbn is
            ' off. For example, KazeiKbn "0" with MenzeiShohizeiCalcKbn True keeps the item
            ' enabled. And evaluates both sides, so both first rows are always read.
            If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
                MenuDisabled = True
            End If

            If MenuDisabled = True Then
                Value.Enabled = False
            Else
                Value.Enabled = True
            End If
        End If

        ' Both possible labels are first turned into the %kazeiShurui% placeholder, so the final
        ' replace works whatever the text currently holds. For example, "本則課税…" becomes
        ' "%kazeiShurui%…" and then takes the string returned by GetDispKazeiString().
        Value.Text = Value.Text.Replace("本則課税", "%kazeiShurui%")
        Value.Text = Value.Text.Replace("簡易課税", "%kazeiShurui%")
        Value.Text = Value.Text.Replace("%kazeiShurui%", GetDispKazeiString())
    End Sub

    ''' <summary>
    ''' Unlike the period-setting handler, this one overwrites Enabled in both directions, so a
    ''' button disabled elsewhere is re-enabled when both checks pass.
    ''' </summary>
    Private Sub SetButtonState_mnuShTodokedeInput(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        If UseShzSystem = False Then
            MenuDisabled = True
        End If

        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The same two checks as the notification input handler, with Enabled overwritten either way.
    ''' </summary>
    Private Sub SetButtonState_mnuShTeiOut(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        If UseShzSystem = False Then
            MenuDisabled = True
        End If

        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The same two checks again. Neither the system flag nor the tax condition alone is enough to
    ''' keep the button enabled.
    ''' </summary>
    Private Sub SetButtonState_mnuShNofushoInput(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        If UseShzSystem = False Then
            MenuDisabled = True
        End If

        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

#End Region


#Region "部門管理"

    ''' <summary>
    ''' 部門入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmInput(ByVal Value As ZaiFwMenuButton)
        ' Enabled mirrors BumonKanriShiyoKbn of the first basic-info row. The department handlers
        ' in this region repeat this gate, and only the performance and comparison reports add
        ' further conditions.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 配賦先入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmHaifusakiInput(ByVal Value As ZaiFwMenuButton)
        ' The same department-use gate. The button is re-enabled whenever the flag is on.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    '2013.06.03 mod start
    ''' <summary>
    ''' 任意集計先入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmNinniShukeisakiInput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub
    '2013.06.03 mod end

    ''' <summary>
    ''' 人数・面積入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmNinzuMensekiInput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 配賦率入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmHaifuritsuInput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 予算入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmYosanInput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 部門別期首残高設定
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmZandakaInput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 部門別試算表
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmMotochoOutput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 部門別損益計算書
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmSonnekiOutput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    '2013.06.03 mod start
    ''' <summary>
    ''' 部門別予実管理一覧
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmYosanKanriOutput(ByVal Value As ZaiFwMenuButton)
        ' The same department-use gate, overwriting any earlier Enabled state.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub
    '2013.06.03 mod end

    ''' <summary>
    ''' 月次予実管理一覧
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmRengetsuOutput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 配賦額一覧
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmHaifugakuOutput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 業績評価一覧
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmGyosekiHyokaOutput(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
        Else
            ' Even with department management on, GyoshuKbn "1" or "2" disables this report. Any
            ' other value, for example "3", enables it.
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "1" Or m_ZaiBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "2" Then
                Value.Enabled = False
            Else
                Value.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 部門別比較損益計算書
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuBmNikiSankiHikakuSonnekiOutput(ByVal Value As ZaiFwMenuButton)
        ' This handler only ever disables: when both checks pass, Enabled keeps whatever state it
        ' had on entry.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            Value.Enabled = False
            ' The whole comparison group box on the department management page is hidden along
            ' with the button.
            m_MenuPageBumonKanri.gpbBumonKanriHikaku.Visible = False 'グループボックスごと非表示
        ElseIf ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "Ver27") <> FwkConst.OptionLicenceKbn.Enable Then
            Value.Enabled = False
            m_MenuPageBumonKanri.gpbBumonKanriHikaku.Visible = False 'グループボックスごと非表示
        End If
    End Sub

#End Region

#Region "経営分析"

    Private Sub SetButtonState_mnuKbMapKeiei3DataChushutsu(ByVal Value As ZaiFwMenuButton)
        ' licenseInfo(4) must equal exactly 1. Any other value hides the group box and disables
        ' the button, while 1 leaves both untouched.
        If licenseInfo(4) <> 1 Then
            m_MenuPageKeieiBunseki.gpbMapKeiei.Visible = False
            Value.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 経営自己診断（自事務所・委託先）
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuKbKeieiJikoShindan(ByVal Value As ZaiFwMenuButton)

        ' Collects two separate reasons to disable. When neither applies, the button's existing
        ' state is kept.
        Dim MenuDisabled As Boolean = False

        ' With AndAlso, isRemote() is only queried when IsKomonsakiUser is True.
        If UserContext.User.IsKomonsakiUser = True AndAlso AccessController.Instance.isRemote() = True Then
            '事務所ログインかつリモートアクセスの場合
            MenuDisabled = True
        ElseIf ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "Ver27") <> FwkConst.OptionLicenceKbn.Enable Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            '非活性の場合
            Value.Enabled = False
            ' The button's grandparent control is compared with ZaiFwMenuPageKeieiBunseki. Only on
            ' that page is a disabled button also hidden; elsewhere it stays visible but disabled.
            If Value.Parent.Parent.GetType Is GetType(ZaiFwMenuPageKeieiBunseki) Then
                '経営分析ページでは非表示にする
                Value.Visible = False
            End If
        End If

    End Sub

#End Region

#Region "CF計算書"

    ''' <summary>
    ''' Every CF statement item requires CFShiyoKbn. This one needs nothing more, whereas the
    ''' handlers that follow also need a calculation period.
    ''' </summary>
    Private Sub SetButtonState_mnuCfKeisanKikanSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuCfChoseiInputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            ' Enables only when KeisanKikankbn compares greater than the empty string, that is,
            ' when it holds at least one character. An unset period therefore keeps the item
            ' disabled even with the CF flag on, and the same two-level check repeats in each CF
            ' handler below.
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

    Private Sub SetButtonState_mnuCfKamokuInputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            ' The same flag-then-period check. Both levels write Enabled explicitly.
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

    Private Sub SetButtonState_mnuCfChoseiKamokuInputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

    Private Sub SetButtonState_mnuCfKamokuSaiInyoSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

    Private Sub SetButtonState_mnuCfKeisanshoOutputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

    Private Sub SetButtonState_mnuCfUchiwakehyoOutputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub


    '2013.01.10 add start
    Private Sub SetButtonState_mnuCfGenkinDotobutsuNaiyoOutputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            ' The same CF flag and period check as the other CF output items.
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub
    '2013.01.10 add end

    Private Sub SetButtonState_mnuCf3kiHikakuCFKeisanshoOutputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

    '2012.08.07 add start
    Private Sub SetButtonState_mnuCfBunsekiHyoOutputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub
    '2012.08.07 add end

    Private Sub SetButtonState_mnuCfZaimuKamokuInyoKakuninHyoOutputSetteiCheck(ByVal Value As ZaiFwMenuButton)
        ' The last CF item uses the same two-level check, so all CF items here switch together.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = False Then
            Value.Enabled = False
        Else
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn > "" Then
                Value.Enabled = True
            Else
                Value.Enabled = False
            End If
        End If
    End Sub

#End Region

#Region "工事進行基準"

    Private Sub SetButtonState_mnuKsKojKessanCalc(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        ' Two separate disable reasons are collected, and Enabled is then overwritten with the
        ' result.
        If UseKojSystem = False Then
            MenuDisabled = True
        End If

        ' Only ShinkokushoShuruiKbn "0" or "2" pass. For example, "1" makes both Not tests true
        ' and disables the item.
        If Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" _
            And Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuKsKojBasicInfo(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        If UseKojSystem = False Then
            MenuDisabled = True
        End If

        If Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" _
            And Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuKsKojShinkokushoInput(ByVal Value As ZaiFwMenuButton)
        ' As in the consumption-tax period handler, only a currently enabled button is
        ' re-evaluated. The text rewrite still runs for a disabled one.
        If Value.Enabled Then
            Dim MenuDisabled As Boolean = False

            If UseKojSystem = False Then
                MenuDisabled = True
            End If

            If Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" _
                And Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
                MenuDisabled = True
            End If

            If MenuDisabled = True Then
                Value.Enabled = False
            Else
                Value.Enabled = True
            End If
        End If

        ' Inserts GetDispShinkokuString() into the placeholder. If that leaves an empty full-width
        ' bracket pair, the next line removes it; any other "（）" in the text is removed as well.
        Value.Text = Value.Text.Replace("%ShinkokuShurui%", GetDispShinkokuString())
        Value.Text = Value.Text.Replace("（）", "")
    End Sub

    Private Sub SetButtonState_mnuKsKojYoshikiSettei(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        ' The same system and return-type checks as the other construction items, with Enabled
        ' overwritten.
        If UseKojSystem = False Then
            MenuDisabled = True
        End If

        If Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" _
            And Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuKsKojTeishutsuShiryoOutput(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        If UseKojSystem = False Then
            MenuDisabled = True
        End If

        If Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" _
            And Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuKsKojGenkaUchiwakeOutput(ByVal Value As ZaiFwMenuButton)
        Dim MenuDisabled As Boolean = False

        If UseKojSystem = False Then
            MenuDisabled = True
        End If

        If Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" _
            And Not m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
            MenuDisabled = True
        End If

        If MenuDisabled = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

#End Region

#Region "中小会計"

    Private Sub SetButtonState_mnuKsChushoKaikeiOutput(ByVal Value As ZaiFwMenuButton)
        '中小会計帳票制御
        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
            '個人事業主の場合、使用不可
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub
#End Region

#Region "通動コード連携"

    Private Sub SetButtonState_mnuKsTsudoiRenkei(ByVal Value As ZaiFwMenuButton)
        ' The checks run in order and the first one that matches disables the button; only when
        ' none match is it enabled. KabunushiShihontoKeisanshoMakeKbn "2" is tested last, so it is
        ' reached only for a licensed, non-remote case where HojinKojinKbn is False.
        If UserContext.User.IsKomonsakiUser = True AndAlso AccessController.Instance.isRemote() = True Then
            '事務所ログインかつリモートアクセスの場合
            Value.Enabled = False
        ElseIf ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "Ver27") <> FwkConst.OptionLicenceKbn.Enable Then
            Value.Enabled = False
        ElseIf m_KomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
            Value.Enabled = False
        ElseIf m_ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2" Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

#End Region

#Region "CSV決算書"

    Private Sub SetButtonState_mnuKsCSVKessansho(ByVal Value As ZaiFwMenuButton)
        ' There is no Else branch, so this handler can only disable, and a button disabled earlier
        ' is never re-enabled here. It depends on the "VerR04" license rather than "Ver27".
        If UserContext.User.IsKomonsakiUser = True AndAlso AccessController.Instance.isRemote() = True Then
            '事務所ログインかつリモートアクセスの場合
            Value.Enabled = False
        ElseIf ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR04") <> FwkConst.OptionLicenceKbn.Enable Then
            Value.Enabled = False
        ElseIf m_KomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
            Value.Enabled = False
        End If

    End Sub

#End Region

#Region "消費税確定申告"

    ''' <summary>
    ''' The same consumption-tax condition as the 消費税 region, but without the UseShzSystem check.
    ''' </summary>
    Private Sub SetButtonState_mnuKcShohizeiErrorList(ByVal Value As ZaiFwMenuButton)
        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuKcShohizeiUchiwakeCheck(ByVal Value As ZaiFwMenuButton)
        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

#End Region

#Region "共有時インポート子メニュー"

    ''' <summary>
    ''' Passing isEnable True leaves the button as it is. Only False is written, so callers can
    ''' disable but never enable through this method.
    ''' </summary>
    Private Sub SetButtonState_SharedImport(ByVal Value As ZaiFwMenuButton, ByVal isEnable As Boolean)

        If isEnable = False Then
            Value.Enabled = isEnable
        End If

    End Sub
#End Region

#Region "Fintech"
#Region "freee"

    Private Sub SetButtonState_mnuFtReceipt(ByVal Value As ZaiFwMenuButton)
        ' OrElse stops at the first True, so isFintechContract() is not called when
        ' FintechShiyoKbn is off.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = False OrElse isFintechContract() = False Then
            Value.Enabled = False
            Return
        End If

        ' Once both checks pass, the ReceiptContract flag on fintechAPIData alone decides Enabled.
        Value.Enabled = fintechAPIData.ReceiptContract
        Return
    End Sub

    Private Sub SetButtonState_mnuFtRiyoJisseki(ByVal Value As ZaiFwMenuButton)

        ' fintechAPIData is tested for Nothing before ReceiptContract is read, so a missing
        ' contract object disables the button without a null dereference.
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = False OrElse isWebConnectFintech = False OrElse fintechAPIData Is Nothing OrElse (fintechAPIData IsNot Nothing AndAlso fintechAPIData.ReceiptContract = False) Then
            Value.Enabled = False
        Else
            ' Among the remaining cases, client-side users and invited tax accountants are still
            ' denied; only other users get the button.
            If UserContext.User.IsKomonsakiUser = True OrElse isInvitationTaxAccountant = True Then
                Value.Enabled = False
            Else
                Value.Enabled = True
            End If
        End If

    End Sub

#End Region

#Region "銀行連携"   '2020連携
    Private Sub SetButtonState_mnuFtBank(ByVal Value As ZaiFwMenuButton)

        ' Any of the three flags being False disables the button and returns before the MenuID
        ' test.
        If isAvailableJalnorexID = False OrElse m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = False OrElse isWebConnectFintech = False Then
            Value.Enabled = False
            Return
        End If

        ' Because of the MenuID test, only the button with MenuID "mnuFtZaimRenkei" is
        ' additionally closed to invited tax accountants; other buttons passed here are enabled.
        If Value.MenuID = "mnuFtZaimRenkei" AndAlso isInvitationTaxAccountant = True Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuFtBankRenkeiSettei(ByVal Value As ZaiFwMenuButton)
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = False OrElse isFintechContract() = False Then
            Value.Enabled = False
            Return
        End If

        ' The BankContract flag decides, in the same way as the receipt handler uses
        ' ReceiptContract.
        Value.Enabled = fintechAPIData.BankContract
        Return

    End Sub
#End Region

#Region "汎用Fintech"

    Private Sub SetButtonState_mnuFtFreeFormat(ByVal Value As ZaiFwMenuButton)

        ' Looks at the first control on pnlPage, so pnlPage must hold at least one control. True
        ' means the user menu page is the one showing.
        Dim isUserContext As Boolean = TypeOf pnlPage.Controls(0) Is ZaiFwMenuPageUser

        ' All four conditions must hold: the ZaimuDeFIRST system, a user who is not a client-side
        ' user, fintech in use, and a fintech contract.
        If IsZaimu = FwkConst.ZaiSystemKbn.ZaimuDeFIRST AndAlso Me.UserContext.User.IsKomonsakiUser = False _
            AndAlso m_ZaiBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = True AndAlso isFintechContract() = True Then

            ' On the user menu page the button is enabled or disabled; elsewhere it is shown or
            ' hidden. The other property is never touched, so on a non-user page Enabled keeps its
            ' prior value.
            If isUserContext = True Then
                Value.Enabled = True
            Else
                Value.Visible = True
            End If
        Else
            If isUserContext = True Then
                Value.Enabled = False
            Else
                Value.Visible = False
            End If
        End If
    End Sub

#End Region

#End Region
#End Region

#Region "特別メニュー項目"

#Region "会社別仕訳辞書"

    ''' <summary>
    ''' 自動仕訳-自動仕訳 消費税率変換対象科目の選択
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState_mnuSpShiwakeJishoZeiritsuChikanSelect(ByVal Value As ZaiFwMenuButton)
        ' The same consumption-tax condition as the other tax handlers: KazeiKbn "0" without
        ' MenzeiShohizeiCalcKbn disables the item.
        If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    Private Sub SetButtonState_mnuSpSetShohizeiritsu(value As ZaiFwMenuButton)
        ' Enabled follows IsUseShohizei directly, in both directions.
        value.Enabled = IsUseShohizei
    End Sub


#End Region


#Region "電子帳簿保存登録履歴"
    ''' <summary>
    ''' 電子帳簿保存登録履歴（特別メニュー）
    ''' </summary>
    ''' <remarks></remarks> 
    Private Sub SetButtonState_mnuSpDenshiChoboHistoryOutput(ByVal Value As ZaiFwMenuButton)
        ' ItemEnable drives Enabled on every page, while PanelVisible is applied only on the
        ' special menu page.
        Dim ItemEnable As Boolean = True
        Dim PanelVisible As Boolean = True
        ' A "VerR04" license other than Enable, or IsZaimu equal to KomonsakiSystem, turns off
        ' both the item and its panel.
        If ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR04") <> FwkConst.OptionLicenceKbn.Enable OrElse IsZaimu = FwkConst.ZaiSystemKbn.KomonsakiSystem Then
            '電子帳簿保存オプションを使用していない、または申告キャラバンの場合
            'パネルごと非表示
            PanelVisible = False
            ItemEnable = False
        Else
            ' With the license present and the system not KomonsakiSystem, DenshiChoboShiyoKbn
            ' False disables the item but keeps it and its panel visible.
            If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn = False Then
                '電子帳簿保存が利用していないため、「使用不可」
                ItemEnable = False
            End If

        End If
        ' Enabled is written before the page test, so it applies on every page; visibility and the
        ' gpbShiwakeHistory panel change only on the special menu page.
        Value.Enabled = ItemEnable

        '特別メニューのボタンを非表示にする
        If Value.Parent.Parent.GetType Is GetType(ZaiFwMenuPageTokubetsu) Then
            Value.Visible = PanelVisible
            '特別メニューのパネルを非表示にする
            m_MenuPageTokubetsu.gpbShiwakeHistory.Visible = PanelVisible

        End If
    End Sub
#End Region

#End Region

#Region "プロジェクト原価オプション"
    ''' <summary>
    ''' Returns True only when licenseInfo(1) equals 1 and ProjectKanriShiyoKbn is on. The license
    ''' is checked first, so the basic-info row is not read when the license check fails.
    ''' </summary>
    Private Function UseProjectGenkaKanri() As Boolean
        If licenseInfo(1) <> 1 Then
            Return False
        End If
        If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' プロジェクト-原価 項目の入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks>ボタンのText値を直接書き換えるとVer2のMenubaseではだめなのでこの方法で行う</remarks>
    Private Sub SetButtonState_mnuPjInput(ByVal Value As ZaiFwMenuButton)
        ' Each project cost handler assigns this result directly, so these buttons are re-enabled
        ' whenever both conditions hold.
        Value.Enabled = UseProjectGenkaKanri()
    End Sub
    ''' <summary>
    ''' プロジェクト-原価 配賦先の入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks>ボタンのText値を直接書き換えるとVer2のMenubaseではだめなのでこの方法で行う</remarks>
    Private Sub SetButtonState_mnuPjHaifusakiInput(ByVal Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub
    ''' <summary>
    ''' プロジェクト-原価 予算の入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks>ボタンのText値を直接書き換えるとVer2のMenubaseではだめなのでこの方法で行う</remarks>
    Private Sub SetButtonState_mnuPjYosanInput(ByVal Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub
    ''' <summary>
    ''' プロジェクト-原価 プロジェクト別期首残高設定の入力
    ''' </summary>
    ''' <param name="Value">ZaiFwMenuButtonオブジェクト</param>
    ''' <remarks>ボタンのText値を直接書き換えるとVer2のMenubaseではだめなのでこの方法で行う</remarks>
    Private Sub SetButtonState_mnuPjZandakaInput(ByVal Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub


#End Region


End Class
