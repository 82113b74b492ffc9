' Supplies the state accessors and the load, closing and closed handlers for a voucher entry form
' built on frmZaiSwShiwakeInputBase. Voucher navigation reads rows out of FurikaeKeyView by
' CurrentKeyIndex. The properties ending in Ex return the month selector state saved in
' befButtonState and befGetsujiKbn while isGetsujiChanging is True, and the live selector state
' otherwise. Load chooses between DataHolder and the database, waits for InitDataThread before it
' reads BasicInfoData, applies form colours and runs InitForm. Closing validates and writes the
' data, then releases exclusion, and Closed disposes the balance guide and the owner frame.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.NoDe.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sw.UI.My.Resources
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ShiwakeDateCheck
Imports Jalnorex.Ixvorio.Framework.Data.Users
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.UI
Imports Jalnorex.Ixvorio.Zai.Sw
Imports System.ComponentModel

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    Private WithEvents lblTekiyoDisp As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

#Region " フィールド "
#Region " ロゴ関連 "
    ''' <summary>ロゴ再表示可能かどうかを取得してください</summary>
    ''' <remarks>すべてのデータ取得完了後頃にTrueになる想定です</remarks>
    Private Property IsReBindEnable As Boolean
        Get
            ' Load sets this to True just before InitForm runs, so it stays False during all of
            ' the data retrieval in Load.
            Return m_isReBindEnable
        End Get
        Set(ByVal Value As Boolean)
            m_isReBindEnable = Value
        End Set
    End Property

#End Region

