' Works the mapping grid dgdMapping against m_mappingView, whose positions line up with grid
' record indexes because SetAllRow sizes the grid to the view. GuideControl dispatches on the
' active cell key. Account, subsidiary, department and tax-category cells open their guide
' objects. Input-kind, tax-rate and billing-kind cells fill DropDownListbox from inputKbnList,
' zeiritsuListData or seikyuKbnList, and DropdownShow then places DropDownListFrom under the cell.
' AllGuideClose closes all of these, and DataDispose clears the shared view and datasets that the
' other methods read.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiSharedImportMappingData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway.Common
Imports Jalnorex.Ixvorio.Zai.Ft.Data


Partial Public Class frmZaiFtSharedMappingBase
  Inherits frmZaiFwFormBase

#Region "セル・行・パネルフォーカスに関するイベント"


  ''' <summary>
  '''     ビュー行を取得する
  ''' </summary>
  ''' <param name="mRowIndex">行インデックス</param>
  ''' <returns></returns>
  Friend Function GetViewRow(Optional mRowIndex As Integer = -1) As M_ZaiSharedImportMappingRow
    ' The default of -1 means "use the grid's active record".
    If mRowIndex = -1 Then
      mRowIndex = dgdMapping.ActiveMRowIndex
    End If

    ' An index below zero or past the end of the view, for example 3 when the view holds 3 rows,
    ' returns Nothing, so callers must check the result.
    If mRowIndex < 0 OrElse mRowIndex > m_mappingView.Count - 1 Then
      Return Nothing
    End If

    ' The grid record index is used directly as the view position, which holds only while the grid
    ' row count equals the view count as set in SetAllRow.
    Return CType(m_mappingView.Item(mRowIndex).Row, M_ZaiSharedImportMappingRow)
  End Function

#Region "フォーカス設定"

  ''' <summary>
  ''' 最左セルにフォーカスを設定する。
  ''' </summary>
  ''' <param name="mRowIndex"></param>
  ''' <remarks>最左の可視入力セルにフォーカスを設定</remarks>
  Friend Sub SetFocusKeyMostLeft(mRowIndex As Integer)
    ' When the leftmost input cell of this record is disabled, focus goes to the
    ' FocusKeyMostLeftTopRow cell instead.
    If Not dgdMapping(mRowIndex, FocusKeyMostLeft).Enabled Then
      SetSheetFocus(mRowIndex, FocusKeyMostLeftTopRow)
    Else
      SetSheetFocus(mRowIndex, FocusKeyMostLeft)
    End If
  End Sub

  ''' <summary>
  '''     シートフォーカス設定処理
  ''' </summary>
  ''' <param name="mRowIndex">行インデックス</param>
  ''' <param name="cellKey">セル名</param>
  Friend Sub SetSheetFocus(mRowIndex As Integer, cellKey As String)
    ' An unknown key is ignored and leaves focus where it was; a known key maps to a column and
    ' row inside the record template, which are combined with the record index.
    If celKeyAddress.ContainsKey(cellKey) Then
      Dim addr As TPosition = celKeyAddress.Item(cellKey)
      dgdMapping.ActivePosition = New MPosition(mRowIndex, addr.Column, addr.Row)
    End If
  End Sub

#End Region
#End Region

  ''' <summary>
  ''' データ破棄
  ''' </summary>
  ''' <param name="IsDispose">Trueの場合破棄する</param>
  ''' <remarks></remarks>
  Friend Sub DataDispose(IsDispose As Boolean)
    ''表示用データ破棄
    If m_mappingView IsNot Nothing Then
      ' The display view is disposed on every call, but the datasets below are disposed only when
      ' IsDispose is True.
      m_mappingView.Dispose()
    End If
    If IsDispose Then
      ''データセット破棄
      If m_MappingData IsNot Nothing Then m_MappingData.Dispose()
      If m_MappingDataOrigin IsNot Nothing Then m_MappingDataOrigin.Dispose()
      If KomonsakiData IsNot Nothing Then KomonsakiData.Dispose()
      If KomonsakiEarlyShohizeiData IsNot Nothing Then KomonsakiEarlyShohizeiData.Dispose()
      If BasicInfoData IsNot Nothing Then BasicInfoData.Dispose()
      If ZeiritsuData IsNot Nothing Then ZeiritsuData.Dispose()
      If InputKbnNameData IsNot Nothing Then InputKbnNameData.Dispose()
      If InvoiceTokureiData IsNot Nothing Then InvoiceTokureiData.Dispose()
    End If

    ' Every reference is cleared either way; SetAllRow returns early on a missing view, but
    ' GetViewRow reads m_mappingView.Count with no such check, so it needs the view to be set.
    m_mappingView = Nothing
    m_MappingData = Nothing
    m_MappingDataOrigin = Nothing
    KomonsakiData = Nothing
    KomonsakiEarlyShohizeiData = Nothing
    BasicInfoData = Nothing
    ZeiritsuData = Nothing
    InputKbnNameData = Nothing
    InvoiceTokureiData = Nothing
    _shohizeiSetting = Nothing
    zeiritsuListData = Nothing
  End Sub


  Private Sub SetWindowTitle()
    Dim Title As String = String.Empty
    ' PassBookReceipt with AccountingBook is tested first because PassBookReceipt otherwise shares
    ' the SmartStorage branch, where AccountingBook matches no case.
    If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
      Title = "出納帳用"
    Else
      Select Case Me.ServiceType
        Case ZaiFwConst.SharedImport.ServiceType.SmartStorage, ZaiFwConst.SharedImport.ServiceType.PassBookReceipt
          Select Case Me.DataClass
            Case ZaiFwConst.SharedImport.DataClass.Receipt
              Title = "レシート・領収書用"
            Case ZaiFwConst.SharedImport.DataClass.Invoice
              Title = "請求書用"
            Case ZaiFwConst.SharedImport.DataClass.Credit
              Title = "クレジット明細用"
            Case ZaiFwConst.SharedImport.DataClass.Passbook
              Title = "通帳用"
            Case Else
          End Select
        Case ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri
          Select Case Me.DataClass
            Case ZaiFwConst.SharedImport.DataClass.Receivable
              Title = "請求書用"
            Case ZaiFwConst.SharedImport.DataClass.ReceivableDeposit
              Title = "入金処理用"
            Case Else
          End Select
        Case ZaiFwConst.SharedImport.ServiceType.BillOne
          Title = "BillOne用"
        Case Else
      End Select
    End If
    ' The suffix is appended to the existing caption, so each call adds another one; Title "通帳用"
    ' with KamokuType "0" gives "(通帳用：自科目)", and an empty Title with any other KamokuType gives
    ' "(相手科目)" with no separator.
    Me.Text &= String.Format("({0}{1}{2})", Title, If(Title = String.Empty, "", "："), If(Me.KamokuType = "0", "自科目", "相手科目"))
  End Sub

