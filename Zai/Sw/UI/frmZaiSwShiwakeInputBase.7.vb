' Configures the form's function-key bar for the journal-entry input screens and supplies shared
' helpers that read settings, find entry rows and refresh display data. SetFunction enables one
' key and chooses its caption: a caption passed by the caller wins, and otherwise a default
' constant is chosen from the current form's FormID and the flags IsRenzokuSearch, MainInputKbn
' and FixKomokuKbn. ClearFunction is its inverse. The IsUse helpers read the first row of
' BasicInfoData. IsUseShohizei also picks a target date, falling back to the month selector's end
' date. The ReBind methods rewrite codes and names in every single-entry row from the guide master
' tables, matching on internal IDs, and then accept the changes.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Message
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Common
Imports Jalnorex.Ixvorio.Framework.UI.Common
Imports Jalnorex.Ixvorio.Zai.Sw.UI.Common
Imports Zai.Sw.Data.SwPrintData
Imports Jalnorex.Ixvorio.Framework.LogicalBase
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Common
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data.Common
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Common
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports System.Drawing
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase
    Implements IMessageFilter

#Region "共通メソッド"
    ''' <summary>
    ''' Each case sets the caption first and then enables the key, so a key shown through here is
    ''' always active. An empty dispVal means "use the default". F1, F4, SF1, SF11 and SF12 have no
    ''' default, so with an empty dispVal they become enabled keys with a blank caption. Forms are
    ''' recognised by comparing a derived type's Name with FormID. For example, with FormID
    ''' "frmZaiSwFurikaeDenpyoInput" and dispVal "", F5 gets F5KeyDispDeleteFurikae. Any other form,
    ''' or a form whose FormID differs from its class name, gets the generic caption.
    ''' </summary>
    Protected Sub SetFunction(ByVal fType As FunctionType, Optional ByVal dispVal As String = "")
        Select Case fType
            Case FunctionType.F1Key
                Me.uclBaseFunction.F1KeyText = dispVal
                Me.uclBaseFunction.F1Enabled = True
            Case FunctionType.F2Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F2KeyText = F2KeyDisp
                Else
                    Me.uclBaseFunction.F2KeyText = dispVal
                End If
                Me.uclBaseFunction.F2Enabled = True
            Case FunctionType.F3Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F3KeyText = F3KeyDisp
                Else
                    Me.uclBaseFunction.F3KeyText = dispVal
                End If
                Me.uclBaseFunction.F3Enabled = True
            Case FunctionType.F4Key
                Me.uclBaseFunction.F4KeyText = dispVal
                Me.uclBaseFunction.F4Enabled = True
            Case FunctionType.F5Key
                If dispVal.Equals(String.Empty) Then
                    ' The transfer-slip form has its own delete caption. Every other form falls
                    ' back to F5KeyDispDelete.
                    If GetType(frmZaiSwFurikaeDenpyoInput).Name.Equals(Me.FormID) Then
                        Me.uclBaseFunction.F5KeyText = F5KeyDispDeleteFurikae
                    Else
                        Me.uclBaseFunction.F5KeyText = F5KeyDispDelete
                    End If
                Else
                    Me.uclBaseFunction.F5KeyText = dispVal
                End If
                Me.uclBaseFunction.F5Enabled = True
            Case FunctionType.F6Key
                If dispVal.Equals(String.Empty) Then
                    ' Three caption families apply: the transfer-slip form, the journal and ledger
                    ' forms together, and all remaining forms.
                    If GetType(frmZaiSwFurikaeDenpyoInput).Name.Equals(Me.FormID) Then
                        Me.uclBaseFunction.F6KeyText = F6KeyDispFurikae
                    ElseIf GetType(frmZaiSwNikkichoInput).Name.Equals(Me.FormID) _
                            OrElse GetType(frmZaiSwMotochoInput).Name.Equals(Me.FormID) Then
                        Me.uclBaseFunction.F6KeyText = F6KeyDispNikkichoMotocho
                    Else
                        Me.uclBaseFunction.F6KeyText = F6KeyDisp
                    End If
                Else
                    Me.uclBaseFunction.F6KeyText = dispVal
                End If
                Me.uclBaseFunction.F6Enabled = True
            Case FunctionType.F7Key
                ' The default caption is used only when MainInputKbn is set. With an empty dispVal
                ' and MainInputKbn off, F7 is still enabled but shows an empty caption.
                If dispVal.Equals(String.Empty) AndAlso Me.MainInputKbn Then
                    Me.uclBaseFunction.F7KeyText = F7KeyDisp
                Else
                    Me.uclBaseFunction.F7KeyText = dispVal
                End If
                Me.uclBaseFunction.F7Enabled = True
            Case FunctionType.F8Key
                ' While IsRenzokuSearch is set, the continuous-search caption overrides any
                ' dispVal passed in. F9, F11 and F12 follow the same rule.
                If Me.IsRenzokuSearch Then
                    Me.uclBaseFunction.F8KeyText = F8KeyDispRenzoku
                Else
                    If dispVal.Equals(String.Empty) Then
                        If GetType(frmZaiSwFurikaeDenpyoInput).Name.Equals(Me.FormID) Then
                            Me.uclBaseFunction.F8KeyText = F8KeyDispFurikae
                        Else
                            Me.uclBaseFunction.F8KeyText = F8KeyDisp
                        End If
                    Else
                        Me.uclBaseFunction.F8KeyText = dispVal
                    End If
                End If
                Me.uclBaseFunction.F8Enabled = True
            Case FunctionType.F9Key
                If Me.IsRenzokuSearch Then
                    Me.uclBaseFunction.F9KeyText = F9KeyDispRenzoku
                Else
                    If dispVal.Equals(String.Empty) Then
                        If GetType(frmZaiSwFurikaeDenpyoInput).Name.Equals(Me.FormID) Then
                            Me.uclBaseFunction.F9KeyText = F9KeyDispFurikae
                        Else
                            Me.uclBaseFunction.F9KeyText = F9KeyDisp
                        End If
                    Else
                        Me.uclBaseFunction.F9KeyText = dispVal
                    End If
                End If

                Me.uclBaseFunction.F9Enabled = True
            Case FunctionType.F10Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F10KeyText = F10KeyDispInput
                Else
                    Me.uclBaseFunction.F10KeyText = dispVal
                End If
                Me.uclBaseFunction.F10Enabled = True
            Case FunctionType.F11Key
                If Me.IsRenzokuSearch Then
                    Me.uclBaseFunction.F11KeyText = F11KeyDispRenzoku
                Else
                    If dispVal.Equals(String.Empty) Then
                        If GetType(frmZaiSwNikkichoInput).Name.Equals(Me.FormID) _
                                OrElse GetType(frmZaiSwMotochoInput).Name.Equals(Me.FormID) Then
                            ' The journal and ledger forms get a fixed literal caption here
                            ' instead of the F11KeyDisp constant.
                            Me.uclBaseFunction.F11KeyText = "ﾌﾟﾚﾋﾞｭｰ＆印刷"
                        Else
                            Me.uclBaseFunction.F11KeyText = F11KeyDisp
                        End If
                    Else
                        Me.uclBaseFunction.F11KeyText = dispVal
                    End If
                End If
                Me.uclBaseFunction.F11Enabled = True
            Case FunctionType.F12Key
                If Me.IsRenzokuSearch Then
                    Me.uclBaseFunction.F12KeyText = F12KeyDispRenzoku
                Else
                    Me.uclBaseFunction.F12KeyText = dispVal
                End If
                Me.uclBaseFunction.F12Enabled = True
            Case FunctionType.SF1Key
                Me.uclBaseFunction.SF1KeyText = dispVal
                Me.uclBaseFunction.SF1Enabled = True
            Case FunctionType.SF2Key
                ' Uses the same empty-means-default rule as the If blocks above, written as an
                ' inline If. SF3 and SF4 follow it too.
                Me.uclBaseFunction.SF2KeyText = If(dispVal = String.Empty, SF2KeyDisp, dispVal)
                Me.uclBaseFunction.SF2Enabled = True
            Case FunctionType.SF3Key
                Me.uclBaseFunction.SF3KeyText = If(dispVal = String.Empty, SF3KeyDisp, dispVal)
                Me.uclBaseFunction.SF3Enabled = True
            Case FunctionType.SF4Key
                Me.uclBaseFunction.SF4KeyText = If(dispVal = String.Empty, SF4KeyDisp, dispVal)
                Me.uclBaseFunction.SF4Enabled = True
            Case FunctionType.SF5Key
                ' For the journal and ledger forms, SF5 always shows SF5KeyDispNikkichoMotocho and
                ' ignores dispVal. The form check comes before the dispVal check.
                If GetType(frmZaiSwNikkichoInput).Name.Equals(Me.FormID) _
                        OrElse GetType(frmZaiSwMotochoInput).Name.Equals(Me.FormID) Then
                    Me.uclBaseFunction.SF5KeyText = SF5KeyDispNikkichoMotocho
                ElseIf dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF5KeyText = SF5KeyDispFixCopy
                Else
                    Me.uclBaseFunction.SF5KeyText = dispVal
                End If
                Me.uclBaseFunction.SF5Enabled = True
            Case FunctionType.SF6Key
                ' The default caption depends on FixKomokuKbn: the release caption appears while
                ' the items are fixed, and the fix caption appears otherwise. SetFunction must be
                ' called again after FixKomokuKbn changes to refresh the caption.
                If dispVal.Equals(String.Empty) Then
                    If Me.FixKomokuKbn Then
                        Me.uclBaseFunction.SF6KeyText = SF6KeyDispRelease
                        Me.uclBaseFunction.SF6Enabled = True
                    Else
                        Me.uclBaseFunction.SF6KeyText = SF6KeyDispFixKomoku
                        Me.uclBaseFunction.SF6Enabled = True
                    End If
                Else
                    Me.uclBaseFunction.SF6KeyText = dispVal
                    Me.uclBaseFunction.SF6Enabled = True
                End If
            Case FunctionType.SF7Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF7KeyText = SF7KeyDisp
                Else
                    Me.uclBaseFunction.SF7KeyText = dispVal
                End If
                Me.uclBaseFunction.SF7Enabled = True
            Case FunctionType.SF8Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF8KeyText = SF8KeyDisp
                Else
                    Me.uclBaseFunction.SF8KeyText = dispVal
                End If
                Me.uclBaseFunction.SF8Enabled = True
            Case FunctionType.SF9Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF9KeyText = SF9KeyDisp
                Else
                    Me.uclBaseFunction.SF9KeyText = dispVal
                End If
                Me.uclBaseFunction.SF9Enabled = True
            Case FunctionType.SF10Key
                If dispVal.Equals(String.Empty) Then
                    ' The default depends on the ZeinukiOmitZeiShiwakeKbn setting in the first
                    ' basic-info row, so that row must exist before this key is set.
                    Me.uclBaseFunction.SF10KeyText = If(Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn, SF10KeyDisp2, SF10KeyDisp)
                Else
                    Me.uclBaseFunction.SF10KeyText = dispVal
                End If
                Me.uclBaseFunction.SF10Enabled = True
            Case FunctionType.SF11Key
                Me.uclBaseFunction.SF11KeyText = dispVal
                Me.uclBaseFunction.SF11Enabled = True
            Case FunctionType.SF12Key
                Me.uclBaseFunction.SF12KeyText = dispVal
                Me.uclBaseFunction.SF12Enabled = True
        End Select
    End Sub

    Protected Sub SetFunctionF7Irowake()
        ' nullDate has no value, so IsUseShohizei works out its own target date from ValidDate or
        ' the month selector.
        Dim nullDate As Date?
        ''2021/09 消費税率一本化対応 start
        If (TypeOf Me Is frmZaiSwMotochoInput OrElse TypeOf Me Is frmZaiSwNikkichoInput) AndAlso IsUseShohizei(nullDate) Then
            ''2021/09 消費税率一本化対応 end
            SetFunction(FunctionType.F7Key, F7KeyDispIrowake)
        Else
            ' In every other case F7 is blanked and disabled, which also removes any caption left
            ' by an earlier SetFunction call.
            ClearFunction(FunctionType.F7Key)
        End If
    End Sub

    ''' <summary>
    ''' Sets the key's caption to String.Empty and disables it. Code that toggles a key's
    ''' availability pairs this with SetFunction for the same FunctionType.
    ''' </summary>
    Protected Sub ClearFunction(ByVal fType As FunctionType)
        Select Case fType
            Case FunctionType.F1Key
                Me.uclBaseFunction.F1KeyText = String.Empty
                Me.uclBaseFunction.F1Enabled = False
            Case FunctionType.F2Key
                Me.uclBaseFunction.F2KeyText = String.Empty
                Me.uclBaseFunction.F2Enabled = False
            Case FunctionType.F3Key
                Me.uclBaseFunction.F3KeyText = String.Empty
                Me.uclBaseFunction.F3Enabled = False
            Case FunctionType.F4Key
                Me.uclBaseFunction.F4KeyText = String.Empty
                Me.uclBaseFunction.F4Enabled = False
            Case FunctionType.F5Key
                Me.uclBaseFunction.F5KeyText = String.Empty
                Me.uclBaseFunction.F5Enabled = False
            Case FunctionType.F6Key
                Me.uclBaseFunction.F6KeyText = String.Empty
                Me.uclBaseFunction.F6Enabled = False
            Case FunctionType.F7Key
                Me.uclBaseFunction.F7KeyText = String.Empty
                Me.uclBaseFunction.F7Enabled = False
            Case FunctionType.F8Key
                Me.uclBaseFunction.F8KeyText = String.Empty
                Me.uclBaseFunction.F8Enabled = False
            Case FunctionType.F9Key
                Me.uclBaseFunction.F9KeyText = String.Empty
                Me.uclBaseFunction.F9Enabled = False
            Case FunctionType.F10Key
                Me.uclBaseFunction.F10KeyText = String.Empty
                Me.uclBaseFunction.F10Enabled = False
            Case FunctionType.F11Key
                Me.uclBaseFunction.F11KeyText = String.Empty
                Me.uclBaseFunction.F11Enabled = False
            Case FunctionType.F12Key
                Me.uclBaseFunction.F12KeyText = String.Empty
                Me.uclBaseFunction.F12Enabled = False
            Case FunctionType.SF1Key
                Me.uclBaseFunction.SF1KeyText = String.Empty
                Me.uclBaseFunction.SF1Enabled = False
            Case FunctionType.SF2Key
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
            Case FunctionType.SF3Key
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False
            Case FunctionType.SF4Key
                Me.uclBaseFunction.SF4KeyText = String.Empty
                Me.uclBaseFunction.SF4Enabled = False
            Case FunctionType.SF5Key
                Me.uclBaseFunction.SF5KeyText = String.Empty
                Me.uclBaseFunction.SF5Enabled = False
            Case FunctionType.SF6Key
                Me.uclBaseFunction.SF6KeyText = String.Empty
                Me.uclBaseFunction.SF6Enabled = False
            Case FunctionType.SF7Key
                Me.uclBaseFunction.SF7KeyText = String.Empty
                Me.uclBaseFunction.SF7Enabled = False
            Case FunctionType.SF8Key
                Me.uclBaseFunction.SF8KeyText = String.Empty
                Me.uclBaseFunction.SF8Enabled = False
            Case FunctionType.SF9Key
                Me.uclBaseFunction.SF9KeyText = String.Empty
                Me.uclBaseFunction.SF9Enabled = False
            Case FunctionType.SF10Key
                Me.uclBaseFunction.SF10KeyText = String.Empty
                Me.uclBaseFunction.SF10Enabled = False
            Case FunctionType.SF11Key
                Me.uclBaseFunction.SF11KeyText = String.Empty
                Me.uclBaseFunction.SF11Enabled = False
            Case FunctionType.SF12Key
                Me.uclBaseFunction.SF12KeyText = String.Empty
                Me.uclBaseFunction.SF12Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' 月次セレクタから日付範囲(開始日付)を算出する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetGetsujiSelectorFromDate() As Date
        ' The current term (KESSAN_1KI, the value of Toki and TOUKI, so the TOUKI branch is not
        ' reached) maps to 1: the current year's months. Any other period kind passes -1, the
        ' months after the year. GetGetsujiSelectorToDate uses the same mapping, so keep the two alike.
        Dim duruiKbn As Integer = -1
        Select Case KiKbn
            Case ZaiFwConst.KiKbn.KESSAN_1KI
                duruiKbn = 1    '月累
            Case ZaiFwConst.KiKbn.TOUKI
                duruiKbn = 0    '月計
        End Select

        ' The period kind chosen above, the selector's FromTsuki month and ShiwakeInputStartMonth
        ' are passed to the gateway, which converts the month into a date. Together with
        ' GetGetsujiSelectorToDate, this gives the range shown by the month selector.
        Return TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, duruiKbn, FromTsuki, ShiwakeInputStartMonth)
    End Function

    ''' <summary>
    ''' 月次セレクタから日付範囲(終了日付)を算出する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetGetsujiSelectorToDate() As Date
        Dim duruiKbn As Integer = -1
        Select Case KiKbn
            Case ZaiFwConst.KiKbn.KESSAN_1KI
                duruiKbn = 1    '月累
            Case ZaiFwConst.KiKbn.TOUKI
                duruiKbn = 0    '月計
        End Select

        ' Differs from the start-date method only in passing ToTsuki and calling the gateway's
        ' end-date conversion. IsUseShohizei uses this as its target date when the month selector
        ' is visible.
        Return TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, duruiKbn, ToTsuki, ShiwakeInputStartMonth)
    End Function

    Protected Function IsUseBumon() As Boolean
        ' Reads the flag from row 0 of M_ZaiBasicInfo. An empty basic-info table makes the indexer
        ' throw, so basic info must be loaded before this is called. IsUseProject has the same
        ' requirement.
        Return Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
    End Function

    Protected Function IsUseProject() As Boolean
        Return Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn
    End Function

    ''' <summary>
    ''' Returns True when the tax setting for the target date is not tax-exempt. The target date is
    ''' chosen only when the caller passes none, in this order: ValidDate, then the month selector's
    ''' end date, then the tax-rate valid date for the current term.
    ''' </summary>
    Protected Function IsUseShohizei(Optional ByVal targetDate As Date? = Nothing) As Boolean
        ''2021/09 消費税率一本化対応 start
        If Not targetDate.HasValue Then
            ' A ValidDate of 1900-01-01 is treated as "no valid date set", so the date must be
            ' derived some other way.
            If (Me.ValidDate = New Date(1900, 1, 1)) Then
                ' A visible month selector means the screen is working on a chosen month range, so
                ' the end of that range decides whether tax applies.
                If Me.GetsujiSelector1.Visible Then
                    targetDate = Me.GetGetsujiSelectorToDate
                Else
                    ' Without the month selector, the tax-rate valid date for the current term
                    ' (TOUKI) is used.
                    targetDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.TOUKI)
                End If
            Else
                targetDate = Me.ValidDate
            End If
        End If
        ''2021/09 消費税率一本化対応 end

        ''2021/09 消費税率一本化対応 start 共通化
        Dim shohizeiSetting As ZaiShohizeiSetting.ShohizeiInfo = Me.ShohizeiSetting.GetShohizeiSetting(targetDate)
        ' Only the exemption flag is consulted. Any non-exempt setting counts as using consumption
        ' tax.
        Return Not (shohizeiSetting.IsMenzei)
        ''2021/09 消費税率一本化対応 end
    End Function

    Protected Function IsUseShiwakeJisho() As Boolean
        ' Both conditions must hold: the journal dictionary setting in the first basic-info row,
        ' and an input area in Add or Insert mode. Any other mode returns False even when the
        ' setting is on.
        If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn Then
            If Me.CurrentInputAreaMode = InputAreaMode.Add _
                    OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' 引数で渡されたUIKanriIDから、対象の伝票行indexを返却する
    ''' </summary>
    ''' <param name="targetTanitsuUIKanriID">指定されたUIKanriID</param>
    ''' <returns>指定されたUIKanriIDをもつ伝票行名のindex</returns>
    ''' <remarks></remarks>
    Protected Function GetTannitsuDenpyoIndex(ByVal targetTanitsuUIKanriID As Integer) As Integer
        ' This is a linear scan in table order, and the first matching row wins. For example, with
        ' TanitsuUIKanriIDs 5, 8, 8 and a target of 8, the result is 1.
        For i As Integer = 0 To Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Count - 1
            If targetTanitsuUIKanriID.Equals(Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo(i).TanitsuUIKanriID) Then
                Return i
            End If
        Next
        ' -1 means no row carries that ID. Callers must check for it before using the value as a
        ' row index.
        Return -1
    End Function

    ''' <summary>
    ''' 入力コントロールの背景色を再設定するメソッド
    ''' 他に方法が思い浮かばなかったので力技で
    ''' </summary>
    Protected Sub SetActiveControlBackColor()

        ' Only the control that currently has focus is recoloured. Numeric editors take their own
        ' FocusBackColor, while the editor types below take the form's FocusBackColor. An active
        ' control of any type not listed keeps its colour.
        If TypeOf Me.ActiveControl Is JalnorexNumericEditor Then
            Dim numericEditor As JalnorexNumericEditor = DirectCast(Me.ActiveControl, JalnorexNumericEditor)
            numericEditor.BackColor = numericEditor.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwKamokuIDTextEditor Then
            Dim kamokuTextEditor As ZaiFwSwKamokuIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwKamokuIDTextEditor)
            kamokuTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwHojoIDTextEditor Then
            Dim hojoTextEditor As ZaiFwSwHojoIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwHojoIDTextEditor)
            hojoTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwBumonIDTextEditor Then
            Dim bumonTextEditor As ZaiFwSwBumonIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwBumonIDTextEditor)
            bumonTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwInputKbnTextEditor Then
            Dim inputKbnTextEditor As ZaiFwSwInputKbnTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwInputKbnTextEditor)
            inputKbnTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwZeiRitsuKbnTextEditor Then
            Dim zeiritsuKbnTextEditor As ZaiFwSwZeiRitsuKbnTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwZeiRitsuKbnTextEditor)
            zeiritsuKbnTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwKazeiKbnTextEditor Then
            Dim kazeiKbnTextEditor As ZaiFwSwKazeiKbnTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwKazeiKbnTextEditor)
            kazeiKbnTextEditor.BackColor = Me.FocusBackColor

            'Add 2013/05/13 金額集計対応追加
        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwSeikyuKbnTextEditor Then
            Dim seikyuKbnTextEditor As ZaiFwSwSeikyuKbnTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwSeikyuKbnTextEditor)
            seikyuKbnTextEditor.BackColor = Me.FocusBackColor
            'End Add 2013/05/13 金額集計対応追加

        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
            Dim tekiyoTextEditor As ZaiFwSwTekiyoTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwTekiyoTextEditor)
            tekiyoTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
            Dim tekiyoTextEditor As ZaiFwSwTekiyoTextEditor = DirectCast(Me.ActiveControl, ZaiFwSwTekiyoTextEditor)
            tekiyoTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwKakuninMarkComboEditor Then
            Dim kakuninTextEditor As ZaiFwKakuninMarkComboEditor = DirectCast(Me.ActiveControl, ZaiFwKakuninMarkComboEditor)
            kakuninTextEditor.BackColor = Me.FocusBackColor
        ElseIf TypeOf Me.ActiveControl Is ZaiFwClipNoteButton Then
            Dim editor As ZaiFwClipNoteButton = DirectCast(Me.ActiveControl, ZaiFwClipNoteButton)
            editor.BackColor = Me.FocusBackColor
        End If

    End Sub

    ''' <summary>
    ''' 科目ガイド情報をコピーしている場合、情報を上書きする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ReBindKamokuInfo()

        ' Rows are matched on JimushoID, NaibuID and the internal account ID. Each row's debit and
        ' credit code and display name are replaced with the guide's current values.
        Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        With Me.KamokuGuide.GuideData.M_ZaiKanjoKamoku
            For Each shiwakeInterfaceRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo
                '借方科目情報
                kanjoKamokuRow = .FindByJimushoIDNaibuIDKamokuNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KariKamokuNaibuID)
                ' When the account is no longer in the guide table, the code and name are set to
                ' null instead of keeping stale text.
                If Not kanjoKamokuRow Is Nothing Then
                    shiwakeInterfaceRow.KariKamokuCode = kanjoKamokuRow.KamokuCode
                    shiwakeInterfaceRow.KariKamokuName = kanjoKamokuRow.HyojiName
                Else
                    shiwakeInterfaceRow.SetKariKamokuCodeNull()
                    shiwakeInterfaceRow.SetKariKamokuNameNull()
                End If
                '貸方科目情報
                kanjoKamokuRow = .FindByJimushoIDNaibuIDKamokuNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KashiKamokuNaibuID)
                If Not kanjoKamokuRow Is Nothing Then
                    shiwakeInterfaceRow.KashiKamokuCode = kanjoKamokuRow.KamokuCode
                    shiwakeInterfaceRow.KashiKamokuName = kanjoKamokuRow.HyojiName
                Else
                    shiwakeInterfaceRow.SetKashiKamokuCodeNull()
                    shiwakeInterfaceRow.SetKashiKamokuNameNull()
                End If
            Next
        End With

        ' AcceptChanges marks every row of the table Unchanged. The display refresh above is
        ' therefore not reported as a user edit, but any edits still pending in the table are
        ' committed at the same time.
        Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 補助情報 情報を上書きする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ReBindHojoInfo()

        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kanjoKamokuMDT As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable
        Dim hojoKamokuMDT As ZaiHojoKamokuData.M_ZaiHojoKamokuDataTable
        ' The With target and kanjoKamokuMDT refer to the same account table. The debit lookup
        ' goes through the With block and the credit lookup goes through the variable.
        With Me.KamokuGuide.GuideData.M_ZaiKanjoKamoku
            kanjoKamokuMDT = Me.KamokuGuide.GuideData.M_ZaiKanjoKamoku
            hojoKamokuMDT = Me.HojoGuide.GuideData.M_ZaiHojoKamoku
            For Each shiwakeInterfaceRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo
                '借方補助情報
                If Not shiwakeInterfaceRow.IsKariHojoNaibuIDNull Then
                    kanjoKamokuRow = .FindByJimushoIDNaibuIDKamokuNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KariKamokuNaibuID)
                    ' A sub-account is resolved only when its account exists and has sub-account
                    ' use (HojoShiyoKbn) switched on. Otherwise the sub-account code and name are
                    ' cleared, even though the sub-account ID itself stays set.
                    If Not kanjoKamokuRow Is Nothing AndAlso kanjoKamokuRow.HojoShiyoKbn Then
                        ' Sub-accounts are keyed by account as well as by their own ID, so the
                        ' debit account's internal ID is part of the lookup.
                        hojoKamokuRow = hojoKamokuMDT.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KariKamokuNaibuID, shiwakeInterfaceRow.KariHojoNaibuID)
                        If Not hojoKamokuRow Is Nothing Then
                            shiwakeInterfaceRow.KariHojoCode = hojoKamokuRow.HojoCode
                            shiwakeInterfaceRow.KariHojoName = hojoKamokuRow.HyojiName
                        Else
                            shiwakeInterfaceRow.SetKariHojoCodeNull()
                            shiwakeInterfaceRow.SetKariHojoNameNull()
                        End If
                    Else
                        shiwakeInterfaceRow.SetKariHojoCodeNull()
                        shiwakeInterfaceRow.SetKariHojoNameNull()
                    End If

                End If

                '貸方補助情報
                If Not shiwakeInterfaceRow.IsKashiHojoNaibuIDNull Then
                    kanjoKamokuRow = kanjoKamokuMDT.FindByJimushoIDNaibuIDKamokuNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KashiKamokuNaibuID)
                    If Not kanjoKamokuRow Is Nothing AndAlso kanjoKamokuRow.HojoShiyoKbn Then
                        hojoKamokuRow = hojoKamokuMDT.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KashiKamokuNaibuID, shiwakeInterfaceRow.KashiHojoNaibuID)
                        If Not hojoKamokuRow Is Nothing Then
                            shiwakeInterfaceRow.KashiHojoCode = hojoKamokuRow.HojoCode
                            shiwakeInterfaceRow.KashiHojoName = hojoKamokuRow.HyojiName
                        Else
                            shiwakeInterfaceRow.SetKashiHojoCodeNull()
                            shiwakeInterfaceRow.SetKashiHojoNameNull()
                        End If
                    Else
                        shiwakeInterfaceRow.SetKashiHojoCodeNull()
                        shiwakeInterfaceRow.SetKashiHojoNameNull()
                    End If
                End If
            Next
        End With

        ' Accepting changes here has the same effect as in ReBindKamokuInfo: the refreshed codes
        ' do not count as pending edits.
        Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 部門情報 情報を上書きする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ReBindBumonInfo()

        ' Only the department code is refreshed. Department names in the rows are not touched by
        ' this method.
        Dim kazokuBumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        With Me.BumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo
            For Each shiwakeInterfaceRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo
                '借方部門情報
                kazokuBumonInfoRow = .FindByJimushoIDNaibuIDBumonNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KariBumonNaibuID)
                If Not kazokuBumonInfoRow Is Nothing Then
                    shiwakeInterfaceRow.KariBumonCode = kazokuBumonInfoRow.BumonCode
                Else
                    shiwakeInterfaceRow.SetKariBumonCodeNull()
                End If
                '貸方部門情報
                kazokuBumonInfoRow = .FindByJimushoIDNaibuIDBumonNaibuID(shiwakeInterfaceRow.JimushoID, shiwakeInterfaceRow.NaibuID, shiwakeInterfaceRow.KashiBumonNaibuID)
                If Not kazokuBumonInfoRow Is Nothing Then
                    shiwakeInterfaceRow.KashiBumonCode = kazokuBumonInfoRow.BumonCode
                Else
                    shiwakeInterfaceRow.SetKashiBumonCodeNull()
                End If
            Next
        End With

        ' Commits the refreshed department codes so they are not reported as pending row changes.
        Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
    End Sub

#End Region

End Class