#Region " 削除伝票関連 "
    ''' <summary>削除ボタン選択時の背景色</summary>
    Private ReadOnly Property DeleteBackColor As Color
        Get
            ' A new Color is built on every read. Load applies it to lblDeleteDenpyoKbn only when
            ' the form colour scheme is changed.
            Return Color.FromArgb(CType((239), Integer), CType((69), Integer), CType((74), Integer))
        End Get
    End Property

#End Region

#Region " 振替キー関連 "
    ''<summary>振替キー情報をデータベースから参照する場合に使用します</summary>
    Private Property FurikaeKey As CZaiFurikaeKeyData
        Get
            Return m_FurikaeKey
        End Get
        Set(ByVal Value As CZaiFurikaeKeyData)
            m_FurikaeKey = Value
        End Set
    End Property

    ''<summary>一覧表示、削除した管理番号を保持します</summary>
    Private Property FurikaeKeyView As DataView
        Get
            ' This view is the list that CurrentFurikaeDenpyo, PreFurikaeDenpyo and
            ' PreFurikaeDenpyoNoDelete index into through CurrentKeyIndex.
            Return m_FurikaeKeyView
        End Get
        Set(ByVal Value As DataView)
            m_FurikaeKeyView = Value
        End Set
    End Property

    ''' <summary> 
    ''' 振替詳細に必要なＤａｔａSet　プロパティ
    ''' </summary>    
    Private Property FurikaeData() As CZaiFurikaeInfoData
        Get
            Return m_furikaeData
        End Get
        Set(ByVal Value As CZaiFurikaeInfoData)
            m_furikaeData = Value
        End Set
    End Property

    Protected Property CurrentKeyIndex() As Integer
        Get
            ' This is a zero-based position in FurikaeKeyView. A value at or past the view's Count
            ' makes CurrentFurikaeDenpyo return Nothing.
            Return Me.m_CurrentKeyIndex
        End Get
        Set(ByVal Value As Integer)
            m_CurrentKeyIndex = Value
        End Set
    End Property

    Private Property InputType() As TorihikiType
        Get
            Return Me.m_InputType
        End Get
        Set(ByVal Value As TorihikiType)
            Me.m_InputType = Value
        End Set
    End Property

    Private Property KariTotalKingaku() As Decimal
        Get
            ' KariTotalKingaku and KashiTotalKingaku are plain Decimal holders, so nothing in them
            ' keeps the two totals in step.
            Return Me.m_KariTotalKingaku
        End Get
        Set(value As Decimal)
            Me.m_KariTotalKingaku = value
        End Set
    End Property

    Private Property KashiTotalKingaku() As Decimal
        Get
            Return Me.m_KashiTotalKingaku
        End Get
        Set(value As Decimal)
            Me.m_KashiTotalKingaku = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' 仮受消費税勘定科目データ
    ''' </summary>
    Private ReadOnly Property ShokuchiKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Get
            ' Reads row 0 without a check, so shokuchiKamokuData must already hold at least one
            ' M_ZaiKanjoKamoku row or the read throws.
            Return Me.shokuchiKamokuData.M_ZaiKanjoKamoku(0)
        End Get
    End Property
#End Region

#Region " プロパティ "

    Private ReadOnly Property CurrentFurikaeDenpyo() As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow
        Get
            ' The guard covers an empty view and an index past the end. For example, with 3 rows
            ' and CurrentKeyIndex 3 the result is Nothing, not an exception.
            If Me.FurikaeKeyView.Count = 0 OrElse Me.FurikaeKeyView.Count <= Me.CurrentKeyIndex Then
                Return Nothing
            End If
            Return CType(Me.FurikaeKeyView.Item(Me.CurrentKeyIndex).Row, CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow)
        End Get
    End Property


    Private ReadOnly Property PreFurikaeDenpyo() As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow
        Get
            ' Returns the row just before the current one, with no regard to its delete flag. For
            ' example, CurrentKeyIndex 2 gives the row at index 1, and CurrentKeyIndex 0 gives
            ' Nothing.
            If Me.CurrentKeyIndex = 0 OrElse Me.FurikaeKeyView.Count <= Me.CurrentKeyIndex - 1 Then
                Return Nothing
            End If
            Return CType(Me.FurikaeKeyView.Item(Me.CurrentKeyIndex - 1).Row, CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow)
        End Get
    End Property
    ''' <summary>
    ''' 削除されていない前行の振替伝票参照プロパティ
    ''' </summary>
    ''' <returns>振替伝票<see cref="CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow"></see></returns>
    Private ReadOnly Property PreFurikaeDenpyoNoDelete() As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow
        Get
            If Me.CurrentKeyIndex = 0 OrElse Me.FurikaeKeyView.Count <= Me.CurrentKeyIndex - 1 Then
                Return Nothing
            End If

            ' Walks backwards from the previous index and returns the first row whose DeleteKbn is
            ' False. For example, with CurrentKeyIndex 3, rows 2 and 1 deleted and row 0 live, the
            ' result is row 0. If every earlier row is deleted, the loop ends and the result is
            ' Nothing.
            For i As Integer = Me.CurrentKeyIndex - 1 To 0 Step -1
                Dim preFurikaeKey As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = DirectCast(Me.FurikaeKeyView.Item(i).Row, CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow)

                If preFurikaeKey.DeleteKbn = False Then
                    Return preFurikaeKey
                End If
            Next

            Return Nothing
        End Get
    End Property

    Private ReadOnly Property CurrentShiwakeRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' The bounds check uses the count of FurikaeData.C_ZaiFurikaeInfo, but the row comes
            ' from a two-step lookup. CurrentDenpyoIndex is mapped to a management ID by
            ' GetTanitsuKanriID, and that ID is then resolved by GetShiwakeRowByKanriID.
            If FurikaeData.C_ZaiFurikaeInfo.Count = 0 OrElse FurikaeData.C_ZaiFurikaeInfo.Count <= CurrentDenpyoIndex Then
                Return Nothing
            End If

            Return GetShiwakeRowByKanriID(GetTanitsuKanriID(CurrentDenpyoIndex))
        End Get
    End Property

    Private ReadOnly Property PreShiwakeRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            Dim idx As Integer
            ' InputType is saved before the call chain and written back after it. Reading this
            ' property therefore leaves InputType as it was, whatever GetMovePreIndex or
            ' GetTanitsuKanriID does to it.
            Dim preInputType As TorihikiType = InputType
            idx = GetTanitsuKanriID(GetMovePreIndex())

            InputType = preInputType

            Return GetShiwakeRowByKanriID(idx)
        End Get
    End Property

    Private ReadOnly Property GetsujiSelectorComboSelectItem() As String
        Get
            Dim retText As String = MyBase.GetsujiSelector1.ComboSelectItem
            ' While the month selection is changing, the combo text is rebuilt from the saved
            ' befGetsujiKbn, because the live combo may already show the new choice. A value of 2
            ' maps to the annual text, 1 maps to the month-end closing text, and any other value
            ' maps to the monthly text.
            If isGetsujiChanging Then
                If Me.befGetsujiKbn = 2 Then
                    retText = ShoritsukiKbnStringNenji
                ElseIf Me.befGetsujiKbn = 1 Then
                    retText = ShoritsukiKbnStringGetsujiKessan
                Else
                    retText = ShoritsukiKbnStringGetsuji
                End If
            End If
            Return retText
        End Get
    End Property

    Private ReadOnly Property KiKbnEx() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn
        Get
            Dim retVal As ZaiFwConst.KiKbn = KiKbn
            ' During a month change the period is monthly unless any of saved buttons 14, 15 or 16
            ' was selected, in which case it becomes the prior-period value.
            If isGetsujiChanging = True Then
                retVal = ZaiFwConst.KiKbn.KiKbn_Getsuji
                If befButtonState.m_Button14 OrElse befButtonState.m_Button15 OrElse befButtonState.m_Button16 Then
                    retVal = ZaiFwConst.KiKbn.KiKbn_Zenki
                End If
            End If
            Return retVal
        End Get
    End Property

    Private ReadOnly Property FromTsukiEx() As Integer
        Get
            Dim retTsuki As Integer = FromTsuki
            ' During a change, the start month is the value of the lowest-numbered saved button
            ' that was selected, searched from button 1 upward. For example, if buttons 3 to 5
            ' were selected the result is Button03Value. If none was selected the result stays -1.
            If isGetsujiChanging = True Then
                retTsuki = -1
                If befButtonState.m_Button1 Then
                    retTsuki = MyBase.GetsujiSelector1.Button01Value
                ElseIf befButtonState.m_Button2 Then
                    retTsuki = MyBase.GetsujiSelector1.Button02Value
                ElseIf befButtonState.m_Button3 Then
                    retTsuki = MyBase.GetsujiSelector1.Button03Value
                ElseIf befButtonState.m_Button4 Then
                    retTsuki = MyBase.GetsujiSelector1.Button04Value
                ElseIf befButtonState.m_Button5 Then
                    retTsuki = MyBase.GetsujiSelector1.Button05Value
                ElseIf befButtonState.m_Button6 Then
                    retTsuki = MyBase.GetsujiSelector1.Button06Value
                ElseIf befButtonState.m_Button7 Then
                    retTsuki = MyBase.GetsujiSelector1.Button07Value
                ElseIf befButtonState.m_Button8 Then
                    retTsuki = MyBase.GetsujiSelector1.Button08Value
                ElseIf befButtonState.m_Button9 Then
                    retTsuki = MyBase.GetsujiSelector1.Button09Value
                ElseIf befButtonState.m_Button10 Then
                    retTsuki = MyBase.GetsujiSelector1.Button10Value
                ElseIf befButtonState.m_Button11 Then
                    retTsuki = MyBase.GetsujiSelector1.Button11Value
                ElseIf befButtonState.m_Button12 Then
                    retTsuki = MyBase.GetsujiSelector1.Button12Value
                ElseIf befButtonState.m_Button13 Then
                    retTsuki = MyBase.GetsujiSelector1.Button13Value
                ElseIf befButtonState.m_Button14 Then
                    retTsuki = MyBase.GetsujiSelector1.Button14Value
                ElseIf befButtonState.m_Button15 Then
                    retTsuki = MyBase.GetsujiSelector1.Button15Value
                ElseIf befButtonState.m_Button16 Then
                    retTsuki = MyBase.GetsujiSelector1.Button16Value
                End If
            End If
            Return retTsuki
        End Get
    End Property

    Private ReadOnly Property ToTsukiEx() As Integer
        Get
            Dim retTsuki As Integer = ToTsuki
            ' This mirrors FromTsukiEx but searches from button 16 downward, so it returns the
            ' highest selected button. For the example with buttons 3 to 5 selected, the result is
            ' Button05Value, and with no selection it is -1.
            If isGetsujiChanging = True Then
                retTsuki = -1
                If befButtonState.m_Button16 Then
                    retTsuki = MyBase.GetsujiSelector1.Button16Value
                ElseIf befButtonState.m_Button15 Then
                    retTsuki = MyBase.GetsujiSelector1.Button15Value
                ElseIf befButtonState.m_Button14 Then
                    retTsuki = MyBase.GetsujiSelector1.Button14Value
                ElseIf befButtonState.m_Button13 Then
                    retTsuki = MyBase.GetsujiSelector1.Button13Value
                ElseIf befButtonState.m_Button12 Then
                    retTsuki = MyBase.GetsujiSelector1.Button12Value
                ElseIf befButtonState.m_Button11 Then
                    retTsuki = MyBase.GetsujiSelector1.Button11Value
                ElseIf befButtonState.m_Button10 Then
                    retTsuki = MyBase.GetsujiSelector1.Button10Value
                ElseIf befButtonState.m_Button9 Then
                    retTsuki = MyBase.GetsujiSelector1.Button09Value
                ElseIf befButtonState.m_Button8 Then
                    retTsuki = MyBase.GetsujiSelector1.Button08Value
                ElseIf befButtonState.m_Button7 Then
                    retTsuki = MyBase.GetsujiSelector1.Button07Value
                ElseIf befButtonState.m_Button6 Then
                    retTsuki = MyBase.GetsujiSelector1.Button06Value
                ElseIf befButtonState.m_Button5 Then
                    retTsuki = MyBase.GetsujiSelector1.Button05Value
                ElseIf befButtonState.m_Button4 Then
                    retTsuki = MyBase.GetsujiSelector1.Button04Value
                ElseIf befButtonState.m_Button3 Then
                    retTsuki = MyBase.GetsujiSelector1.Button03Value
                ElseIf befButtonState.m_Button2 Then
                    retTsuki = MyBase.GetsujiSelector1.Button02Value
                ElseIf befButtonState.m_Button1 Then
                    retTsuki = MyBase.GetsujiSelector1.Button01Value
                End If
            End If
            Return retTsuki
        End Get
    End Property

    Private ReadOnly Property GetsujiButtonSelectEx(ByVal tsukisu As Integer) As Boolean
        Get
            ' Only tsukisu values 1 to 16 are replaced by the saved state during a change. Any
            ' other value keeps the live GetsujiButtonSelect result, even while isGetsujiChanging
            ' is True.
            Dim retButtonSelect As Boolean = GetsujiButtonSelect(tsukisu)
            If isGetsujiChanging = True Then
                Select Case tsukisu
                    Case 1
                        retButtonSelect = befButtonState.m_Button1
                    Case 2
                        retButtonSelect = befButtonState.m_Button2
                    Case 3
                        retButtonSelect = befButtonState.m_Button3
                    Case 4
                        retButtonSelect = befButtonState.m_Button4
                    Case 5
                        retButtonSelect = befButtonState.m_Button5
                    Case 6
                        retButtonSelect = befButtonState.m_Button6
                    Case 7
                        retButtonSelect = befButtonState.m_Button7
                    Case 8
                        retButtonSelect = befButtonState.m_Button8
                    Case 9
                        retButtonSelect = befButtonState.m_Button9
                    Case 10
                        retButtonSelect = befButtonState.m_Button10
                    Case 11
                        retButtonSelect = befButtonState.m_Button11
                    Case 12
                        retButtonSelect = befButtonState.m_Button12
                    Case 13
                        retButtonSelect = befButtonState.m_Button13
                    Case 14
                        retButtonSelect = befButtonState.m_Button14
                    Case 15
                        retButtonSelect = befButtonState.m_Button15
                    Case 16
                        retButtonSelect = befButtonState.m_Button16
                End Select
            End If

            Return retButtonSelect
        End Get
    End Property

    ''' <summary>
    ''' 現在表示している借方行位置を取得します。
    ''' </summary>
    Private Property LabelTekiyoMRowIndex() As Integer
        Get
            Return Me.m_LabelTekiyoMRowIndex
        End Get
        Set(ByVal Value As Integer)
            Me.m_LabelTekiyoMRowIndex = Value
        End Set
    End Property

    Private Property PreInputType() As TorihikiType
        Get
            ' The stored value is kept as set, but a read folds FukugoKashi into FukugoKari.
            ' Callers therefore never see FukugoKashi from this getter.
            Dim preType As TorihikiType = Me.m_PreInputType
            If preType = TorihikiType.FukugoKashi Then
                preType = TorihikiType.FukugoKari
            End If

            Return preType
        End Get
        Set(ByVal Value As TorihikiType)
            Me.m_PreInputType = Value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳順値を取得します。
    ''' </summary>
    ''' <value>仕訳順</value>
    ''' <returns>仕訳順</returns>
    Private ReadOnly Property ShiwakeSortNumber() As String
        Get
            ' Reads row 0 of the basic information, so it is only valid once Load has filled
            ' BasicInfoData.
            Dim sortNumber As String = Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber

            ' 改ページ単位の場合
            If "0".Equals(sortNumber) Then
                sortNumber = "2" ' 伝票単位と同じ
            End If

            Return sortNumber
        End Get
    End Property

    Protected Overrides Property ShiwakeListColumnHeaderVisible() As Boolean
        Get
            ' This override and dgdShiwakeList route the base class's list handling to this form's
            ' dgdDenpyoList grid.
            Return Me.dgdDenpyoList.ColumnHeaders.Visible
        End Get

        Set(value As Boolean)
            Me.dgdDenpyoList.ColumnHeaders.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳伝票一覧
    ''' </summary>
    Protected Overrides ReadOnly Property dgdShiwakeList() As JalnorexMultiRowSheetEx
        Get
            Return Me.dgdDenpyoList
        End Get
    End Property