#Region " ズームボックス関連 "
  ''' <summary>科目コントロールのImeModeの初期設定を呼び出す。</summary>
  ''' <remarks></remarks>
  Private Function GetKamokuIMEMode() As ImeMode
    ' The input setting chooses half-width katakana for account entry; otherwise the IME starts
    ' off.
    If FwkInputSetting.Instance.KamokuInitIMEMode Then Return ImeMode.KatakanaHalf
    Return ImeMode.Off
  End Function
#End Region

  ''' <summary>
  ''' 税率一覧を取得する
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub GetZeiritsuList()
    ' The result feeds the tax-rate dropdown in GuideControl, so ZeiritsuData, BasicInfoRow and
    ' yokkiToDate must be loaded before this is called.
    zeiritsuListData = (New ZaiFwShohizeiKbnLogicGW).GetZeiritsuListUnknownTax(UserContext, ZeiritsuData, BasicInfoRow.UseBeforeTermNewTax, yokkiToDate, True)
  End Sub

  ''' <summary>
  ''' 請求区分の情報を呼び出す。
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub UpdateSeikyuKbnData()
    ' The billing-kind master is read for the span from the client's starting fiscal year to
    ' yokkiToDate, using two transitional-measure flags from the basic settings.
    seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbnMaster(UserContext, UserContext.Komonsaki.FromJigyoNendo, yokkiToDate, BasicInfoRow.UseKeikasochiOutSide, BasicInfoRow.UseKeikasochiKimatsu)
  End Sub

  ''' <summary>
  '''     アクティブセルの全選択（専用）
  ''' </summary>
  Private Sub SetActiveCellAllSelect()
    ' This works only when the active cell's editor is a TextEditor; CType throws for any other
    ' editor type.
    CType(Me.dgdMapping.ActiveCell.Editor, TextEditor).SelectAll()
  End Sub

  ''' <summary>
  '''ガイドの制御
  ''' </summary>
  Friend Sub GuideControl()
    ' Guides open only while the grid itself holds focus.
    If Me.ActiveControl IsNot Me.dgdMapping Then Exit Sub
    ' A combo-box cell toggles its own list whatever its key and skips the key dispatch.
    If TypeOf ((Me.dgdMapping).ActiveCell.Editor) Is SuperiorComboEditor Then
      Dim ce As SuperiorComboEditor = CType((Me.dgdMapping).ActiveCell.Editor, SuperiorComboEditor)
      If ce.DropDown Then
        ce.CloseDropDownList()
      Else
        ce.ShowDropDownList()
      End If
      Exit Sub
    End If

    ' Guide cells open their guide only when it is not already shown, then call SetFunction("");
    ' list cells toggle, so a second request hides an open list.
    Select Case Me.dgdMapping.ActiveCellKey
