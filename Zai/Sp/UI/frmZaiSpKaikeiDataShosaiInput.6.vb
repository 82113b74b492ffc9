' Supports a form whose grid collects detail rows for a data export setting and saves them into
' in-memory tables. When a guide closes, DeleteGuideContorol writes the chosen code into the
' active guide column and its partner text into the next column. IsValidInputData reads those
' codes back, checks them against the header's data kind from codeKubunSettei, and stops at the
' first failure. UpdateShijiData writes the header row into kaikeiDataExportShiji and rebuilds
' every detail row in kaikeiDataExportShijiShosai from the grid. MyDataHolder.SelectSerialNumber
' links the header and detail rows, and UpdateShijiData does not repeat any of the validation
' checks.
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSpKaikeiDataShosaiInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region "Constants"
#End Region

#Region "Private columns"

#End Region

#Region "Controls"

#End Region

#Region "Enum definitions"

    ''' <summary>
    ''' Values are compared with codeKubunSettei.DataKbn. They decide which data types and year
    ''' values the row checks accept.
    ''' </summary>
    Private Enum DataKubunItems
        Kanjo = 0
        Bumon = 1
        HojoKamoku = 2
        Shikinguri = 3
    End Enum

    ''' <summary>
    ''' Numbering starts at 1 and runs without gaps, so Zandaka=1 up to HasseiRuikeiHaifuKomi=16. A
    ''' value of 0 is therefore never a valid type, and the checks treat it as no selection. Range
    ''' cases such as Zandaka To KoteihiHiritu cover 1 through 12.
    ''' </summary>
    Private Enum DataTypeItems
        Zandaka = 1
        KishuZan
        KarikataHassei
        KarikataRuikei
        KashikataHassei
        KashikataRuikei
        Hassei
        HasseiRuikei
        TsukiYosan
        NenkanYosan
        RuikeiYosan
        KoteihiHiritu
        HaifugakuHassei
        HaifugakuRuikei
        HasseiHaifuKomi
        HasseiRuikeiHaifuKomi
    End Enum

    Private Enum KubunNameID
        DataKubun = 70
        KessanShiwakeKubun = 71
        MeisaiGokeiKubun = 72
        Kanjo = 73
        Bumon = 74
        HojoKamoku = 75
        Shikinguri = 76
        Tsukisu = 77
        ZengetsuKubun = 78
        Show5Ki = 79
        Show3Ki = 80
        Show2Ki = 81
        Show1Ki = 82
    End Enum

    Private Enum NendoKubunType
        Show5Ki
        Show3Ki
        Show2Ki
        Show1Ki
    End Enum

    ''' <summary>
    ''' Grid column indexes 0 to 9. Each *Guide column holds the code picked from a guide, and the
    ''' column after it holds the second item the guide returns. RemoveSpace depends on KomokuName
    ''' and BumonCode being columns 0 and 1.
    ''' </summary>
    Private Enum ShosaiColumns
        KomokuName
        BumonCode
        DataTypeGuide
        DataType
        NendoKubunGuide
        NendoKubun
        TsukisuGuide
        TsukisuKubun
        ZengetsuKubunGuide
        ZengetsuKubun
    End Enum


#End Region