#End Region
#Region " イベントハンドラ "

    ''' <summary>画面Load時の処理を行います
    ''' </summary>
    ''' <param name="sender">イベントを発生させた要素</param>
    ''' <param name="e">イベント内容</param>
    Private Sub frmZaiSwFurikaeDenpyoInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Exit Sub inside this Try still runs the Finally block, so isMainLoaded becomes True even
        ' when the form stops on an exclusion or query notification error, or when an exception is
        ' caught.
        Try
            '' 排他制御による終了でない
            If Me.IsExclusionError = True OrElse ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                Exit Sub
            End If

            ' The owner frame is stored here so that the Closed handler can close it when the form
            ' is not running as a main or sub input form.
            Me.myOwnerForm = FormController.Instance.FindParentForm(Me)

            Me.uclInputBaseFixGuide.Visible = False
            Dim obj As Object

            If Me.isFormColorChange Then
                Me.pnlBaseUserArea.BackColor = Me.formBackColor
                Me.BackColor = Me.formBackColor
                Me.pnlBaseList.BackColor = Me.formBackColor
                Me.pnlBaseImplantGuide.BackColor = Me.formBackColor

                ' txtShohizeigaku is skipped by the empty If branch, so it keeps its own colours
                ' while every other control in pnlInputArea is recoloured.
                For Each obj In Me.pnlInputArea.Controls
                    If obj Is Me.txtShohizeigaku Then
                    Else
                        Me.ctrlChangeColor(obj)
                    End If
                Next

                For Each obj In Me.Controls
                    Me.ctrlChangeColor(obj)
                Next

                For Each obj In Me.pnlBaseInput.Controls
                    Me.ctrlChangeColor(obj)
                Next

                For Each obj In Me.pnlBaseUserArea.Controls
                    Me.ctrlChangeColor(obj)
                Next

                Me.lblAdditionalInfoInput.Appearance.BackColorDisabled = Me.formDisabledBackColor
                ' A ShiwakeColor of "2" also turns the additional-information label text white on
                ' top of the common recolouring.
                If Me.ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") Then
                    Me.lblAdditionalInfoInput.Appearance.ForeColor = Color.White
                End If
                MyBase.ctrlChangeColor(GetsujiSelector1)
                Me.lblTaishakuSagaku.Appearance.BackColor = Me.formBackColor
                Me.uclShiwakeJishoLabel.BackColor = Me.formBackColor
                Me.uclShiwakeJishoLabel.ForeColor = Me.formForeColor
                Me.uclShiwakeJishoLabelNumber.BackColor = Me.formBackColor
                Me.uclShiwakeJishoLabelNumber.ForeColor = Me.formForeColor
                MyBase.ctrlChangeColor(uclShiwakeJisho)
                Me.lblSelectDenpyoNumber.BackColor = Me.formBackColor
                Me.lblSelectDenpyoNumber.ForeColor = Me.formForeColor
                Me.lblShiwakeStackerNumber.BackColor = Me.formBackColor
                Me.lblShiwakeStackerNumber.ForeColor = Me.formForeColor
                MyBase.ctrlChangeColor(uclShiwakeStackerEditor)

                If MainInputKbn Then
                    Me.uclShoriSettei.BackColor = Me.formBackColor
                    Me.uclShoriSettei.ForeColor = Me.formForeColor
                End If

                ' 各ガイドの色の変更
                Me.KamokuGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.HojoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.BumonGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.ShohizeiGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.RensoTekiyoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.KeyTekiyoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.CodeTekiyoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.TorihikisakiGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.TannitsuJishoGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.LabelBackColor)
                Me.ShiwakeStackerGuide.ChangeColor(Me.formBackColor, Me.formForeColor, Me.formSingleBorderColor, Me.formLabelBackColor)

                ' Alternating line colours, the row colour pattern and reverse colours are all
                ' switched off, so the grid shows the form's own background and foreground
                ' colours.
                Me.dgdDenpyoList.AlterLineColor = False
                Me.dgdDenpyoList.MRowColorPattern = New System.Drawing.Color() {}
                Me.dgdDenpyoList.SingleBorderColor = Me.formSingleBorderColor
                Me.dgdDenpyoList.GrayAreaColor = Me.formBackColor
                Me.dgdDenpyoList.FocusForeColor = Me.formForeColor
                Me.dgdDenpyoList.UseReverseColor = False
                'フォーカスがある行の外枠色を変更
                Me.dgdDenpyoList.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(Me.formShiwakeActiveBorderColor, CType(13, GrapeCity.Win.ElTabelle.BorderLineStyle))

                Me.uclBaseFixGuide.ContentBackColor = Me.formBackColor
                Me.uclBaseFixGuide.ContentBorderColor = Me.formSingleBorderColor
                Me.uclBaseFixGuide.ForeColor = Me.formForeColor

                Me.uclInputBaseFixGuide.ContentBackColor = Me.formBackColor
                Me.uclInputBaseFixGuide.ContentBorderColor = Me.formSingleBorderColor
                Me.uclInputBaseFixGuide.ForeColor = Me.formForeColor

                Me.txtKessanKbn.Appearance.BackColor = Me.formBackColor
                Me.txtKessanKbn.Appearance.BackColorDisabled = Me.formBackColor

                Me.lblInfo.Appearance.ForeColor = Me.formForeColor
                '削除ボタンカラー
                Me.lblDeleteDenpyoKbn.Appearance.BackColor = DeleteBackColor
            End If

            ' The grid is registered as excluded from the fixed guide before the grid controller
            ' initialises its cells.
            Me.uclInputBaseFixGuide.FixGuideExclusionControlNames.Add("dgdDenpyoList")
            Me.dgdDenpyoList.DataBindingMode = CType(1, GrapeCity.Win.ElTabelle.DataBindingMode)
            Me.dgdDenpyoList.Controller.InitCell()

            ' A fresh list is created on every load, so no processing management IDs carry over
            ' from an earlier use of the form.
            Me.shoriKanriID = New ArrayList
            ProgressValue(40)
            ' When a DataHolder is supplied, all data comes from it and the thread join and month
            ' selector setup below are skipped. Only the database path waits on InitDataThread.
            If Not Me.DataHolder Is Nothing Then
                ' 複写・入替ベースの場合
                Me.GetDataFromDataHolder()
            Else
                ' 基本情報、科目データベースから取得
                Me.GetDataFromDataBase()
                ProgressValue(50)
                ' The join must finish before BasicInfoData is read on the next lines, because
                ' that data is produced by the init thread. The field is then cleared so the
                ' thread is not joined again.
                Me.InitDataThread.Join()
                Me.InitDataThread = Nothing
                ProgressValue(60)
                ' A TsukijiKbn of "2" preselects the annual entry in the month selector before
                ' WriteGetsujiSelectorData stores the flags.
                If Me.BasicInfoData.M_ZaiBasicInfo(0).TsukijiKbn.Equals("2") Then
                    Me.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringNenji
                End If
                ' 月指定フラグ更新
                Me.WriteGetsujiSelectorData()
            End If

            ' 部門ガイドは科目データでも検索しているため、ここで実行
            Me.GetKamokuByYosoShikibetsuID()

            Me.InitMenuItem()
            ProgressValue(70)
            ChangeImplantGuideArea(False)

            ' 指定日付の年度に切り替える
            Me.ValidDate = Me.UserContext.Komonsaki.ToJigyoNendo

            ' The progress dialog closes before InitForm unless this is a main or sub input form
            ' with ZandakaDispKbn set. In that case it stays at 80 through InitForm and is closed
            ' only after InitForm returns.
            If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn = True Then
                    ProgressValue(80)
                Else
                    ProgressValue(100)
                    ProgressClose()
                End If
            Else
                ProgressValue(100)
                ProgressClose()
            End If

            Me.IsReBindEnable = True
            InitForm()
            If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn = True Then
                    ProgressValue(100)
                    ProgressClose()
                End If
            End If

            ' The period is captured after InitForm, so it reflects the state the form finished
            ' loading with.
            Me.beforeKiKbn = Me.KiKbnEx

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Progress除外
            Me.isMainLoaded = True
        End Try

    End Sub

    ''' <summary>フォームが表示されたときに発生します
    ''' </summary>
    Public Overrides Sub FormOpend()

        Try

            ' The flag is cleared once the form is shown, so any size change recorded during load
            ' is not kept.
            Me.m_mRowSheetSizeChanged = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>ユーザーが閉じる場合に発生します
    ''' </summary>
    ''' <param name="sender">発生させた要素</param>
    ''' <param name="e">発生内容</param>
    ''' <remarks>更新チェックなし</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            ' 現在のキャンセル状態を保持しておく
            Dim isCancel As Boolean = e.Cancel
            e.Cancel = False
            ' 排他制御によって閉じられる場合
            If Me.IsExclusionError = True OrElse ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                ' Release happens here only when the query notification error, not the exclusion
                ' error, caused the close, and only for main or sub input forms. Either way the
                ' method returns without validating or writing anything.
                If Me.IsExclusionError = False Then
                    ' 排他制御で閉じる場合は登録・更新を行わないため、ここでの対象解除を行なう
                    If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
                        Me.ReleaseExclusion()
                    End If
                End If

                Exit Sub
            End If

            If Not IsSilentClose Then
                '更新
                If isCancel = False AndAlso Me.ValidateFurikaeDenpyo(True) Then
                    Me.WriteDB(False)

                    ' The balance check runs after the write. When it returns True the form stays
                    ' open, and the tax warning and exclusion release are skipped.
                    If ShokutiZandakaCheck() Then
                        e.Cancel = True
                    Else
                        ' 本画面の場合のみ
                        If Me.MainInputKbn OrElse Me.SubInputKbn Then
                            ' 消費税計算区分、課税業者届出情報、インボイスの警告
                            Me.ShohizeiKentoJohoKazeiGyoshaCheck()
                            Me.ReleaseExclusion()
                        End If
                    End If
                Else
                    e.Cancel = True
                End If
            End If

            ' 閉じられる場合
            If Not e.Cancel = True Then
                ' ガイドの色を戻す
                Me.ReleaseImplantGuideInstance()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>ユーザーによって閉じられる場合に発生します
    ''' </summary>
    ''' <param name="sender">発生要素</param>
    ''' <param name="e">発生イベント内容</param>
    ''' <remarks>画面を閉じるリソースの開放</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        Try
            ' The flag is set before the exclusion check, so it is True even when the rest of the
            ' cleanup is skipped.
            isClosedEnd = True

            If Me.IsExclusionError = True OrElse ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                Exit Sub
            End If

            ' The balance guide is deleted and its field cleared, so it is released once even if
            ' this handler runs again.
            If Not Me.m_zandakaGuide Is Nothing Then
                Me.m_zandakaGuide.DeleteGuide()
                Me.m_zandakaGuide = Nothing
            End If

            ' フレームを閉じる
            If Not Me.IsSilentClose AndAlso Not Me.MainInputKbn AndAlso Not Me.SubInputKbn Then
                Me.myOwnerForm.Close()
            End If

            ' Detaching the data source leaves the grid with no binding to the form's data after
            ' the form is closed.
            Me.dgdDenpyoList.DataSource = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