#Region " ズームボックス関連 "
      Case "KamokuCode"
        If Not guiKamokuGuide.IsShowGuide Then
          guiKamokuGuide.TargetMRowSheetPosition = Me.dgdMapping.ActivePosition
          Me.dgdMapping.ActiveCell.ImeMode = kamokuImeMode
          guiKamokuGuide.DisplayGuide()
        End If

        SetFunction("")
      Case "HojoCode"
        'ガイド表示
        If Not guiHojoGuide.IsShowGuide Then
          guiHojoGuide.TargetMRowSheetPosition = Me.dgdMapping.ActivePosition
          Me.dgdMapping.ActiveCell.ImeMode = ImeMode.Off
          ' The subsidiary guide is narrowed to one account: the account code in the same record
          ' is turned into that account's internal ID through the account guide.
          guiHojoGuide.KamokuNaibuID = guiKamokuGuide.GetKamokuNaibuID(CInt(dgdMapping.Item(dgdMapping.ActiveMRowIndex, "KamokuCode").Value))
          guiHojoGuide.DisplayGuide()
        End If

        SetFunction("")
      Case "BumonCode"
        'ガイドの表示

        If Not guiBumonGuide.IsShowGuide Then
          guiBumonGuide.TargetMRowSheetPosition = Me.dgdMapping.ActivePosition

          Dim viewRow As M_ZaiSharedImportMappingRow = GetViewRow()
          ' The account master row for the mapping row's account decides which department-type
          ' choices the guide offers.
          Dim kamokuRow As M_ZaiKanjoKamokuRow = GetKamouRow(viewRow.KamokuNaibuID)

          ' Each pair of choices needs both the company-level usage flag and the account's flag;
          ' if the company manages departments but the account does not, both department choices
          ' are turned off.
          If Me.BasicInfoRow.BumonKanriShiyoKbn AndAlso kamokuRow.BumonShiyoKbn Then
            guiBumonGuide.IsHasseiBumon = True
            guiBumonGuide.IsKyotsuhiBumon = True
          Else
            guiBumonGuide.IsHasseiBumon = False
            guiBumonGuide.IsKyotsuhiBumon = False
          End If

          If Me.BasicInfoRow.ProjectKanriShiyoKbn AndAlso kamokuRow.ProjectShiyoKbn Then
            guiBumonGuide.IsProject = True
            guiBumonGuide.IsKansetsuhi = True
          Else
            guiBumonGuide.IsProject = False
            guiBumonGuide.IsKansetsuhi = False
          End If

          Me.dgdMapping.ActiveCell.ImeMode = ImeMode.Off
          guiBumonGuide.DisplayGuide()
        End If

        SetFunction("")
