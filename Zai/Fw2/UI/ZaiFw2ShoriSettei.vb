' A display-only user control that shows the client's consumption-tax mode, or a distributed-input
' notice, as text in lblShoriSettei. When the parent form derives from frmZaiFwShiwakeInputBase,
' the control's Load attaches Init to the parent's Load; otherwise it calls Init immediately. Init
' takes the main and sub input flags either from the form's data holder or from the shared common
' control, and picks the text and background colour from them. When a tax mode is to be shown,
' DispShohizeiKbn maps the client's KazeiKbn and ShohizeiShoriHoho codes to one of the bracketed
' label constants.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 処理設定表示コントロール
''' </summary>
Public Class ZaiFw2ShoriSettei
    Inherits ZaiFwUserControlBase


#Region "Const"


#Region "処理設定"
    ''免税
    Private Const Menzei As String = "[免税]"
    ''免税　税抜入力 
    Private Const MenzeiZeinuki As String = "[免税　税抜入力]"
    ''免税　税込入力
    Private Const MenzeiZeikomi As String = "[免税　税込入力]"
    ''免税　併用入力
    Private Const MenzeiHeiyo As String = "[免税　併用入力]"
    ''本則　税抜入力 
    Private Const HonsokuZeinuki As String = "[本則　税抜入力]"
    ''本則　税込入力
    Private Const HonsokuZeikomi As String = "[本則　税込入力]"
    ''本則　併用入力
    Private Const HonsokuHeiyo As String = "[本則　併用入力]"
    ''簡易　税抜入力
    Private Const KanniZeinuki As String = "[簡易　税抜入力]"
    ''簡易　税込入力
    Private Const KanniZeikomi As String = "[簡易　税込入力]"
    ''簡易　併用入力 
    Private Const KanniHeiyo As String = "[簡易　併用入力]"
    ''分散入力
    Private Const BunsanInput As String = "分散入力中"
#End Region

    ''' <summary>
    ''' These KazeiKbn codes are compared with the first client-info row. A code matching none of
    ''' the three leaves the label at the empty text Init set.
    ''' </summary>
    Private Const KazeiKbnMenzei As String = "0"
    Private Const KazeiKbnKaniKazei As String = "1"
    Private Const KazeiKbnHonsoku As String = "2"

    ''' <summary>
    ''' These are the ShohizeiShoriHoho codes. In each tax branch, any value other than "0" or "1"
    ''' falls through to the 併用 label.
    ''' </summary>
    Private Const ShohizeiShohiHohoZeinuki As String = "0"
    Private Const ShohizeiShohiHohoZeikomi As String = "1"

#End Region

    Public Sub New()
        InitializeComponent()
        ' Removing the control from the tab order lets keyboard focus pass over this display-only
        ' control.
        MyBase.TabStop = False
    End Sub

#Region "Propertyアクセス"

    Private ReadOnly Property DispShoriModeBackColor() As System.Drawing.Color
        Get
            ' RGB (246, 246, 140) is the highlight used both for distributed input and whenever
            ' sub input is enabled.
            Return System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        End Get
    End Property

#End Region

#Region "Event"


#End Region

#Region "処理"

    Private Sub DispShohizeiKbn(ByVal DataHolder As ZaiFwShiwakeInputBaseDataHolder)

        Dim Komonsaki As CmmKomonsakiInfoData
        Dim Basic As Zai.Fw.Data.ZaiBasicInfoData

        If DataHolder Is Nothing Then

            Dim gateKomonsaki As New ZaiFwKomonsakiInfoLogicGW
            Komonsaki = gateKomonsaki.GetKomonsakiInfoData(Me.UserContext)

            Dim gateBasic As New ZaiFwBasicInfoLogicGW
            Basic = gateBasic.GetBasicInfoData(Me.UserContext)
        Else
            '他ユーザー更新検知実行により排他エラーがあった場合は処理を行わない
            If DataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                Exit Sub
            End If

            Komonsaki = DataHolder.CmmKomonsakiInfo
            Basic = DataHolder.BasicInfo
        End If

        ' Only row 0 of each table is read, so each table must contain at least one row.
        Dim KomonsakiRow As Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = Komonsaki.M_CmmKomonsakiInfo(0)
        Dim BasicRow As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = Basic.M_ZaiBasicInfo(0)

        If KomonsakiRow.KazeiKbn.Equals(Me.KazeiKbnMenzei) Then

            ' For tax-exempt clients, the input method is added only when MenzeiShohizeiCalcKbn is
            ' True; otherwise the plain [免税] text is shown.
            If BasicRow.MenzeiShohizeiCalcKbn = False Then
                Me.lblShoriSettei.Text = Menzei
            Else

                If KomonsakiRow.ShohizeiShoriHoho.Equals(Me.ShohizeiShohiHohoZeinuki) Then
                    Me.lblShoriSettei.Text = MenzeiZeinuki
                ElseIf KomonsakiRow.ShohizeiShoriHoho.Equals(Me.ShohizeiShohiHohoZeikomi) Then
                    Me.lblShoriSettei.Text = MenzeiZeikomi
                Else
                    Me.lblShoriSettei.Text = MenzeiHeiyo
                End If
            End If

        ElseIf KomonsakiRow.KazeiKbn.Equals(Me.KazeiKbnKaniKazei) Then

            If KomonsakiRow.ShohizeiShoriHoho.Equals(Me.ShohizeiShohiHohoZeinuki) Then
                Me.lblShoriSettei.Text = KanniZeinuki
            ElseIf KomonsakiRow.ShohizeiShoriHoho.Equals(Me.ShohizeiShohiHohoZeikomi) Then
                Me.lblShoriSettei.Text = KanniZeikomi
            Else
                Me.lblShoriSettei.Text = KanniHeiyo
            End If

        ElseIf KomonsakiRow.KazeiKbn.Equals(Me.KazeiKbnHonsoku) Then

            If KomonsakiRow.ShohizeiShoriHoho.Equals(Me.ShohizeiShohiHohoZeinuki) Then
                Me.lblShoriSettei.Text = HonsokuZeinuki

            ElseIf KomonsakiRow.ShohizeiShoriHoho.Equals(Me.ShohizeiShohiHohoZeikomi) Then
                Me.lblShoriSettei.Text = HonsokuZeikomi
            Else
                Me.lblShoriSettei.Text = HonsokuHeiyo
            End If
        End If

        ' The datasets are disposed only after the label is set, because the rows above are read
        ' from them.
        Komonsaki.Dispose()
        Basic.Dispose()
    End Sub

    ''' <summary>
    ''' The signature matches EventHandler so Init can be attached to the parent's Load. A Nothing
    ''' sender marks a direct call from this control's Load.
    ''' </summary>
    Private Sub Init(ByVal sender As Object, ByVal e As System.EventArgs)

        If sender IsNot Nothing Then
            ' The handler detaches itself so that it runs once for the attachment made in Load.
            RemoveHandler Me.ParentForm.Load, AddressOf Init
        End If

        Me.lblShoriSettei.Text = String.Empty

        '本and副IsValid取得
        Dim MainValid As Boolean = True
        ' These defaults are overwritten on every path below.
        Dim SubValid As Boolean = False

        Dim datahold As ZaiFwShiwakeInputBaseDataHolder = Nothing
        ' IsSubclassOf returns False for frmZaiFwShiwakeInputBase itself, so a form of exactly
        ' that type takes the common-control path.
        If Me.ParentForm.GetType.IsSubclassOf(GetType(frmZaiFwShiwakeInputBase)) = True Then
            datahold = DirectCast(Me.ParentForm, frmZaiFwShiwakeInputBase).ShiwakeInputBaseDataHolder
            If datahold IsNot Nothing Then
                MainValid = datahold.MainInputKbn
                SubValid = datahold.SubInputKbn
            Else
                MainValid = ZaiFwUIUtil.CommonControl(Me.UserContext).isMainInput
                SubValid = ZaiFwUIUtil.CommonControl(Me.UserContext).isSubInput
            End If
        Else
            MainValid = ZaiFwUIUtil.CommonControl(UserContext).isMainInput
            SubValid = ZaiFwUIUtil.CommonControl(UserContext).isSubInput
        End If


        ' When neither main nor sub input is enabled, the label reads 分散入力中 with the highlight
        ' colour, and no tax lookup is made.
        If MainValid = False And SubValid = False Then
            Me.lblShoriSettei.Text = Me.BunsanInput
            Me.BackColor = Me.DispShoriModeBackColor
        Else

            Me.DispShohizeiKbn(datahold)

            ' Assigning Nothing sets BackColor to Color.Empty, so the control inherits its
            ' parent's colour again.
            If SubValid = True Then
                Me.BackColor = Me.DispShoriModeBackColor
            Else
                Me.BackColor = Nothing
            End If

        End If

        datahold = Nothing

    End Sub

#End Region


    Private Sub ZaiFw2ShoriSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            '  パフォーマンスを考慮して、デザイン時は処理を行わない(VS対策）
            If Me.DesignMode = True Then
                Exit Sub
            End If

            ' This uses the same subclass test as Init, so Init is deferred exactly when it may
            ' read the form's data holder.
            If Me.ParentForm.GetType.IsSubclassOf(GetType(frmZaiFwShiwakeInputBase)) Then
                AddHandler Me.ParentForm.Load, AddressOf Init
            Else
                Me.Init(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Only exceptions raised during this Load, including a direct Init call, reach this
            ' message. A deferred Init runs later, outside this Try.
            UIUtil.ShowErrorMessage("処理設定表示コントロールをロードする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
