' A settings page, hosted in a tree-page parent form, for editing consumption-tax settings. Load
' takes the data sets the parent form already fetched and picks the invoice tab layout from the
' fiscal year start. The Row_ properties route every read and write either to the ordinary rows
' (the client info row or the basic info row) or to the single early-setting row, depending on
' isEarlySetting. Changing tabs flips that flag between a GetData and a SetData call. Leaving the
' page runs the input checks before PageSave, and most option handlers do nothing while isSetting
' is True.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiMsBasicShohizeiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    ''' <summary>
    ''' 親フォーム
    ''' </summary>
    Private ReadOnly Property Owner() As frmZaiMsBasicInfoInput
        Get
            ' DirectCast throws InvalidCastException if the page sits on any other form type and
            ' yields Nothing when there is no parent form, so Owner is only usable once the page
            ' is hosted.
            Return DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput)
        End Get
    End Property

    ''' <summary>
    ''' KomonsakiInfoData
    ''' </summary>
    Private ReadOnly Property KomonsakiRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            ' Always reads row 0 with no count check, so the client info table must hold at least
            ' one row before any normal-mode Row_ accessor or Load runs.
            Return komonsakiInfoData.M_CmmKomonsakiInfo(0)
        End Get
    End Property
    ''' <summary>
    ''' KomonsakiEarlyShohizeiInfoData M_CmmKomonsakiEarlyShohizeiInfoRow
    ''' </summary>
    Private ReadOnly Property KomonsakiEarlyShohizeiRow() As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow
        Get
            ' Unlike the other row accessors, this one tolerates a missing data set or an empty
            ' table and returns Nothing. Every Row_ property in early mode dereferences the
            ' result, so early mode needs a real row.
            If komonsakiEarlyShohizeiInfoData Is Nothing OrElse
                (komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count = 0) Then
                Return Nothing
            End If
            Return komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0)
        End Get
    End Property
    ''' <summary>
    ''' ZaiBasicInfoData
    ''' </summary>
    Private ReadOnly Property BasicInfoRow() As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            ' Row 0 of the basic info table backs roughly half of the normal-mode settings, so
            ' this table also needs at least one row.
            Return basicInfoData.M_ZaiBasicInfo(0)
        End Get
    End Property
    ''' <summary>
    ''' 課税区分
    ''' </summary>
    Private Property Row_KazeiKbn As String
        Set(ByVal value As String)
            ' Normal mode writes through the table indexer rather than KomonsakiRow, but both
            ' reach row 0 of the same table, so the getter reads back what the setter stored.
            If isEarlySetting = False Then
                komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = value
            Else
                KomonsakiEarlyShohizeiRow.KazeiKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.KazeiKbn
            Else
                Return KomonsakiEarlyShohizeiRow.KazeiKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 免税業者消費税計算区分
    ''' </summary>
    Private Property Row_MenzeiShohizeiCalcKbn As Boolean
        Set(ByVal value As Boolean)
            ' In normal mode this flag lives on the basic info row, not the client info row. Each
            ' Row_ property picks its own normal-mode table, while early mode keeps every field on
            ' the one early-setting row.
            If isEarlySetting = False Then
                BasicInfoRow.MenzeiShohizeiCalcKbn = value
            Else
                KomonsakiEarlyShohizeiRow.MenzeiShohizeiCalcKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.MenzeiShohizeiCalcKbn
            Else
                Return KomonsakiEarlyShohizeiRow.MenzeiShohizeiCalcKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業分類区分
    ''' </summary>
    Private Property Row_JigyobunruiKbn As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                ' Same normal-mode target as KomonsakiRow (row 0 of the client info table), only
                ' spelled through the indexer.
                komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = value
            Else
                KomonsakiEarlyShohizeiRow.JigyobunruiKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyobunruiKbn
            Else
                Return KomonsakiEarlyShohizeiRow.JigyobunruiKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業分類方法区分
    ''' </summary>
    Private Property Row_JigyobunruiHohoKbn As String
        Set(ByVal value As String)
            If isEarlySetting = False Then
                ' In normal mode the method for classifying businesses is kept on the basic info
                ' row, while the on/off business classification flag above is on the client info
                ' row.
                BasicInfoRow.JigyobunruiHohoKbn = value
            Else
                KomonsakiEarlyShohizeiRow.JigyobunruiHohoKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.JigyobunruiHohoKbn
            Else
                Return KomonsakiEarlyShohizeiRow.JigyobunruiHohoKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業区分1
    ''' </summary>
    Private Property Row_JigyoKbn1 As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.JigyoKbn1 = value
            Else
                KomonsakiEarlyShohizeiRow.JigyoKbn1 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyoKbn1
            Else
                Return KomonsakiEarlyShohizeiRow.JigyoKbn1
            End If
        End Get
    End Property
    ''' <summary>
    ''' 名称1
    ''' </summary>
    Private Property Row_NJigyoName1 As Object
        Set(ByVal value As Object)
            ' Typed Object, so whatever the row property holds is passed through here without
            ' conversion in either mode.
            If isEarlySetting = False Then
                KomonsakiRow.NJigyoName1 = value
            Else
                KomonsakiEarlyShohizeiRow.NJigyoName1 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJigyoName1
            Else
                Return KomonsakiEarlyShohizeiRow.NJigyoName1
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業区分2
    ''' </summary>
    Private Property Row_JigyoKbn2 As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.JigyoKbn2 = value
            Else
                KomonsakiEarlyShohizeiRow.JigyoKbn2 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyoKbn2
            Else
                Return KomonsakiEarlyShohizeiRow.JigyoKbn2
            End If
        End Get
    End Property
    ''' <summary>
    ''' 名称2
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NJigyoName2 As Object
        Set(ByVal value As Object)
            If isEarlySetting = False Then
                KomonsakiRow.NJigyoName2 = value
            Else
                KomonsakiEarlyShohizeiRow.NJigyoName2 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJigyoName2
            Else
                Return KomonsakiEarlyShohizeiRow.NJigyoName2
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業区分3
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_JigyoKbn3 As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.JigyoKbn3 = value
            Else
                KomonsakiEarlyShohizeiRow.JigyoKbn3 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyoKbn3
            Else
                Return KomonsakiEarlyShohizeiRow.JigyoKbn3
            End If
        End Get
    End Property
    ''' <summary>
    ''' 名称3
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NJigyoName3 As Object
        Set(ByVal value As Object)
            If isEarlySetting = False Then
                KomonsakiRow.NJigyoName3 = value
            Else
                KomonsakiEarlyShohizeiRow.NJigyoName3 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJigyoName3
            Else
                Return KomonsakiEarlyShohizeiRow.NJigyoName3
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業区分4
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_JigyoKbn4 As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.JigyoKbn4 = value
            Else
                KomonsakiEarlyShohizeiRow.JigyoKbn4 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyoKbn4
            Else
                Return KomonsakiEarlyShohizeiRow.JigyoKbn4
            End If
        End Get
    End Property
    ''' <summary>
    ''' 名称4
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NJigyoName4 As Object
        Set(ByVal value As Object)
            If isEarlySetting = False Then
                KomonsakiRow.NJigyoName4 = value
            Else
                KomonsakiEarlyShohizeiRow.NJigyoName4 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJigyoName4
            Else
                Return KomonsakiEarlyShohizeiRow.NJigyoName4
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業区分5
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_JigyoKbn5 As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.JigyoKbn5 = value
            Else
                KomonsakiEarlyShohizeiRow.JigyoKbn5 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyoKbn5
            Else
                Return KomonsakiEarlyShohizeiRow.JigyoKbn5
            End If
        End Get
    End Property
    ''' <summary>
    ''' 名称5
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NJigyoName5 As Object
        Set(ByVal value As Object)
            If isEarlySetting = False Then
                KomonsakiRow.NJigyoName5 = value
            Else
                KomonsakiEarlyShohizeiRow.NJigyoName5 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJigyoName5
            Else
                Return KomonsakiEarlyShohizeiRow.NJigyoName5
            End If
        End Get
    End Property
    ''' <summary>
    ''' 事業区分6
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_JigyoKbn6 As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.JigyoKbn6 = value
            Else
                KomonsakiEarlyShohizeiRow.JigyoKbn6 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.JigyoKbn6
            Else
                Return KomonsakiEarlyShohizeiRow.JigyoKbn6
            End If
        End Get
    End Property
    ''' <summary>
    ''' 名称6
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NJigyoName6 As Object
        Set(ByVal value As Object)
            If isEarlySetting = False Then
                KomonsakiRow.NJigyoName6 = value
            Else
                KomonsakiEarlyShohizeiRow.NJigyoName6 = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJigyoName6
            Else
                Return KomonsakiEarlyShohizeiRow.NJigyoName6
            End If
        End Get
    End Property
    ''' <summary>
    ''' 仕訳消費税チェックレベル区分
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Private Property Row_ShiwakeKazeiCheckLevelKbn As String
        Set(ByVal value As String)
            ' In normal mode the journal tax check level is stored on the basic info row.
            If isEarlySetting = False Then
                BasicInfoRow.ShiwakeKazeiCheckLevelKbn = value
            Else
                KomonsakiEarlyShohizeiRow.ShiwakeKazeiCheckLevelKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.ShiwakeKazeiCheckLevelKbn
            Else
                Return KomonsakiEarlyShohizeiRow.ShiwakeKazeiCheckLevelKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 入出金取引消費税処理区分
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Private Property Row_DirectDebitKbn As String
        Set(ByVal value As String)
            If isEarlySetting = False Then
                BasicInfoRow.DirectDebitKbn = value
            Else
                KomonsakiEarlyShohizeiRow.DirectDebitKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.DirectDebitKbn
            Else
                Return KomonsakiEarlyShohizeiRow.DirectDebitKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 年一括計算方法
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_NenIkkatsuKeisanHoho As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                BasicInfoRow.NenIkkatsuKeisanHoho = value
            Else
                KomonsakiEarlyShohizeiRow.NenIkkatsuKeisanHoho = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.NenIkkatsuKeisanHoho
            Else
                Return KomonsakiEarlyShohizeiRow.NenIkkatsuKeisanHoho
            End If
        End Get
    End Property
    ''' <summary>
    ''' 消費税処理方法
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Private Property Row_ShohizeiShoriHoho As String
        Set(ByVal value As String)
            ' In normal mode the processing method comes from the client info row, while the
            ' calculation method below comes from the basic info row.
            If isEarlySetting = False Then
                KomonsakiRow.ShohizeiShoriHoho = value
            Else
                KomonsakiEarlyShohizeiRow.ShohizeiShoriHoho = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.ShohizeiShoriHoho
            Else
                Return KomonsakiEarlyShohizeiRow.ShohizeiShoriHoho
            End If
        End Get
    End Property
    ''' <summary>
    ''' 消費税計算方法区分
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Private Property Row_ShohizeiCalcMethodKbn As String
        Set(ByVal value As String)
            If isEarlySetting = False Then
                BasicInfoRow.ShohizeiCalcMethodKbn = value
            Else
                KomonsakiEarlyShohizeiRow.ShohizeiCalcMethodKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.ShohizeiCalcMethodKbn
            Else
                Return KomonsakiEarlyShohizeiRow.ShohizeiCalcMethodKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 仕入控除の按分区分
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_ShirekojoAnbunKbn As Boolean
        Set(ByVal value As Boolean)
            If isEarlySetting = False Then
                KomonsakiRow.ShirekojoAnbunKbn = value
            Else
                KomonsakiEarlyShohizeiRow.ShirekojoAnbunKbn = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.ShirekojoAnbunKbn
            Else
                Return KomonsakiEarlyShohizeiRow.ShirekojoAnbunKbn
            End If
        End Get
    End Property
    ''' <summary>
    ''' 消費税額端数処理
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>String</returns>
    Private Property Row_ShohizeigakuHasuShori As String
        Set(ByVal value As String)
            If isEarlySetting = False Then
                KomonsakiRow.ShohizeigakuHasuShori = value
            Else
                KomonsakiEarlyShohizeiRow.ShohizeigakuHasuShori = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.ShohizeigakuHasuShori
            Else
                Return KomonsakiEarlyShohizeiRow.ShohizeigakuHasuShori
            End If
        End Get
    End Property
    ''' <summary>
    ''' 準ずる割合
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NJunzuruWariai As Object
        Set(ByVal value As Object)
            ' Object-typed like the name fields, so the getter returns the raw row value in either
            ' mode.
            If isEarlySetting = False Then
                KomonsakiRow.NJunzuruWariai = value
            Else
                KomonsakiEarlyShohizeiRow.NJunzuruWariai = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return KomonsakiRow.NJunzuruWariai
            Else
                Return KomonsakiEarlyShohizeiRow.NJunzuruWariai
            End If
        End Get
    End Property
    ''' <summary>
    ''' 施行日前の新税率使用設定
    ''' </summary>
    ''' <value>Object</value>
    ''' <returns>Object</returns>
    Private Property Row_NUseBeforeTermNewTax As Object
        Set(ByVal value As Object)
            If isEarlySetting = False Then
                BasicInfoRow.NUseBeforeTermNewTax = value
            Else
                KomonsakiEarlyShohizeiRow.NUseBeforeTermNewTax = value
            End If
        End Set
        Get
            If isEarlySetting = False Then
                Return BasicInfoRow.NUseBeforeTermNewTax
            Else
                Return KomonsakiEarlyShohizeiRow.NUseBeforeTermNewTax
            End If
        End Get
    End Property

    ''' <summary>
    ''' 経過措置の利用（決算整理仕訳以外）
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_UseKeikasochiOutSide As Boolean
        Set(ByVal value As Boolean)
            ' No isEarlySetting branch: the transitional-measure flag is always read and written
            ' on the basic info row, whichever tab is active.
            BasicInfoRow.UseKeikasochiOutSide = value
        End Set
        Get
            Return BasicInfoRow.UseKeikasochiOutSide
        End Get
    End Property

    ''' <summary>
    ''' 経過措置の利用（決算整理仕訳）
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    Private Property Row_UseKeikasochiKimatsu As Boolean
        Set(ByVal value As Boolean)
            ' Like the property above, this ignores the early-setting mode and always uses the
            ' basic info row.
            BasicInfoRow.UseKeikasochiKimatsu = value
        End Set
        Get
            Return BasicInfoRow.UseKeikasochiKimatsu
        End Get
    End Property

    ''' <summary>
    ''' 適格請求書発行事業者としての登録日
    ''' </summary>
    ''' <value>Date</value>
    ''' <returns>Date</returns>
    Private ReadOnly Property InvoiceRegistrationDate As Date
        Get

            ' Falls back to Date.MaxValue when there is no invoice data, no row, or a null
            ' registration date. A check such as "registration date on or before a given day" is
            ' then False for every real date.
            If komonsakiInvoiceInfoData Is Nothing OrElse
                komonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo.Rows.Count = 0 OrElse
                komonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo(0).IsRegistrationDateNull = True Then
                Return Date.MaxValue
            Else
                Return komonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
            End If
        End Get
    End Property

    ''' <summary>
    ''' フォームのLoad時の処理
    ''' </summary>
    Private Sub frmZaiMsBasicShohizeiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The designer also raises Load, and Owner has no parent form there, so everything
            ' below is skipped.
            If Me.DesignMode Then
                Return
            End If

            ' The context and the four data sets must be set before the Row_JigyoKbn6 read further
            ' down, because that getter goes through KomonsakiRow or the early-setting row.
            userContext = Owner.UserContext

            '親フォームで取得した結果をセット
            basicInfoData = Owner.ResultData.ZaiBasicInfoData
            komonsakiInfoData = Owner.ResultData.CmmKomonsakiInfoData
            komonsakiEarlyShohizeiInfoData = Owner.ResultData.CmmKomonsakiEarlyShohizeiInfoData
            komonsakiInvoiceInfoData = Owner.ResultData.CmmKomonsakiInvoiceData

            '○得意先・仕入先が2桁の組織か
            If ZaiFw2BasicInfoUtility.CanUseJigyoDai6Shu(userContext) Then
                ' m_isNeedDai6Shu is only ever set to True here and never cleared, so it stays
                ' True if either test passes.
                m_isNeedDai6Shu = True
            Else
                '２桁組織でも第６種使用中の場合は表示可能とする。PAP533
                If Row_JigyoKbn6 Then
                    ' This reads whichever row the current isEarlySetting value selects, so a
                    ' type-6 business already set there keeps the type-6 item available even when
                    ' the utility says it cannot be used.
                    m_isNeedDai6Shu = True
                End If
            End If

            ' When the parent reports isBeginInvoice, the tab layout is left as designed and
            ' InvoiceBeginSetting runs directly. Otherwise the style and position of the tab
            ' control are changed.
            If (Owner.isBeginInvoice) Then
                'タブ遷移なし
                Call InvoiceBeginSetting()
            Else
                ' The numeric style value is cast straight to the Infragistics enum, and the
                ' control is moved down 20 pixels to match.
                tabInvoceSetting.Style = CType(8, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
                tabInvoceSetting.Top += 20
                ' The date literal is in VB month/day/year form. A fiscal year starting before it
                ' gets the pre-invoice layout, and one starting on or after it gets the
                ' post-invoice layout.
                If (userContext.Komonsaki.FromJigyoNendo < #10/1/2023#) Then
                    'インボイス設定前なので、改正前（令和5年9月30日までと令和5年10月1日以後）の設定のみ表示
                    Call SetInvoiceBefore()
                Else
                    'インボイス設定後なので、経過措置設定後（令和5年10月1日以後）の設定のみ表示
                    Call SetInvoiceAfter()
                End If
            End If

            '処理中ではない
            isExecuting = False
        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so a failed load leaves the page open
            ' with whatever state was set before the exception.
            UIUtil.ShowErrorMessage("消費税処理設定画面のLoad時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' ナビゲータ画面からこのページにジャンプしてきた時の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        ' Selecting the "After" tab raises tabInvoce_SelectedTabChanged when the selection
        ' actually changes. That handler sets early mode and runs GetData and SetData, and SetData
        ' then runs again here.
        Try
            'フォーカス移動を禁止する
            tabInvoceSetting.SelectedTab = tabInvoceSetting.Tabs("After")
            ' TabStop stays False until one of the taxable-class options gets focus, where
            ' optKazeiKbn0_Enter turns it back on.
            tabInvoceSetting.TabStop = False

            'データをReloadする場合の処理を追加する
            SetData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' ナビゲータ画面の別のページに移動する前の処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Returns True only when the name check reports False and then one of the two later checks
        ' reports True. In that case PageSave is skipped. Every other path, including an
        ' exception, ends in False.
        Try
            '【事業名称】に入力がない場合のチェック処理
            If Not GpbJigyoNameInputCheck() Then
                '入力チェック３
                If UseBeforeTermNewTaxCheck() Then
                    ' Returning here skips both PageSave and hiding the balloon tip.
                    Return True
                End If
                '入力チェック4
                If ShohizeiCalcMethodKbnCheck() Then
                    Return True
                End If
            End If
            ' PageSave runs when the name check passes or when both later checks return False.
            PageSave()
            myballoonTip.Hide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex)
        End Try

        Return False
    End Function
    Private Sub optKazeiKbn0_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles optKazeiKbn0.Enter, optKazeiKbn1.Enter, optKazeiKbn2.Enter

        Try
            ' Runs for each of the three taxable-class options, and only while the invoice tab
            ' control is visible.
            If tabInvoceSetting.Visible Then
                'フォーカス移動を許可する
                If tabInvoceSetting.TabStop = False Then
                    tabInvoceSetting.TabStop = True

                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分にフォーカスした際の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub optKazeiKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles optKazeiKbn0.CheckedChanged, optKazeiKbn1.CheckedChanged, optKazeiKbn2.CheckedChanged
        ' CheckedChanged fires on both the option being cleared and the one being set. Setting up
        ' controls while isSetting is True must not trigger the follow-up logic.
        Try
            '初期設定の場合は処理しない
            If isSetting Then
                Return
            End If

            ' Checking the taxable option forces the first calculation option on. That raises
            ' optMenzeiShohizeiCalcKbn0_CheckedChanged, which calls KomokuControl before this
            ' handler reaches its own call.
            If optKazeiKbn0.Checked = True Then
                '課税コードを課税にする
                optMenzeiShohizeiCalcKbn0.Checked = True
            End If

            'チェックされていない場合は処理しない
            If DirectCast(sender, JalnorexRadioButton).Checked Then
                ' Only the newly checked option continues, so KomokuControl and
                ' CheckZeigakuGedanOutput run once per switch rather than twice.
                KomokuControl()

                CheckZeigakuGedanOutput()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分が変更された場合の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub optMenzeiShohizeiCalcKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles optMenzeiShohizeiCalcKbn0.CheckedChanged, _
            optMenzeiShohizeiCalcKbn1.CheckedChanged, _
            optJigyobunruiKbn0.CheckedChanged, _
            optJigyobunruiKbn1.CheckedChanged

        ' Shared by the exempt-calculation and business-classification options. KomokuControl runs
        ' for any of them, but CheckZeigakuGedanOutput runs only when optMenzeiShohizeiCalcKbn1 is
        ' the sender.
        Try
            '初期設定の場合は処理しない
            If isSetting Then
                Return
            End If


            'チェックされていない場合は処理しない
            If DirectCast(sender, JalnorexRadioButton).Checked Then
                KomokuControl()

                ' Reference comparison on the sender: selecting optMenzeiShohizeiCalcKbn0 or
                ' either classification option skips the lower-line output check.
                If optMenzeiShohizeiCalcKbn1 Is sender Then
                    CheckZeigakuGedanOutput()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("免税業者の消費税計算処理・事業分類区分が変更された場合の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub optShohizeiCalcMethodKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles optShohizeiCalcMethodKbn3.CheckedChanged, optShohizeiCalcMethodKbn2.CheckedChanged, _
                optShohizeiCalcMethodKbn1.CheckedChanged, optShohizeiCalcMethodKbn0.CheckedChanged

        ' A change of calculation method only rechecks the lower-line tax output. It does not call
        ' KomokuControl.
        Try
            '初期設定の場合は処理しない
            If isSetting Then
                Return
            End If

            If DirectCast(sender, JalnorexRadioButton).Checked Then

                CheckZeigakuGedanOutput()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税の算出方法が変更された場合の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub optShirekojoAnbunKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles optShirekojoAnbunKbn0.CheckedChanged, optShirekojoAnbunKbn1.CheckedChanged

        Try
            '初期設定の場合は処理しない
            If isSetting Then
                Return
            End If

            ' A change in purchase-deduction apportionment only refreshes which items are enabled.
            If DirectCast(sender, JalnorexRadioButton).Checked Then
                KomokuControl()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕入控除の按分区分が変更された場合の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' OK確定ボタンが押された場合の処理
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btnAffirmation.Click

        Try
            Dim ownerForm As frmZaiMsBasicInfoInput = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput)
            ' On the last page the button closes the whole parent form. On any other page it
            ' advances the tree to the next page.
            If MyBase.IsLastPage Then
                ownerForm.Close()
            Else
                MyBase.MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub optUseBeforeTermNewTax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUseBeforeTermNewTax1.CheckedChanged, optUseBeforeTermNewTax0.CheckedChanged
        Try
            '初期設定の場合は処理しない
            If isSetting Then
                Return
            End If

            ' The check's return value is ignored here. Only what the check does on its own, such
            ' as showing a message, takes effect.
            UseBeforeTermNewTaxCheck()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("施行日前の新税率使用設定が変更された時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 適格請求書等発行事業者情報タブが選択された時の処理
    ''' </summary>
    Private Sub tabInvoce_SelectedTabChanged(sender As Object, e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles tabInvoceSetting.SelectedTabChanged

        Try
            'データが存在しない場合は処理しない
            If basicInfoData Is Nothing Then
                Return
            End If
            myballoonTip.Hide()
            ' Keep this order: GetData runs while isEarlySetting still has the old tab's value, so
            ' anything it writes through the Row_ properties lands in the rows of the tab being
            ' left. SetData runs after the flag flips and reads the new tab's rows.
            If tabInvoceSetting.SelectedTab.Index = 0 Then
                '改正前の設定を行う
                GetData()
                '経過措置設定ではない
                isEarlySetting = False
                ' InvoiceBeginSetting is called in both branches after the flag changes, so it
                ' sees the mode of the newly selected tab.
                Call InvoiceBeginSetting()
                SetData()
            Else
                '経過措置設定後の設定を行う
                GetData()
                '経過措置設定である
                isEarlySetting = True
                Call InvoiceBeginSetting()
                SetData()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("適格請求書等発行事業者タブ変更時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    Private Sub chkInvoiceKeikasochiUse_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseKeikasochiOutSide.CheckedChanged, chkUseKeikasochiKimatsu.CheckedChanged

        Try
            '設定中の場合は処理しない
            If (isSetting) Then
                ' Programmatic changes during setup, and the re-check done below, must not trigger
                ' a server query.
                Exit Sub
            End If
            'チェックを付ける処理は問いあわせない
            If DirectCast(sender, JalnorexCheckEditor).Checked Then
                Exit Sub
            End If

            'DB問い合わせ
            Dim gw = New ZaiMsBasicInfoBusinessLogicGW
            ' The second argument is True when the outside-closing-entries box was cleared and
            ' False for the closing-entries box. The result is read as at least three counts.
            Dim result = gw.GetInvoiceKeikasochiUse(userContext, sender Is chkUseKeikasochiOutSide)
            ' The first non-zero count wins. For example, a result of 0, 3, 0 falls to the second
            ' branch: the box is checked again and the temporary-data message is shown.
            ' Re-checking raises this handler again, but it exits at the Checked test.
            If result(0) <> 0 Then
                '会社・財務に適格請求書発行事業者の経過措置が設定されています。
                'これらの設定から「経過措置の利用」を削除して下さい。
                DirectCast(sender, JalnorexCheckEditor).Checked = True
                UIUtil.ShowMessage(userContext, "Zai_Err_KamokuDenpyoUse")
            ElseIf result(1) <> 0 Then
                '消費税集計仮データに適格請求書発行事業者の経過措置が設定されています。
                'この処理の前に「消費税集計仮データ作成」の実行結果を削除して下さい。
                DirectCast(sender, JalnorexCheckEditor).Checked = True
                UIUtil.ShowMessage(userContext, "Zai_Err_KamokuDenpyoTempUse")
            ElseIf result(2) <> 0 Then
                '消費税仕訳辞書に適格請求書発行事業者の経過措置が設定されています。
                'この処理の前に消費税仕訳辞書の内容をすべて削除して下さい。
                DirectCast(sender, JalnorexCheckEditor).Checked = True
                UIUtil.ShowMessage(userContext, "Zai_Err_KamokuSiwakeJisyoUse")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過措置の設定が変更された時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub tabInvoceSetting_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles tabInvoceSetting.PreviewKeyDown

        Try
            ' Enter on the tab strip works like Tab: focus moves forward, or backward when Shift
            ' is held, wrapping among tab-stop controls.
            If e.KeyCode = Keys.Enter Then
                '選択位置を次のコントロールに移す
                Me.SelectNextControl(tabInvoceSetting, Not e.Shift, True, True, True)
                '遷移するたびに一旦Enter通知をキャンセルする
                e.IsInputKey = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("適格請求書等発行事業者タブのキー押下時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 帳簿での消費税額下段出力区分 変更時発生
    ''' </summary>
    Private Sub chkShohizeigakuOutput_CheckedChanged(sender As Object, e As EventArgs) Handles chkShohizeigakuOutput.CheckedChanged
        Try
            ' Unlike the option handlers, this one has no isSetting guard, so the check also runs
            ' when the checkbox is changed during setup.
            CheckZeigakuGedanOutput()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳簿での消費税額下段出力が変更された場合の処理でエラーが発生しました。", ex)
        End Try

    End Sub

End Class