#End Region
      Case "InputKbn_Input"
        If DropDownListFrom.Visible Then
          DropDownListFrom.Visible = False
        Else
          DropDownListbox.Items.Clear()
          Dim targetString As String = String.Empty
          Dim buff As String
          ' Items read "key:value", and the item whose key equals the cell text is remembered for
          ' preselection.
          For Each pair As KeyValuePair(Of String, String) In inputKbnList
            buff = String.Format("{0}:{1}", pair.Key, pair.Value)
            DropDownListbox.Items.Add(buff)
            If pair.Key = Me.dgdMapping.ActiveCell.Text Then
              targetString = buff
            End If
          Next
          ' The argument is a character count used to size the list width, which is why each list
          ' passes a different number.
          DropdownShow(6)
          If targetString <> String.Empty Then
            DropDownListbox.SelectedItem = targetString
          End If
        End If
      Case "ZeiritsuKbn_Input"
        If DropDownListFrom.Visible Then
          DropDownListFrom.Visible = False
        Else
          DropDownListbox.Items.Clear()
          Dim targetString As String = String.Empty
          Dim buff As String
          For Each zeiritsuItem As ZaiFwZeiritsuListData In zeiritsuListData
            ' Hidden rates are still listed when they match the current cell value, so an existing
            ' entry stays visible and selectable.
            If zeiritsuItem.DisplayKbn OrElse zeiritsuItem.ZeiritsuInputNo = Me.dgdMapping.ActiveCell.Text Then
              buff = String.Format("{0}:{1}", zeiritsuItem.ZeiritsuInputNo, zeiritsuItem.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%"))
              DropDownListbox.Items.Add(buff)
              If zeiritsuItem.ZeiritsuInputNo = Me.dgdMapping.ActiveCell.Text Then
                targetString = buff
              End If
            End If
          Next
          DropdownShow(7)
          If targetString <> String.Empty Then
            DropDownListbox.SelectedItem = targetString
          End If
        End If

      Case "KazeiKbn_Input"
        If Not guiKazeiKbnGuide.IsShowGuide Then
          guiKazeiKbnGuide.TargetMRowSheetPosition = Me.dgdMapping.ActivePosition
          guiKazeiKbnGuide.DisplayGuide()
        End If
        SetFunction("")
      Case "SeikyuKbn_Input"
        If DropDownListFrom.Visible Then
          DropDownListFrom.Visible = False
        Else
          DropDownListbox.Items.Clear()
          Dim targetString As String = String.Empty
          Dim buff As String
          For Each pair As KeyValuePair(Of String, ZaiFwSeikyuKbnData) In seikyuKbnList
            ' The code is padded to two characters on the left, so code 1 becomes "1 :" followed
            ' by its display name; preselection compares the code's text with the cell text.
            buff = String.Format("{0,-2}:{1}", pair.Value.Code, pair.Value.MasterHyojiName)
            DropDownListbox.Items.Add(buff)
            If pair.Value.Code.ToString() = Me.dgdMapping.ActiveCell.Text Then
              targetString = buff
            End If
          Next
          DropdownShow(8)
          If targetString <> String.Empty Then
            DropDownListbox.SelectedItem = targetString
          End If
        End If
    End Select

  End Sub

  ''' <summary>
  '''変換・差引額 変換後消費税額利用・変換後源泉対象額（外税の時は源泉対象額を変換)
  ''' </summary>
  ''' <param name="mRowIndex"></param>
  ''' <param name="isEnable"></param>
  ''' <param name="dataRow"></param>
  ''' <remarks></remarks>
  Friend Sub SetShohizeiInputColumnEnable(mRowIndex As Integer, isEnable As Boolean, dataRow As M_ZaiSharedImportMappingRow)
    ' The four tax-related cells are always enabled or disabled together.
    With dgdMapping
      ' The previous redraw state is restored in Finally, so a caller that had already stopped
      ' drawing is not resumed early.
      Dim oredrState As Boolean = .Redraw '描画が停止中か（多重描画防止）
      Try
        .Redraw = False   '描画停止

        .Item(mRowIndex, "InputKbn_Input").Enabled = isEnable
        .Item(mRowIndex, "ZeiritsuKbn_Input").Enabled = isEnable
        .Item(mRowIndex, "KazeiKbn_Input").Enabled = isEnable
        .Item(mRowIndex, "SeikyuKbn_Input").Enabled = isEnable

        ' Disabling blanks both the cells and the bound row's columns, so no hidden value stays
        ' stored in the data.
        If Not isEnable Then
          .Item(mRowIndex, "InputKbn_Input").Value = ""
          .Item(mRowIndex, "ZeiritsuKbn_Input").Value = ""
          .Item(mRowIndex, "KazeiKbn_Input").Value = ""
          .Item(mRowIndex, "SeikyuKbn_Input").Value = ""

          dataRow.SetInputKbnNull()
          dataRow.SetZeiritsuKbnNull()
          dataRow.SetKazeiKbnNull()
          dataRow.SetSeikyuKbnNull()
        End If
      Finally
        .Redraw = oredrState  '描画停止を解除
      End Try
    End With
  End Sub

  ''' <summary>
  '''消費税区分ビューの値を再設定
  ''' </summary>
  ''' <param name="mRowIndex"></param>
  ''' <param name="row"></param>
  ''' <remarks></remarks>
  Friend Sub RedrawShohizeiKbn(mRowIndex As Integer, row As M_ZaiSharedImportMappingRow)
    ' Codes are shown as names from the lookup tables; a code missing from a table shows as empty,
    ' while NKazeiKbn is shown exactly as stored.
    dgdMapping.Item(mRowIndex, "InputKbn_Input").Value = If(inputKbnList.ContainsKey(row.InputKbn), inputKbnList.Item(row.InputKbn), "")
    dgdMapping.Item(mRowIndex, "ZeiritsuKbn_Input").Value = GetZeiritsuName(row.ZeiritsuKbn)
    dgdMapping.Item(mRowIndex, "KazeiKbn_Input").Value = row.NKazeiKbn
    dgdMapping.Item(mRowIndex, "SeikyuKbn_Input").Value = If(seikyuKbnList.ContainsKey(row.SeikyuKbn), seikyuKbnList.Item(row.SeikyuKbn).MasterHyojiName, "")
  End Sub

  ''' <summary>
  '''セルの背景色・ボーダーラインを設定
  ''' </summary>
  ''' <param name="targerCell"></param>
  ''' <remarks></remarks>
  Friend Sub SetSeikyuKbnBackColor(targerCell As MCell, mRowIndex As Integer, controlKbn As String)
    Dim color As System.Drawing.Color
    ' The registered row takes registBackColor and other rows are transparent; controlKbn "1", "2"
    ' or "3" then overrides this with a fixed color, and any other value keeps the row color.
    If mRowIndex = registMRowIndex Then
      color = registBackColor
    Else
      color = Drawing.Color.Transparent
    End If
    If controlKbn = "1" Then
      color = Drawing.Color.FromArgb(CType(-256, Integer))
    ElseIf controlKbn = "2" Then
      color = Drawing.Color.FromArgb(CType(-29696, Integer))
    ElseIf controlKbn = "3" Then
      color = Drawing.Color.FromArgb(CType(-6632142, Integer))
    End If
    Me.dgdMapping.Controller.SetCellBackColor(mRowIndex, targerCell.Key, color)
  End Sub


  ''' <summary>
  '''すべての行を表示
  ''' </summary>
  ''' <remarks></remarks>
  Friend Sub SetAllRow()
    If m_mappingView Is Nothing Then
      Exit Sub
    End If

    Dim oredrState As Boolean = Me.dgdMapping.Redraw '描画が停止中か（多重描画防止）
    Try
      Me.dgdMapping.Redraw = False   '描画停止

      ' Sizing the grid to the view keeps grid record indexes equal to view positions, which
      ' GetViewRow relies on.
      Me.dgdMapping.MaxMRows = m_mappingView.Count
      For i As Integer = 0 To Me.dgdMapping.MaxMRows - 1
        SetRegistBackColor(i)
        SetMRowValue(i, True, False, False)
      Next
    Finally
      Me.dgdMapping.Redraw = oredrState  '描画停止を解除
    End Try
  End Sub