#Region "ControllSettings"
    ''' <summary>
    ''' 切換ガイドを削除する
    ''' </summary>
    ''' <param name="isGetData">Trueの場合は、ガイドデータを取得する</param>
    ''' <remarks></remarks>
    Private Sub DeleteGuideContorol(ByVal isGetData As Boolean)
        ' Acts only when the active cell is one of the four guide columns. It closes the matching
        ' guide if that guide is open and, when isGetData is True, copies the returned code into
        ' the active cell and the second returned item into the paired column of the same row.
        With dgdKaikeiDataShosai
            ' Any other column exits before the function keys are touched, so SF2 and SF3 keep
            ' whatever state they already have.
            Dim column As Integer = dgdKaikeiDataShosai.ActivePosition.Column
            Select Case column
                Case ShosaiColumns.DataTypeGuide, ShosaiColumns.NendoKubunGuide, ShosaiColumns.TsukisuGuide, ShosaiColumns.ZengetsuKubunGuide
                Case Else
                    Exit Sub
            End Select

            ' SF2 and SF3 are blanked and disabled whenever a guide column is active, even when no
            ' guide was actually showing.
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

            ' The row is captured before the guide closes, and that row receives the paired value.
            Dim row As Integer = dgdKaikeiDataShosai.ActivePosition.MRow

            Select Case column

                Case ShosaiColumns.DataTypeGuide
                    ' DeleteGuide is called only for a guide that is showing. Its DataSet is read
                    ' as table 0, row 0, with item 0 as the code and item 1 as the paired value.
                    If guiDataType.IsShowGuide Then
                        Dim ds As DataSet = DirectCast(guiDataType, Framework.UI.JalnorexGuide2).DeleteGuide()
                        If isGetData AndAlso Not ds Is Nothing Then
                            ' An empty returned code clears both cells. The row then reads as 0 in
                            ' IsValidInputData and fails the data type check if the row has a
                            ' KomokuName.
                            If CStr(ds.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
                                dgdKaikeiDataShosai.ActiveCell.Value = Nothing
                                'データ種別 
                                dgdKaikeiDataShosai(row, ShosaiColumns.DataType, 0).Value = Nothing
                            Else
                                dgdKaikeiDataShosai.ActiveCell.Value = ds.Tables(0).Rows(0).Item(0)
                                dgdKaikeiDataShosai(row, ShosaiColumns.DataType, 0).Value = ds.Tables(0).Rows(0).Item(1)
                            End If
                        End If
                    End If


                ' Same pattern as the data type guide, but the paired value goes to the NendoKubun
                ' column.
                Case ShosaiColumns.NendoKubunGuide
                    If guiNendoKbn.IsShowGuide Then
                        Dim ds As DataSet = DirectCast(guiNendoKbn, Framework.UI.JalnorexGuide2).DeleteGuide()
                        If isGetData AndAlso Not ds Is Nothing Then
                            If CStr(ds.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
                                dgdKaikeiDataShosai.ActiveCell.Value = Nothing
                                dgdKaikeiDataShosai(row, ShosaiColumns.NendoKubun, 0).Value = Nothing
                            Else
                                dgdKaikeiDataShosai.ActiveCell.Value = ds.Tables(0).Rows(0).Item(0)
                                dgdKaikeiDataShosai(row, ShosaiColumns.NendoKubun, 0).Value = ds.Tables(0).Rows(0).Item(1)
                            End If
                        End If
                    End If


                ' Same pattern, with the paired value going to the TsukisuKubun column.
                Case ShosaiColumns.TsukisuGuide
                    If guiTsukisu.IsShowGuide Then
                        Dim ds As DataSet = DirectCast(guiTsukisu, Framework.UI.JalnorexGuide2).DeleteGuide()
                        If isGetData AndAlso Not ds Is Nothing Then
                            If CStr(ds.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
                                dgdKaikeiDataShosai.ActiveCell.Value = Nothing
                                dgdKaikeiDataShosai(row, ShosaiColumns.TsukisuKubun, 0).Value = Nothing
                            Else
                                dgdKaikeiDataShosai.ActiveCell.Value = ds.Tables(0).Rows(0).Item(0)
                                dgdKaikeiDataShosai(row, ShosaiColumns.TsukisuKubun, 0).Value = ds.Tables(0).Rows(0).Item(1)
                            End If
                        End If
                    End If

                ' Same pattern, with the paired value going to the ZengetsuKubun column.
                ' IsValidInputData reads this code but runs no check on it.
                Case ShosaiColumns.ZengetsuKubunGuide
                    If guiZengetsuKbn.IsShowGuide Then
                        Dim ds As DataSet = DirectCast(guiZengetsuKbn, Framework.UI.JalnorexGuide2).DeleteGuide()
                        If isGetData AndAlso Not ds Is Nothing Then
                            If CStr(ds.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
                                dgdKaikeiDataShosai.ActiveCell.Value = Nothing
                                dgdKaikeiDataShosai(row, ShosaiColumns.ZengetsuKubun, 0).Value = Nothing
                            Else
                                dgdKaikeiDataShosai.ActiveCell.Value = ds.Tables(0).Rows(0).Item(0)
                                dgdKaikeiDataShosai(row, ShosaiColumns.ZengetsuKubun, 0).Value = ds.Tables(0).Rows(0).Item(1)
                            End If
                        End If
                    End If
                Case Else
            End Select

        End With
    End Sub

    ''' <summary>区分名取得する</summary>
    Private Function GetKubunName(ByVal nameID As String, ByVal nameItemID As String) As String
        ' Looks up M_ZaiKbnNameInfo with a filter that must match both ids. The first name is
        ' returned only when exactly one row matches, so zero or several matches give
        ' String.Empty.
        Dim result As String = String.Empty
        Dim drKbnName() As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim strFilter As String = String.Format("KbnNameID = '{0}' AND KbnNameItemID = '{1}'", _
                                                nameID, nameItemID)

        drKbnName = DirectCast(shosaiInputData.KbnNameInfoData.M_ZaiKbnNameInfo.Select(strFilter), Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        If drKbnName.Length = 1 Then
            result = drKbnName(0).KbnNameItemName1
        End If
        Return result
    End Function

    ''' <summary>明細行を削除する場合、行Noを再び採番する</summary>
    Private Sub ReNumberMRowHeaderNo(ByVal rowIndex As Integer)
        ' Rewrites the header caption of every row from rowIndex to the last row as its zero-based
        ' index plus one. For example, rowIndex 4 makes row 4 show "5". Rows above rowIndex keep
        ' their captions.
        For rowCount As Integer = rowIndex To dgdKaikeiDataShosai.MaxMRows - 1
            dgdKaikeiDataShosai.RowHeaders(rowCount, 0, 0).Caption = (rowCount + 1).ToString
        Next
    End Sub

#End Region

#Region "IsValidInputData"

    ''' <summary>
    ''' Checks the header file name first, then each grid row from top to bottom. At the first
    ''' failure it marks the field, shows one message, moves focus there and returns False. Only one
    ''' error is reported per call.
    ''' </summary>
    Private Function IsValidInputData() As Boolean
        Dim KomokuName As String

        'ヘッダの入力チェック
        Dim fileNameShitei As String = RTrim(txtFileNameShitei.Text)
        ' Trailing spaces are trimmed first, so a name made only of spaces counts as empty.
        If fileNameShitei.Equals(String.Empty) Then
            txtFileNameShitei.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrMsgFileName, "", "", "", "", "", "")
            txtFileNameShitei.Focus()
            Return False
        End If
        ' The current record's own serial number is excluded from the duplicate check, so
        ' re-saving a record under its existing name passes.
        If IsDuplicationError(MyDataHolder.SelectSerialNumber, fileNameShitei) Then
            txtFileNameShitei.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrMsgDuplicationFileName, "", "", "", "", "", "")
            txtFileNameShitei.Focus()
            Return False
        End If

        If Not ZaiSpCsvUtil.IsValidCharForFileName(fileNameShitei) Then
            txtFileNameShitei.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrMsgOutUseFileName, "", "", "", "", "", "")
            txtFileNameShitei.Focus()
            Return False
        End If
        ' Reset to False before each row's data type check, so an earlier row cannot leave it set.
        Dim bCheckerror As Boolean = False
        ' The data kind is one value for the whole form, and every row is checked against it.
        Dim dataKubunValue As Integer = codeKubunSettei.DataKbn

        For i As Integer = 0 To dgdKaikeiDataShosai.MaxMRows - 1
            'Each detail input data row
            KomokuName = RTrim(dgdKaikeiDataShosai(i, ShosaiColumns.KomokuName, 0).Text)
            ' A row with a blank KomokuName is skipped entirely, even if its other cells hold
            ' values. UpdateShijiShosaiData skips the same rows.
            If Not KomokuName.Equals(String.Empty) Then
                ' Guide cells are read as integers, and the checks below treat 0 as no selection.
                Dim dataTypeValue As Integer = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.DataTypeGuide, 0).Value)
                Dim bumon As String = RTrim(dgdKaikeiDataShosai(i, ShosaiColumns.BumonCode, 0).Text)
                Dim nendoKbnValue As Integer = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.NendoKubunGuide, 0).Value)
                Dim tsukisuKbn As Integer = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.TsukisuGuide, 0).Value)
                Dim zengetsuKbn As Integer = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.ZengetsuKubunGuide, 0).Value)

                ' Only the Bumon data kind requires a BumonCode on each row.
                If dataKubunValue = DataKubunItems.Bumon AndAlso bumon.Equals(String.Empty) Then
                    Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.BumonCode, 0)
                    ' The error mark is set for the message and cleared right after it, so no cell
                    ' stays marked once the function returns. Focus moves to the failing cell
                    ' instead.
                    dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                    UIUtil.ShowMessage(Me.UserContext, ErrMsgBumonCode, "", "", "", "", "", "")
                    dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                    dgdKaikeiDataShosai.ActivePosition = currentPositon
                    dgdKaikeiDataShosai.Focus()
                    Return False
                End If
                'データ種別
                If dataTypeValue = 0 Then
                    Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.DataTypeGuide, 0)
                    dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                    UIUtil.ShowMessage(Me.UserContext, ErrMsgDataShubetsu, "", "", "", "", "", "")
                    dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                    dgdKaikeiDataShosai.ActivePosition = currentPositon
                    dgdKaikeiDataShosai.Focus()
                    Return False
                End If

                bCheckerror = False
                ' Allowed data types per data kind. Kanjo accepts 1–12. Bumon accepts 1, 3–11 and
                ' 13–16, which rejects KishuZan=2 and KoteihiHiritu=12. HojoKamoku accepts 1–8.
                ' Shikinguri accepts only 7 and 8. A data kind outside the enum leaves bCheckerror
                ' False.
                Select Case dataKubunValue
                    Case DataKubunItems.Kanjo
                        Select Case dataTypeValue
                            Case DataTypeItems.Zandaka To DataTypeItems.KoteihiHiritu
                            Case Else
                                bCheckerror = True
                        End Select
                    Case DataKubunItems.Bumon
                        Select Case dataTypeValue
                            Case DataTypeItems.Zandaka, DataTypeItems.KarikataHassei To DataTypeItems.RuikeiYosan, DataTypeItems.HaifugakuHassei To DataTypeItems.HasseiRuikeiHaifuKomi
                            Case Else
                                bCheckerror = True
                        End Select
                    Case DataKubunItems.HojoKamoku
                        Select Case dataTypeValue
                            Case DataTypeItems.Zandaka To DataTypeItems.HasseiRuikei
                            Case Else
                                bCheckerror = True
                        End Select
                    Case DataKubunItems.Shikinguri
                        Select Case dataTypeValue
                            Case DataTypeItems.Hassei, DataTypeItems.HasseiRuikei
                            Case Else
                                bCheckerror = True
                        End Select
                End Select
                If bCheckerror Then
                    Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.DataTypeGuide, 0)
                    dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                    UIUtil.ShowMessage(Me.UserContext, ErrMsgDataShubetsu, "", "", "", "", "", "")
                    dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                    dgdKaikeiDataShosai.ActivePosition = currentPositon
                    dgdKaikeiDataShosai.Focus()
                    Return False
                End If

                '年度区分 
                If nendoKbnValue = 0 Then
                    Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.NendoKubunGuide, 0)
                    dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                    UIUtil.ShowMessage(Me.UserContext, ErrMsgNendoKbn, "", "", "", "", "", "")
                    dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                    dgdKaikeiDataShosai.ActivePosition = currentPositon
                    dgdKaikeiDataShosai.Focus()
                    Return False
                End If
                ' Checks the year value against the allowed range for this data kind and data
                ' type. For example, Kanjo with NenkanYosan (10) and year value 2 is rejected.
                If IsErrorNendoKubun(dataKubunValue, dataTypeValue, nendoKbnValue) Then
                    Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.NendoKubunGuide, 0)
                    dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                    UIUtil.ShowMessage(Me.UserContext, ErrMsgNendoKbn, "", "", "", "", "", "")
                    dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                    dgdKaikeiDataShosai.ActivePosition = currentPositon
                    dgdKaikeiDataShosai.Focus()
                    Return False
                End If

                '月数 
                If tsukisuKbn = 0 Then
                    Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.TsukisuGuide, 0)
                    dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                    UIUtil.ShowMessage(Me.UserContext, ErrMsgTsukisu, "", "", "", "", "", "")
                    dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                    dgdKaikeiDataShosai.ActivePosition = currentPositon
                    dgdKaikeiDataShosai.Focus()
                    Return False
                End If

                ' When the month value equals TsukiSu12And13, only the per-period types 3, 5, 7,
                ' 13 and 15 are allowed. For example, KarikataRuikei (4) fails with a mismatch
                ' message.
                If TsukiSu12And13 = tsukisuKbn Then
                    Select Case dataTypeValue
                        Case DataTypeItems.KarikataHassei, DataTypeItems.KashikataHassei, DataTypeItems.Hassei, DataTypeItems.HaifugakuHassei, DataTypeItems.HasseiHaifuKomi
                        Case Else
                            Dim currentPositon As New GrapeCity.Win.ElTabelle.MPosition(i, ShosaiColumns.TsukisuGuide, 0)
                            dgdKaikeiDataShosai.Controller.SetCellError(currentPositon)
                            UIUtil.ShowMessage(Me.UserContext, ErrMsgTsukisuMismatch, "", "", "", "", "", "")
                            dgdKaikeiDataShosai.Controller.ClearCellError(currentPositon)
                            dgdKaikeiDataShosai.ActivePosition = currentPositon
                            dgdKaikeiDataShosai.Focus()
                            Return False
                    End Select
                End If

            End If

        Next
        ' Reached only when the header passes and every row with a KomokuName passes all of its
        ' checks.
        Return True
    End Function

