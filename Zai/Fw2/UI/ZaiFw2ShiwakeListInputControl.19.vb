' Sets up invoice-era purchase-credit codes (SeikyuKbn) and the consumption-tax cells for each
' debit (Kari) and credit (Kashi) side of a journal row in the dgdShiwakeDenpyo grid.
' UpdateSeikyuKbnData fills seikyuKbnData and the seikyuKbnList lookup for one slip date and
' caches them, and SetInvoiceTokurei and KingakuAreaControl read both. KingakuAreaControl sets the
' enabled, result and colour state of the Shohizeigaku and ZeinukiKingaku cells from the resolved
' codes and input kinds, then calls CalcShohizeigaku with those codes so they are not resolved
' again. The Call* helpers hand the control's master data (KamokuData, HojoData, BasicInfoData and
' so on) to tax-logic gateway objects. Methods that change cells switch grid Redraw off and
' restore it in Finally.
Option Explicit On

Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region " Member Attributes "

    '　控除対象外消費税額対象課税区分

#End Region

#Region " Member Attributes "

#End Region


    ''' <summary>
    ''' Changes row in place to match the slip date against the InvoiceKeikasochiFrom/To window. On
    ''' or after From, it acts only when the row has a non-empty InvoiceStatus. Before From, it
    ''' resets codes that the given seikyuData does not offer. Both KazeiKbn lookups use the current
    ''' JimushoID and Komonsaki NaibuID.
    ''' </summary>
    Public Sub SetInvoiceShiireKojoSeikyuKbn(ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow,
                                             denpyoDate As Date,
                                             seikyuData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData))
        ' When InvoiceStatus is empty and the date is on or after From, neither branch runs and
        ' the row is left unchanged.
        If row.InvoiceStatus <> String.Empty AndAlso denpyoDate >= Me.InvoiceKeikasochiFrom Then
            Dim kariKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                   UserContext.Komonsaki.NaibuID,
                                                                                                                                   row.KariKazeiKbn)
            Dim kashiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                    UserContext.Komonsaki.NaibuID,
                                                                                                                                    row.KashiKazeiKbn)
            ' Continues only when both tax-class rows exist, at least one of them allows a seikyu
            ' code, and the invoice number is blank or the status is anything but "00".
            If kariKazeiKbnRow IsNot Nothing AndAlso kashiKazeiKbnRow IsNot Nothing AndAlso
                    (kariKazeiKbnRow.SeikyuYukoKbn OrElse kashiKazeiKbnRow.SeikyuYukoKbn) AndAlso
                    (Trim(row.InvoiceNumber) = String.Empty OrElse row.InvoiceStatus <> "00") Then
                ' Inside the window, sides still on code "1" move to the transitional code. After
                ' To, sides whose code is not offered fall back to "2".
                If denpyoDate <= Me.InvoiceKeikasochiTo Then
                    ' Takes the first entry that IsKeikasochiSeikyuKbn accepts. When there is
                    ' none, both sides are left as they are.
                    Dim keikasochiSeikyu As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(AddressOf IsKeikasochiSeikyuKbn)
                    If keikasochiSeikyu IsNot Nothing Then
                        If kariKazeiKbnRow.SeikyuYukoKbn AndAlso row.KariSeikyuKbn = "1" Then
                            row.KariSeikyuKbn = keikasochiSeikyu.SeikyuKbn
                        End If
                        If kashiKazeiKbnRow.SeikyuYukoKbn AndAlso row.KashiSeikyuKbn = "1" Then
                            row.KashiSeikyuKbn = keikasochiSeikyu.SeikyuKbn
                        End If
                    End If
                Else
                    ' The codes are copied to locals before the lookups, so both searches use the
                    ' values the row held on entry.
                    Dim kariSeikyuKbn As String = row.KariSeikyuKbn
                    Dim kashiSeikyuKbn As String = row.KashiSeikyuKbn
                    Dim kariSeikyu As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(s) s.SeikyuKbn = kariSeikyuKbn)
                    Dim kashiSeikyu As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(s) s.SeikyuKbn = kashiSeikyuKbn)
                    ' For example, a Kari side with a seikyu-enabled class and code "5" that is
                    ' missing from seikyuData gets InputKbn "0", ZeiritsuKbn "0", KazeiKbn 0 and
                    ' SeikyuKbn "2". Code "2" is never reset here.
                    If kariKazeiKbnRow.SeikyuYukoKbn AndAlso row.KariSeikyuKbn <> "2" AndAlso kariSeikyu Is Nothing Then
                        row.KariInputKbn = "0"
                        row.KariZeiritsuKbn = "0"
                        row.KariKazeiKbn = 0
                        row.KariSeikyuKbn = "2"
                    End If
                    ' Same reset as the Kari side, tested on its own, so either side or both may
                    ' change.
                    If kashiKazeiKbnRow.SeikyuYukoKbn AndAlso row.KashiSeikyuKbn <> "2" AndAlso kashiSeikyu Is Nothing Then
                        row.KashiInputKbn = "0"
                        row.KashiZeiritsuKbn = "0"
                        row.KashiKazeiKbn = 0
                        row.KashiSeikyuKbn = "2"
                    End If
                End If
            End If
        ElseIf denpyoDate < Me.InvoiceKeikasochiFrom Then
            ' An empty code, or one that seikyuData does offer, is left alone.
            If row.KariSeikyuKbn <> String.Empty Then
                Dim kariSeikyuKbn As String = row.KariSeikyuKbn
                Dim kariSeikyu As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(s) s.SeikyuKbn = kariSeikyuKbn)
                If kariSeikyu Is Nothing Then
                    Dim kariKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                           UserContext.Komonsaki.NaibuID,
                                                                                                                                           row.KariKazeiKbn)
                    ' When the tax class no longer exists, the class is nulled and the code
                    ' cleared together, so no code is left on a missing class.
                    If kariKazeiKbnRow Is Nothing Then
                        row.SetKariKazeiKbnNull()
                        row.KariSeikyuKbn = String.Empty
                    ElseIf kariKazeiKbnRow IsNot Nothing AndAlso kariKazeiKbnRow.SeikyuYukoKbn AndAlso kariSeikyuKbn > "2" AndAlso kariSeikyuKbn <> "9" Then
                        row.KariSeikyuKbn = "1"
                    End If
                End If
            End If
            ' Mirrors the Kari handling for the credit side, independently.
            If row.KashiSeikyuKbn <> String.Empty Then
                Dim kashiSeikyuKbn As String = row.KashiSeikyuKbn
                Dim kashiSeikyu As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(s) s.SeikyuKbn = kashiSeikyuKbn)
                If kashiSeikyu Is Nothing Then
                    Dim kashiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                            UserContext.Komonsaki.NaibuID,
                                                                                                                                            row.KashiKazeiKbn)
                    If kashiKazeiKbnRow Is Nothing Then
                        row.SetKashiKazeiKbnNull()
                        row.KashiSeikyuKbn = String.Empty
                    ElseIf kashiKazeiKbnRow IsNot Nothing AndAlso kashiKazeiKbnRow.SeikyuYukoKbn AndAlso kashiSeikyuKbn > "2" AndAlso kashiSeikyuKbn <> "9" Then
                        row.KashiSeikyuKbn = "1"
                    End If
                End If
            End If
            ' TokureiName is nulled for every row dated before From, even when no code changed.
            row.SetTokureiNameNull()
        End If
    End Sub

    ''' <summary>
    ''' Builds the rate list for the first slip row's date, then asks the gateway for default tax
    ''' settings from prmShiwakeShohizeiKbnDefault and the control's master data. It needs at least
    ''' one row in M_ZaiShiwakeDenpyo and in M_ZaiBasicInfo.
    ''' </summary>
    Private Function CallShohizeiKbnDefault(mode As ShohizeiKbnDefaultMode, dsShiwake As ZaiShiwakeDenpyoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' UseBeforeTermNewTax from the first basic-info row decides which rates GetZeiritsuList
        ' returns for that date.
        Dim zeirituList() As ZaiFwZeiritsuListData = (New ZaiFwShohizeiKbnLogicGW).GetZeiritsuList(UserContext, _
             Me.ZeiritsuData, Me.BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, _
             dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate)

        Return (New ZaiFw2ShohizeiKbnLogicGW).GetShiwakeShohizeiKbnDefaultDBLess2(UserContext, _
           Me.prmShiwakeShohizeiKbnDefault, _
            Me.m_KariukeShohizeiNaibuID, Me.m_KaribaraiShohizeiNaibuID, _
            Me.m_YosoShikibetsuShohizeiKbn, Me.KamokuData, Me.HojoData, _
            Me.BumonData, Me.KomonsakiEarlyShohizeiData, _
            zeirituList)

    End Function

    ''' <summary>
    ''' Returns the gateway's integer result for prmShiwakeKazeiKbnError. isAllCheck is passed
    ''' through, and it defaults to False.
    ''' </summary>
    Private Function CallKazeiKbnErrCheckLogic(ByVal dsShiwake As ZaiShiwakeDenpyoData, Optional ByVal isAllCheck As Boolean = False) As Integer
        Return (New ZaiFw2ShohizeiKbnLogicGW).IsShiwakeKazeiKbnErrorDBLess2(UserContext, _
                  prmShiwakeKazeiKbnError, _
                  m_KariukeShohizeiNaibuID, m_KaribaraiShohizeiNaibuID, _
                  m_YosoShikibetsuShohizeiKbn, _
                  Me.KamokuData, Me.HojoData, Me.dmmyKomonsakiInfo, Me.dmmyEarlyShohizei, Me.BasicInfoData, Nothing, isAllCheck)
    End Function

    ''' <summary>
    ''' 課税区分別消費税区分設定ロジック実行
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CallKazeiKbnBetsuShohizeiKbnDefault(denpyoDate As Date, kamokuNaibuID As Integer, inputKbn As String, zeiritsuKbn As String, kazeiKbn As Integer, seikyuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        ' kazeiKbnbetsuDefaultData is a shared field that is overwritten on each call, so every
        ' input of the request is set here before the gateway reads it.
        Me.kazeiKbnbetsuDefaultData.InputKbn = inputKbn
        Me.kazeiKbnbetsuDefaultData.ZeiritsuKbn = zeiritsuKbn
        Me.kazeiKbnbetsuDefaultData.KazeiKbn = kazeiKbn
        Me.kazeiKbnbetsuDefaultData.SeikyuKbn = seikyuKbn

        ' A slip dated later than the client's ToJigyoNendo gets Kako. A slip dated on or before
        ' it gets GenKi.
        Me.kazeiKbnbetsuDefaultData.KiKbn = If(UserContext.Komonsaki.ToJigyoNendo < denpyoDate,
                                               ZaiFwConst.KiKbn.Kako,
                                               ZaiFwConst.KiKbn.GenKi)

        ' An account not found in KamokuData sends String.Empty as the YosoKbn argument instead of
        ' failing.
        Dim kamokuInfo = Me.KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID,
                                                                                            UserContext.Komonsaki.NaibuID,
                                                                                            kamokuNaibuID)
        Return (New ZaiFw2ShohizeiKbnLogicGW).GetKazeiKbnbetsuShohizeiKbnDefault(UserContext, Me.kazeiKbnbetsuDefaultData,
                                                                                 denpyoDate, Me.KomonsakiData,
                                                                                 Me.KomonsakiEarlyShohizeiData,
                                                                                 Me.BasicInfoData,
                                                                                 If(kamokuInfo Is Nothing,
                                                                                    String.Empty,
                                                                                    kamokuInfo.YosoKbn))
    End Function

    ''' <summary>
    ''' Caches the seikyu codes valid on one date. It refetches only when the date differs from the
    ''' cached _ValidDate or nothing has been loaded yet.
    ''' </summary>
    Private Sub UpdateSeikyuKbnData(ValidDate As Date)
        If _ValidDate <> ValidDate OrElse seikyuKbnData Is Nothing Then
            _ValidDate = ValidDate

            ' The fetch uses the UseKeikasochiOutSide and UseKeikasochiKimatsu flags from the
            ' first basic-info row.
            seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext, ValidDate,
                                                          BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                                          BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
            ' seikyuKbnList is rebuilt from scratch and keyed by SeikyuKbn, so TryGetValue lookups
            ' elsewhere match seikyuKbnData.
            seikyuKbnList.Clear()
            For Each rowSeikyu In seikyuKbnData
                seikyuKbnList.Add(rowSeikyu.SeikyuKbn, rowSeikyu)
            Next
        End If
    End Sub

    ''' <summary>
    ''' A non-default date is returned unchanged. A default (Nothing) date is replaced by the active
    ''' grid row's DenpyoDate, or by yokkiToDate when there is no active row, no parsable date, or
    ''' the converted date is itself the default.
    ''' </summary>
    Public Function GetValidDate(validDate As Date) As Date
        If validDate.Equals(Nothing) Then
            If (Me.dgdShiwakeDenpyo.ActiveMRowIndex <> -1 _
                   AndAlso
                   IsDate(Me.dgdShiwakeDenpyo.Item(Me.dgdShiwakeDenpyo.ActiveMRowIndex, "DenpyoDate").Value)) Then

                validDate = CType(Me.dgdShiwakeDenpyo.Item(Me.dgdShiwakeDenpyo.ActiveMRowIndex, "DenpyoDate").Value,
                                  Date)
                If validDate = Nothing Then
                    validDate = yokkiToDate
                End If
            Else
                validDate = yokkiToDate
            End If
        End If
        Return validDate
    End Function

    ''' <summary>
    ''' Stamps value into TokureiName when either side of the row is on, or has just been switched
    ''' to, the special-case seikyu code.
    ''' </summary>
    Public Sub SetInvoiceTokurei(value As String, mRowIndex As Integer)
        ' The original Redraw state is saved so that Finally turns drawing back on only if it was
        ' on before, which leaves nested callers' suspension in place.
        Dim Redraw As Boolean = Me.dgdShiwakeDenpyo.Redraw
        Try
            If Redraw Then
                Me.dgdShiwakeDenpyo.Redraw = False
            End If

            Dim kariKazeiKbnRow, kashiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow
            Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(mRowIndex)
            kariKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                          UserContext.Komonsaki.NaibuID,
                                                                                          row.KariKazeiKbn)
            kashiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                           UserContext.Komonsaki.NaibuID,
                                                                                           row.KashiKazeiKbn)
            ' Rows where neither tax class allows a seikyu code are left untouched, and their
            ' TokureiName is not set.
            If (kariKazeiKbnRow IsNot Nothing AndAlso kariKazeiKbnRow.SeikyuYukoKbn) OrElse
                    (kashiKazeiKbnRow IsNot Nothing AndAlso kashiKazeiKbnRow.SeikyuYukoKbn) Then
                Dim isTokurei As Boolean = False
                ' A row with no slip date uses yokkiToDate, so the code cache is always loaded for
                ' some date.
                Me.UpdateSeikyuKbnData(If(row.DenpyoDate = Nothing, yokkiToDate, row.DenpyoDate))

                Dim kariSeikyu, kashiSeikyu, tokureiSeikyu As ZaiFwSeikyuKbnData
                Dim seikyu As ZaiFwSeikyuKbnData = Nothing
                ' An unknown code resolves to a blank ZaiFwSeikyuKbnData, so the ControlKbn checks
                ' below never read from a missing object.
                kariSeikyu = If(Me.seikyuKbnList.TryGetValue(row.KariSeikyuKbn, seikyu), seikyu, New ZaiFwSeikyuKbnData)
                kashiSeikyu = If(Me.seikyuKbnList.TryGetValue(row.KashiSeikyuKbn, seikyu), seikyu, New ZaiFwSeikyuKbnData)
                ' When no code passes IsTokureiSeikyuKbn for this date, nothing changes and
                ' TokureiName is not set.
                tokureiSeikyu = Me.seikyuKbnData.FirstOrDefault(AddressOf IsTokureiSeikyuKbn)

                If tokureiSeikyu IsNot Nothing Then
                    ' A side already at ControlKbn "1" counts as special-case, so only the name is
                    ' set and neither code changes.
                    If kariSeikyu.ControlKbn = "1" OrElse kashiSeikyu.ControlKbn = "1" Then
                        isTokurei = True
                    Else
                        ' Only a seikyu-enabled side whose current code has ControlKbn "0" is
                        ' switched. For example, with Kari at "0" and Kashi at "2", only Kari
                        ' changes, and the name is still set.
                        If kariKazeiKbnRow IsNot Nothing AndAlso kariKazeiKbnRow.SeikyuYukoKbn AndAlso kariSeikyu.ControlKbn = "0" Then
                            row.KariSeikyuKbn = tokureiSeikyu.SeikyuKbn
                            ' SetMRowValue runs after each switch, so it is called twice when both
                            ' sides change.
                            Me.SetMRowValue(mRowIndex, False, True)
                            isTokurei = True
                        End If
                        If kashiKazeiKbnRow IsNot Nothing AndAlso kashiKazeiKbnRow.SeikyuYukoKbn AndAlso kashiSeikyu.ControlKbn = "0" Then
                            row.KashiSeikyuKbn = tokureiSeikyu.SeikyuKbn
                            Me.SetMRowValue(mRowIndex, False, True)
                            isTokurei = True
                        End If
                    End If
                End If

                If isTokurei Then
                    row.TokureiName = value
                End If
            End If
        Finally
            If Redraw Then
                Me.dgdShiwakeDenpyo.Redraw = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Colours a cell by ControlKbn: "1", "2" and "3" each get a fixed colour. Any other value
    ''' assigns an empty Color.
    ''' </summary>
    Private Sub SetSeikyuKbnBackColor(targerCell As MCell, controlKbn As String)
        Dim seikyuColor As Color = Nothing
        If controlKbn = "1" Then
            seikyuColor = Color.FromArgb(&HFFFFFF00)
        ElseIf controlKbn = "2" Then
            seikyuColor = Color.FromArgb(&HFFFF8C00)
        ElseIf controlKbn = "3" Then
            seikyuColor = Color.FromArgb(&HFF9ACD32)
        End If
        targerCell.BackColor = seikyuColor
    End Sub

    ''' <summary>
    ''' row may be Nothing and is then read from mRowIndex. Callers that already resolved the codes
    ''' can pass kariSeikyu and kashiSeikyu and set isStopSeikyuUpdate to skip the cache refresh.
    ''' </summary>
    Public Sub KingakuAreaControl(mRowIndex As Integer, row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow,
                                    Optional isCalc As Boolean = True,
                                    Optional isStopSeikyuUpdate As Boolean = False,
                                    Optional kariSeikyu As ZaiFwSeikyuKbnData = Nothing, Optional kashiSeikyu As ZaiFwSeikyuKbnData = Nothing)
        Dim defaultBackColor As Color = Nothing
        If row Is Nothing Then
            row = Me.GetDataRow(mRowIndex)
        End If

        ' After one refresh the flag is forced True, so CalcShohizeigaku below does not reload the
        ' codes.
        If Not isStopSeikyuUpdate Then
            Me.UpdateSeikyuKbnData(If(row.DenpyoDate = Nothing, yokkiToDate, row.DenpyoDate))
            isStopSeikyuUpdate = True
        End If

        Dim seikyu As ZaiFwSeikyuKbnData = Nothing
        If kariSeikyu Is Nothing Then
            kariSeikyu = If(Me.seikyuKbnList.TryGetValue(row.KariSeikyuKbn, seikyu), seikyu, New ZaiFwSeikyuKbnData)
        End If
        If kashiSeikyu Is Nothing Then
            kashiSeikyu = If(Me.seikyuKbnList.TryGetValue(row.KashiSeikyuKbn, seikyu), seikyu, New ZaiFwSeikyuKbnData)
        End If

        Dim isAllTokurei As Boolean = False
        ' Either side at ControlKbn "1" keeps TokureiName through every branch below.
        If kariSeikyu.ControlKbn = "1" OrElse
                kashiSeikyu.ControlKbn = "1" Then
            isAllTokurei = True
        End If

        ' Either side at ControlKbn "2" selects the branch that lets the tax amount and the
        ' pre-tax amount both be entered.
        Dim isAllZeigaku As Boolean = False
        If kariSeikyu.ControlKbn = "2" OrElse
                kashiSeikyu.ControlKbn = "2" Then
            isAllZeigaku = True
        End If

        Dim isZeinuki As Boolean = False
        ' Tax-exclusive input ("2") on either side takes precedence. For example, Kari "2" with
        ' Kashi "1" gives isZeinuki True and isZeiKomi False, because the tax-inclusive check runs
        ' only when isZeinuki is False.
        If row.KariInputKbn.Equals("2") OrElse
                row.KashiInputKbn.Equals("2") Then
            isZeinuki = True
        End If

        Dim isZeiKomi As Boolean = False
        If Not isZeinuki Then
            If row.KariInputKbn.Equals("1") OrElse
                    row.KashiInputKbn.Equals("1") Then
                isZeiKomi = True
            End If
        End If

        Dim Redraw As Boolean = Me.dgdShiwakeDenpyo.Redraw
        Try
            If Redraw Then
                Me.dgdShiwakeDenpyo.Redraw = False
            End If

            '税計入が表示されない場合は消費税エリアを操作可能にする
            If Me(row.DenpyoDate) Then
                ' Rows whose input kind is neither "1" nor "2" skip to the read-only handling
                ' after this block.
                If isZeinuki OrElse isZeiKomi Then
                    Dim isKariKamotsu As Boolean = Me.KazeiKbnKamotsuList.Contains(row.KariKazeiKbn)
                    Dim isKashiKamotsu As Boolean = Me.KazeiKbnKamotsuList.Contains(row.KashiKazeiKbn)

                    ' A goods-type tax class on either side, or tax class 99, locks the tax amount
                    ' and clears the pre-tax amount and TokureiName without checking isAllTokurei.
                    If isKariKamotsu OrElse isKashiKamotsu OrElse row.KariKazeiKbn = 99 OrElse row.KashiKazeiKbn = 99 Then
                        Me.dgdShiwakeDenpyo.Controller.SetResultCell(mRowIndex, "Shohizeigaku", False)
                        row.IsZeigakuOverWrite = False
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "Shohizeigaku").CanActivate = False
                        Me.dgdShiwakeDenpyo.Controller.SetCellBackColor(mRowIndex, "Shohizeigaku", backColor_ReadOnly)
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Enabled = False
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Value = Nothing
                        row.TokureiName = String.Empty
                    Else
                        If isAllZeigaku Then
                            If isZeinuki OrElse isZeiKomi Then '税計入が表示されない場合
                                ' The Integer result converts to Boolean, so StaticStatus 1 or 6
                                ' makes the cell non-activatable and every other status allows
                                ' activation.
                                Me.dgdShiwakeDenpyo.Item(mRowIndex, "Shohizeigaku").CanActivate = If(row.StaticStatus = 1 OrElse row.StaticStatus = 6, 0, 1)
                                '消費税額項目 金額表示項目セッティング
                                If Not dgdShiwakeDenpyo.Controller.IsResultCell(mRowIndex, "Shohizeigaku") Then
                                    Me.dgdShiwakeDenpyo.Controller.SetResultCell(mRowIndex, "Shohizeigaku", True)
                                    ' Write-only is set only when the cell first becomes a result
                                    ' cell. The next check keeps it in step with
                                    ' IsZeigakuOverWrite afterwards.
                                    Me.dgdShiwakeDenpyo.Controller.SetCellWriteOnly(mRowIndex, "Shohizeigaku", row.IsZeigakuOverWrite)
                                End If
                                If Me.dgdShiwakeDenpyo.Controller.IsCellWriteOnly(mRowIndex, "Shohizeigaku") <> row.IsZeigakuOverWrite Then
                                    Me.dgdShiwakeDenpyo.Controller.SetCellWriteOnly(mRowIndex, "Shohizeigaku", row.IsZeigakuOverWrite)
                                End If

                                ' Only this branch enables ZeinukiKingaku. Every other path
                                ' disables it and clears its value.
                                Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Enabled = True
                                Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").BackColor = Color.Lavender
                                If Not isAllTokurei Then
                                    row.TokureiName = String.Empty
                                End If
                            End If
                        ElseIf isZeiKomi Then
                            ' Tax-inclusive input without ControlKbn "2" makes Shohizeigaku a
                            ' plain editable cell and drops any overwrite flag.
                            Me.dgdShiwakeDenpyo.Controller.SetResultCell(mRowIndex, "Shohizeigaku", False)
                            row.IsZeigakuOverWrite = False
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "Shohizeigaku").Lock = False
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "Shohizeigaku").CanActivate = If(row.StaticStatus = 1 OrElse row.StaticStatus = 6, 0, 1)
                            Me.dgdShiwakeDenpyo.Controller.SetCellBackColor(mRowIndex, "Shohizeigaku", defaultBackColor)
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Enabled = False
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Value = Nothing
                            If Not isAllTokurei Then
                                row.TokureiName = String.Empty
                            End If
                        Else
                            '消費税額項目 金額表示項目セッティング
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "Shohizeigaku").CanActivate = If(row.StaticStatus = 1 OrElse row.StaticStatus = 6, 0, 1)
                            If Not dgdShiwakeDenpyo.Controller.IsResultCell(mRowIndex, "Shohizeigaku") Then
                                Me.dgdShiwakeDenpyo.Controller.SetResultCell(mRowIndex, "Shohizeigaku", True)
                                Me.dgdShiwakeDenpyo.Controller.SetCellWriteOnly(mRowIndex, "Shohizeigaku", row.IsZeigakuOverWrite)
                            End If
                            If Me.dgdShiwakeDenpyo.Controller.IsCellWriteOnly(mRowIndex, "Shohizeigaku") <> row.IsZeigakuOverWrite Then
                                Me.dgdShiwakeDenpyo.Controller.SetCellWriteOnly(mRowIndex, "Shohizeigaku", row.IsZeigakuOverWrite)
                            End If

                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Enabled = False
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Value = Nothing
                            If Not isAllTokurei Then
                                row.TokureiName = String.Empty
                            End If
                        End If
                    End If

                    ' The codes resolved above are passed on with isStopSeikyuUpdate, so the
                    ' calculation uses the same codes.
                    If isCalc Then
                        Me.CalcShohizeigaku(mRowIndex, row, False, isStopSeikyuUpdate, kariSeikyu, kashiSeikyu)
                    End If
                    ' Returning here still runs Finally, so Redraw is restored on this path as
                    ' well.
                    Return
                End If
            End If

            ' Fallback for rows the indexer rejects or with no tax-exclusive or tax-inclusive
            ' input: Shohizeigaku becomes a read-only non-result cell and its overwrite flag is
            ' cleared.
            Me.dgdShiwakeDenpyo.Controller.SetResultCell(mRowIndex, "Shohizeigaku", False)
            row.IsZeigakuOverWrite = False

            Me.dgdShiwakeDenpyo.Item(mRowIndex, "Shohizeigaku").CanActivate = False
            Me.dgdShiwakeDenpyo.Controller.SetCellBackColor(mRowIndex, "Shohizeigaku", backColor_ReadOnly)

            Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Enabled = False
            Me.dgdShiwakeDenpyo.Item(mRowIndex, "ZeinukiKingaku").Value = Nothing

            ' TokureiName survives only when a side is at ControlKbn "1".
            If Not isAllTokurei Then
                row.TokureiName = String.Empty
            End If

            '計算 
            If isCalc Then
                Me.CalcShohizeigaku(mRowIndex, row, False, isStopSeikyuUpdate, kariSeikyu, kashiSeikyu)
            End If

        Finally
            If Redraw Then
                Me.dgdShiwakeDenpyo.Redraw = True
            End If
        End Try


    End Sub

End Class