#Region " ズームボックス関連 "


  Private Sub DropdownShow(maxLength As Integer)
    Try
      ' Layout is suspended here and resumed in Finally, and the form is reactivated even when the
      ' method exits early.
      Me.SuspendLayout()
      '表示するIndexとBounds取得
      Dim r = dgdMapping.PositionToRectangle(dgdMapping.ActivePosition)
      ' An empty rectangle, such as when the active cell is scrolled out of view, shows no list.
      If r.IsEmpty Then
        Exit Sub
      End If
      Dim offsett As System.Drawing.Point
      Dim X As Integer
      Dim Y As Integer

      ' The list opens at the cell's left edge, one pixel above its bottom in screen coordinates;
      ' with the grid at screen (100,200) and a cell Left 40, Bottom 60, it opens at (140,259).
      offsett = dgdMapping.PointToScreen(New System.Drawing.Point(0, 0))
      X = offsett.X + r.Left
      Y = offsett.Y + r.Bottom - 1
      Dim workingArea As Rectangle = Screen.FromControl(Me).WorkingArea

      Using g As System.Drawing.Graphics = DropDownListbox.CreateGraphics()
        ' The width is the measured width of maxLength+1 "X" characters in the list's font.
        DropDownListFrom.Width = CInt(g.MeasureString(New String("X"c, maxLength + 1), DropDownListbox.Font, 100).Width)
      End Using
      DropDownListFrom.Height = DropDownListbox.ItemHeight * (DropDownListbox.Items.Count() + 1)
      DropDownListFrom.Height = DropDownListbox.Height
      Dim h As Integer = DropDownListbox.Height

      ' If the list would pass the bottom of the screen's working area, it is moved above the cell
      ' so that its bottom meets the cell's top.
      If (Y + h > workingArea.Bottom) Then
        Y = offsett.Y + r.Top - h
      End If

      DropDownListFrom.Visible = True
      DropDownListFrom.Location = New Point(X, Y)

      Using g2 As System.Drawing.Graphics = DropDownListbox.CreateGraphics()
        DropDownListFrom.Width = CInt(g2.MeasureString(New String("X"c, maxLength + 1), DropDownListbox.Font, 100).Width)
      End Using

    Finally
      Me.ResumeLayout()
      Me.Activate()
    End Try
  End Sub

  ''' <summary>
  ''' The account, subsidiary and department guides also set the active cell's IME to Disable when
  ''' closed, but the tax-category guide does not; the dropdown form is hidden as well.
  ''' </summary>
  Private Sub AllGuideClose()
    '科目ガイドを閉じる
    If guiKamokuGuide.IsShowGuide Then
      guiKamokuGuide.DeleteGuide()
      If dgdMapping.ActiveCell IsNot Nothing Then
        Me.dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
      End If
    End If
    '補助ガイドを閉じる
    If guiHojoGuide.IsShowGuide Then
      guiHojoGuide.DeleteGuide()
      If dgdMapping.ActiveCell IsNot Nothing Then
        Me.dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
      End If
    End If
    '部門ガイドを閉じる
    If guiBumonGuide.IsShowGuide Then
      guiBumonGuide.DeleteGuide()
      If dgdMapping.ActiveCell IsNot Nothing Then
        Me.dgdMapping.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable
      End If
    End If

    '課税区分ガイドを閉じる
    If guiKazeiKbnGuide.IsShowGuide Then
      guiKazeiKbnGuide.DeleteGuide()
    End If

    If DropDownListFrom.Visible Then
      DropDownListFrom.Visible = False
    End If
    'ファンクションキーの無効化
    'フォーカスセルの場所によってボタンの制御を行う
    SetFunction("")
  End Sub

  ''' <summary>
  '''ドロップダウンリストから選択した行まで移動
  ''' </summary>
  ''' <param name="val"></param>
  ''' <remarks></remarks>
  Private Sub DropDownListboxSelect(val As String)
    ' The first item whose text starts with val is selected, so "1" picks whichever of "1 :…" or
    ' "10:…" comes first; if nothing matches, the selection is cleared.
    For Each Item In DropDownListbox.Items
      If Item.ToString().StartsWith(val) Then
        DropDownListbox.SelectedItem = Item
        Exit Sub
      End If
    Next
    DropDownListbox.SelectedItem = Nothing
  End Sub

#End Region

End Class