#End Region

#Region "画面共通の内部関数"


    ''' <summary>シートのエラー設定をクリアする</summary>
    Private Sub ClearSheetError()
        ' Scans row by row and column by column. It clears the first cell that carries an error
        ' mark and then exits, so any later marked cells keep their marks.
        For i As Integer = 0 To dgdKaikeiDataShosai.MaxMRows - 1
            For j As Integer = 0 To dgdKaikeiDataShosai.MaxColumns - 1
                Dim position As New GrapeCity.Win.ElTabelle.MPosition(i, j, 0)
                If dgdKaikeiDataShosai.Controller.IsCellError(position) Then
                    dgdKaikeiDataShosai.Controller.ClearCellError(position)
                    Exit Sub
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Trims trailing spaces from the two header text boxes and from columns 0 and 1 of rows 0 to
    ''' 35. The row count is fixed at 36 and does not depend on MaxMRows.
    ''' </summary>
    Private Sub RemoveSpace()
        txtHyodaiName.Text = RTrim(txtHyodaiName.Text)
        txtFileNameShitei.Text = RTrim(txtFileNameShitei.Text)
        For i As Integer = 0 To 35
            If Not String.Empty.Equals(dgdKaikeiDataShosai(i, 0, 0).Text) Then
                dgdKaikeiDataShosai(i, 0, 0).Text = RTrim(dgdKaikeiDataShosai(i, 0, 0).Text)
            End If
            If Not String.Empty.Equals(dgdKaikeiDataShosai(i, 1, 0).Text) Then
                dgdKaikeiDataShosai(i, 1, 0).Text = RTrim(dgdKaikeiDataShosai(i, 1, 0).Text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when another record, one with a different SerialNumber, already uses the same
    ''' OutputFileName. Single quotes are doubled for the DataTable filter literal, so a'b becomes
    ''' 'a''b'. For a new record the serial is 0 at this point, so the name is compared against
    ''' every row.
    ''' </summary>
    Private Function IsDuplicationError(ByVal serialNo As Integer, ByVal fileNameShitei As String) As Boolean
        Dim filter As String = String.Format("SerialNumber <> {0} AND OutputFileName = '{1}'", serialNo, fileNameShitei.Replace("'", "''"))
        Dim result As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() = _
                    DirectCast(kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Select(filter), _
                            ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow())
        If 0 < result.Length Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns True when the year value is outside the range allowed for the data kind and data
    ''' type. Kanjo budget types 9–11 need 1, and its other types need 1–5. Bumon types 1–8 and
    ''' 13–16 need 1–3, and its types 9–12 need 1. HojoKamoku needs 1–5. Shikinguri needs 1 or 2. An
    ''' unknown data kind never reports an error.
    ''' </summary>
    Private Function IsErrorNendoKubun(ByVal dataKubunValue As Integer, ByVal dataTypeValue As Integer, ByVal nendoKubunValue As Integer) As Boolean
        Dim bCheck As Boolean = False
        Select Case dataKubunValue
            Case DataKubunItems.Kanjo
                Select Case dataTypeValue
                    Case DataTypeItems.TsukiYosan, DataTypeItems.NenkanYosan, DataTypeItems.RuikeiYosan
                        Select Case nendoKubunValue
                            Case 1
                            Case Else
                                bCheck = True
                        End Select
                    Case Else
                        Select Case nendoKubunValue
                            Case 1 To 5
                            Case Else
                                bCheck = True
                        End Select
                End Select
            Case DataKubunItems.Bumon

                Select Case dataTypeValue
                    Case DataTypeItems.Zandaka To DataTypeItems.HasseiRuikei, DataTypeItems.HaifugakuHassei To DataTypeItems.HasseiRuikeiHaifuKomi
                        Select Case nendoKubunValue
                            Case 1 To 3
                            Case Else
                                bCheck = True
                        End Select
                    Case Else
                        Select Case nendoKubunValue
                            Case 1
                            Case Else
                                bCheck = True
                        End Select
                End Select

            Case DataKubunItems.HojoKamoku
                Select Case nendoKubunValue
                    Case 1 To 5
                    Case Else
                        bCheck = True
                End Select

            Case DataKubunItems.Shikinguri
                Select Case nendoKubunValue
                    Case 1, 2
                    Case Else
                        bCheck = True
                End Select

        End Select

        Return bCheck
    End Function

#End Region

#Region "set data DB"
    ''' <summary>
    ''' 更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateShijiData()
        ' A SelectSerialNumber of 0 means a new record: a row is created with the next serial
        ' number and the selected sort number. Otherwise the existing row is found by JimushoID
        ' and serial number and overwritten in place.
        Dim kaikeiData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
        If MyDataHolder.SelectSerialNumber = 0 Then
            kaikeiData = kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.NewM_ZaiKaikeiDataExportShijiRow
            kaikeiData.JimushoID = Me.UserContext.JimushoID
            kaikeiData.SerialNumber = GetNewSerialNumber()
            kaikeiData.SortNumber = MyDataHolder.SelectSortNumber
        Else
            kaikeiData = kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.FindByJimushoIDSerialNumber(Me.UserContext.JimushoID, MyDataHolder.SelectSerialNumber)
        End If
        kaikeiData.Hyodai = txtHyodaiName.Text
        kaikeiData.DataKbn = codeKubunSettei.DataKbn
        ' Only the string "1" maps to True, and any other value, including an empty one, maps to
        ' False.
        kaikeiData.KessanShiwakeKbn = CType(IIf(codeKubunSettei.KessanShiwakeKbn.Equals("1"), True, False), Boolean)
        kaikeiData.MeisaiGokeiKbn = codeKubunSettei.MeisaiGokeiKbn
        ' Each missing code range bound is stored as DBNull through its N-prefixed property rather
        ' than as a value.
        If IsNothing(codeKubunSettei.KamokuCodeFrom) Then
            kaikeiData.NKamokuCodeFrom = DBNull.Value
        Else
            kaikeiData.KamokuCodeFrom = codeKubunSettei.KamokuCodeFrom
        End If
        If IsNothing(codeKubunSettei.HojoCodeFrom) Then
            kaikeiData.NHojoCodeFrom = DBNull.Value
        Else
            kaikeiData.HojoCodeFrom = codeKubunSettei.HojoCodeFrom
        End If
        If IsNothing(codeKubunSettei.KamokuCodeTo) Then
            kaikeiData.NKamokuCodeTo = DBNull.Value
        Else
            kaikeiData.KamokuCodeTo = codeKubunSettei.KamokuCodeTo
        End If
        If IsNothing(codeKubunSettei.HojoCodeTo) Then
            kaikeiData.NHojoCodeTo = DBNull.Value
        Else
            kaikeiData.HojoCodeTo = codeKubunSettei.HojoCodeTo
        End If
        kaikeiData.OutputFileName = txtFileNameShitei.Text

        ' The new header row is added before its detail rows are written. Its serial number is
        ' copied into MyDataHolder, so the detail rows and later duplicate checks use it.
        If MyDataHolder.SelectSerialNumber = 0 Then
            kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.AddM_ZaiKaikeiDataExportShijiRow(kaikeiData)
            MyDataHolder.SelectSerialNumber = kaikeiData.SerialNumber
        Else
            ' For an existing record, all old detail rows are removed first, and every detail row
            ' is then rebuilt from the grid.
            DeleteShijiShosaiData(MyDataHolder.SelectSerialNumber)
        End If

        UpdateShijiShosaiData(MyDataHolder.SelectSerialNumber)

        ' Commits the header table's changes in memory only. This method performs no database
        ' write.
        kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.AcceptChanges()

    End Sub

    Private Sub DeleteShijiShosaiData(ByVal delSerialNo As Integer)
        ' Matches on SerialNumber alone, without JimushoID.
        Dim filter As String = String.Format("SerialNumber = {0}", delSerialNo)

        Dim delShijiShosai() As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow = _
            DirectCast(kaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.Select(filter), _
                     ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow())

        ' Select returns a fixed array, so deleting rows inside the loop does not disturb the
        ' iteration. Calling AcceptChanges after each Delete removes the row from the table
        ' instead of leaving it in the Deleted state.
        For Each del As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In delShijiShosai

            del.Delete()
            kaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' Adds one detail row for each grid row that has a KomokuName. ShosaiSerialNumber and
    ''' SortNumber are the grid row index plus one, so skipped blank rows leave gaps. For example,
    ''' filled rows 0 and 2 become 1 and 3.
    ''' </summary>
    Private Sub UpdateShijiShosaiData(ByVal serialNo As Integer)
        Dim bumonCode As String
        Dim dataType As Integer
        Dim komokuName As String
        Dim shosaiCnt As Integer = 0
        Dim nendoKubn As Integer
        Dim updatedKaikeiDataExportShijiShosai As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow
        For i As Integer = 0 To dgdKaikeiDataShosai.MaxMRows - 1
            'Each detail input data row
            komokuName = dgdKaikeiDataShosai(i, ShosaiColumns.KomokuName, 0).Text
            If Not komokuName.Equals(String.Empty) Then
                dataType = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.DataTypeGuide, 0).Value)
                bumonCode = RTrim(dgdKaikeiDataShosai(i, ShosaiColumns.BumonCode, 0).Text)
                nendoKubn = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.NendoKubunGuide, 0).Value)
                Dim tsukisu As Integer = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.TsukisuGuide, 0).Value)
                Dim zengetsu As Integer = NInt(dgdKaikeiDataShosai(i, ShosaiColumns.ZengetsuKubunGuide, 0).Value)

                shosaiCnt = shosaiCnt + 1
                updatedKaikeiDataExportShijiShosai = kaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.NewM_ZaiKaikeiDataExportShijiShosaiRow
                updatedKaikeiDataExportShijiShosai.JimushoID = Me.UserContext.JimushoID
                updatedKaikeiDataExportShijiShosai.SerialNumber = serialNo
                updatedKaikeiDataExportShijiShosai.ShosaiSerialNumber = i + 1
                updatedKaikeiDataExportShijiShosai.SortNumber = i + 1
                updatedKaikeiDataExportShijiShosai.KomokuName = komokuName
                If bumonCode.Equals(String.Empty) Then
                    updatedKaikeiDataExportShijiShosai.NBumonCode = DBNull.Value
                Else
                    updatedKaikeiDataExportShijiShosai.BumonCode = bumonCode
                End If
                ' DataType and TsukisuKbn are zero-padded to two digits, so 7 becomes "07".
                ' NendoKbn is stored unpadded, so 3 becomes "3".
                updatedKaikeiDataExportShijiShosai.DataType = String.Format("{0:00}", dataType)
                updatedKaikeiDataExportShijiShosai.NendoKbn = nendoKubn.ToString
                updatedKaikeiDataExportShijiShosai.TsukisuKbn = String.Format("{0:00}", tsukisu)
                ' A ZengetsuKbn of 0 means nothing was chosen and is stored as DBNull.
                If zengetsu <> 0 Then
                    updatedKaikeiDataExportShijiShosai.ZengetsuKbn = String.Format("{0:00}", zengetsu)
                Else
                    updatedKaikeiDataExportShijiShosai.NZengetsuKbn = DBNull.Value
                End If
                kaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.AddM_ZaiKaikeiDataExportShijiShosaiRow(updatedKaikeiDataExportShijiShosai)
                ' Each new row is committed immediately, so it is not left in the Added state.
                updatedKaikeiDataExportShijiShosai.AcceptChanges()
            End If
        Next
    End Sub

    Private Function GetNewSerialNumber() As Integer
        ' Takes the largest SerialNumber across the whole table and adds one. For example, a
        ' maximum of 5 gives 6, and the result does not depend on JimushoID.
        Dim result As Integer = NInt(kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Compute("MAX(SerialNumber)", Nothing)) + 1
        Return result
    End Function
#End Region


End Class
