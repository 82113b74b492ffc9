' Sets up the account-subject input sheet. SetData drives the sequence: SetCboList builds the
' combo editors and default cell texts, SetKanjoKamoku fills rows from the account-subject master,
' and SetGrayOut locks tax columns and unchangeable rows. Then, for each row,
' CallShohizeiKbnDefaultSettei asks the tax-category default service which tax and billing inputs
' are valid, and SetShohizeiKbnDefaultSettei applies the answer. SetCombKbn maps stored codes onto
' combo display texts, so it needs the lists SetCboList leaves in zaiFwZeiritsuList,
' rowZeiritsuHenkoKbn, rowInputKbn and rowKamokuGuide. The inputData object is created once and
' reused for every service call, and shuyoHenko and isNoSet are form fields set around SetCombKbn
' calls.
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Imports System.Windows.Forms
Imports System.ComponentModel

Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle.Renderers

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data.Ms

Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits frmZaiFwFormBase

#Region "画面初期化"

#Region "データセット"

    ''' <summary>
    ''' データセットを行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        '税区分デフォルト設定_入力Data設定
        inputData = New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData
        ' inputData is a form-level object reused for every row; these three settings stay fixed,
        ' while CallShohizeiKbnDefaultSettei overwrites only the per-row code fields before each
        ' call.
        inputData.KazeiKbnDs = kazeiKbnData
        inputData.ShoriKbn = "1"
        inputData.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

        'ｶｰｿﾙ移動設定
        DirectCast(optCursorIdoSettei0, System.Windows.Forms.RadioButton).Checked = True
        'コンボボックスリスト設定
        SetCboList()
        '勘定科目マスタ有無判定
        SetKanjoKamoku()
        'シート編集
        shtKanjoKamoku.Controller.IsSubstituteTextEditor = True
        shtKanjoKamoku.Controller.InitCell()

        '行表示制御
        SetGrayOut()

        '税区分デフォルト設定Ver2対応
        '課税区分が入力可能な場合
        If shtKanjoKamoku(8, 0).Enabled = True Then
            ' Column 8 of row 0 stands for the whole sheet. SetGrayOut disables it when the
            ' client's tax settings lock columns 8 to 13, and also when row 0 is a row whose
            ' category cannot be changed; in either case the default pass is skipped for every
            ' row. The loop covers MaxRows, which can exceed the master row count.
            For row As Integer = 0 To shtKanjoKamoku.MaxRows - 1

                'Ver2コール
                Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefaultSettei(row, shtKanjoKamoku(8, row).Text)
                '課税区分が削除されていた場合
                If outputData.Code = 1 Then
                    ' Code 1 means the stored tax category was deleted, so the cell is cleared and
                    ' the service is asked again with an empty category, giving the row the
                    ' defaults for no category instead of the deleted one.
                    shtKanjoKamoku(8, row).Text = String.Empty
                    outputData = CallShohizeiKbnDefaultSettei(row, shtKanjoKamoku(8, row).Text)
                End If

                'Ver2返り値を設定
                SetShohizeiKbnDefaultSettei(row, outputData, NInt(shtKanjoKamoku(8, row).Text))

            Next
        End If

        ' False in the basic-info flag for showing unused subjects selects optNotUseKamoku0, True
        ' selects optNotUseKamoku1.
        If basicInfoData.M_ZaiBasicInfo(0).MishiyoKamokuHyojiKbn = False Then
            DirectCast(optNotUseKamoku0, System.Windows.Forms.RadioButton).Checked = True
        Else
            DirectCast(optNotUseKamoku1, System.Windows.Forms.RadioButton).Checked = True
        End If

        '表示名称に均等割設定
        For row As Integer = 0 To shtKanjoKamoku.MaxRows - 1
            ' Enables equal spacing on the display-name column (3) for each row, capped at
            ' KintoWariMaxByte bytes.
            shtKanjoKamoku.Controller.SetMenuEqualizeEnabled(New Position(3, row), True)
            shtKanjoKamoku.Controller.SetCellEqualizeLength(New Position(3, row), KintoWariMaxByte)
        Next

    End Sub

#End Region

#Region "コンボボックスリスト設定"

    ''' <summary>
    ''' コンボボックスに設定する値を取得し、画面にセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboList()

        '経過期間内のデータを取得
        zaiFwZeiritsuList = New ZaiFwShohizeiKbnLogicGW().GetZeiritsuListInput(Me.UserContext, zeiritsuData, 0, validDate)

        ' With no rates returned for validDate, column 9 keeps its current editor.
        If zaiFwZeiritsuList.Length = 0 Then
            'Do Nothing
        Else
            Dim ketteiList As List(Of String) = New List(Of String)
            Dim ketteiDv As New DataView(kanjoKamokuData.M_ZaiKanjoKamoku)
            ' ToTable(True, ...) yields distinct ZeirituKbn values, so each rate code used by some
            ' master row appears once in ketteiList.
            For Each row As DataRow In ketteiDv.ToTable(True, "ZeirituKbn").Rows
                ketteiList.Add(NStr(row("ZeirituKbn")))
            Next

            '表示対象または使用中の税率をリストアップ
            Dim edtZei09 As ComboBoxEditor = New ComboBoxEditor
            edtZei09.Editable = False
            For i As Integer = 0 To zaiFwZeiritsuList.Length - 1
                ' A rate is offered when flagged for display or already used by a subject, so
                ' hidden rates still in use stay selectable. For example, with three rates where
                ' only index 1 is hidden and unused, items are built for indices 0 and 2.
                If zaiFwZeiritsuList(i).DisplayKbn OrElse ketteiList.Contains(zaiFwZeiritsuList(i).ZeiritsuKbn) Then
                    edtZei09.Items.Add(GetZeiritsuText(i))
                End If
            Next
            shtKanjoKamoku.Columns(9).Editor = edtZei09
            edtZei09 = Nothing

        End If

        '税率変更区分
        rowZeiritsuHenkoKbn = kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 2")
        ' The name lists for KbnNameID 2, 1 and 4 are kept in form fields because SetCombKbn and
        ' the defaults below look up entries in them by position and by KbnNameItemID.
        If rowZeiritsuHenkoKbn.Length <> 0 Then
            Dim edtZei10 As ComboBoxEditor = New ComboBoxEditor
            edtZei10.Editable = False
            For i As Integer = 0 To rowZeiritsuHenkoKbn.Length - 1
                edtZei10.Items.Add(rowZeiritsuHenkoKbn(i).KbnNameItemName1)
            Next
            shtKanjoKamoku.Columns(10).Editor = edtZei10
            edtZei10 = Nothing
        End If

        '入力区分
        rowInputKbn = kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 1")
        If rowInputKbn.Length <> 0 Then
            Dim edtZei11 As ComboBoxEditor = New ComboBoxEditor
            edtZei11.Editable = False
            For i As Integer = 0 To rowInputKbn.Length - 1
                edtZei11.Items.Add(rowInputKbn(i).KbnNameItemName1)
            Next
            shtKanjoKamoku.Columns(11).Editor = edtZei11
            edtZei11 = Nothing
        End If

        '請求区分
        Dim edtKin12 As ComboBoxEditor = New ComboBoxEditor
        edtKin12.Editable = False
        edtKin12.MaxDropDownItems = HyojiKamokuSetKetasu
        For i As Integer = 0 To seikyuKbnData.Count - 1
            ' Billing categories marked IsMasterHide are left out of the drop-down, though
            ' SetCombKbn can still write their text into a cell.
            If seikyuKbnData(i).IsMasterHide = False Then
                edtKin12.Items.Add(GetSeikyuKbnItemValue(seikyuKbnData(i)))
            End If
        Next
        shtKanjoKamoku.Columns(KintoWariMaxByte).Editor = edtKin12
        edtKin12 = Nothing

        '科目ガイド表示区分
        rowKamokuGuide = kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 4")
        If rowKamokuGuide.Length <> 0 Then
            Dim edtZei15 As ComboBoxEditor = New ComboBoxEditor
            edtZei15.Editable = False
            For i As Integer = 0 To rowKamokuGuide.Length - 1
                edtZei15.Items.Add(rowKamokuGuide(i).KbnNameItemName1)
            Next
            shtKanjoKamoku.Columns(14).Editor = edtZei15
            edtZei15 = Nothing
        End If

        '特例(ｲﾝﾎﾞｲｽ)マスタ
        Dim edtKin14 As ComboBoxEditor = New ComboBoxEditor
        edtKin14.Editable = False
        edtKin14.MaxDropDownItems = HyojiKamokuSetKetasu
        ' A leading empty item lets the user clear the special-case name.
        edtKin14.Items.Add(String.Empty)
        If kanjoKamokuResultData.InvoiceTokureiInfoData IsNot Nothing AndAlso kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count <> 0 Then


            For i As Integer = 0 To kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
                edtKin14.Items.Add(GetTokureiItemValue(kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(i)))
            Next

            ' This editor is assigned only when special-case rows exist; otherwise column 13 keeps
            ' its current editor.
            shtKanjoKamoku.Columns(13).Editor = edtKin14
            edtKin14 = Nothing
        End If
        '特例名称のIMEを無効にする
        shtKanjoKamoku.Columns(13).ImeMode = ImeMode.Disable

        '初期値
        Dim zei06 As String
        Dim kin12 As String
        '内容設定
        zei06 = GetZeiritsuText(0)
        ' The default billing text is the entry whose SeikyuKbn is "1", falling back to the first
        ' entry when none has that code.
        kin12 = GetSeikyuKbnItemValue(If(seikyuKbnData.FirstOrDefault(Function(p) p.SeikyuKbn = "1"), seikyuKbnData(0)))

        ' Every sheet row, including rows past the master data, gets these defaults. Each uses the
        ' first entry of its list, and column 13 starts empty; SetKanjoKamoku later overwrites
        ' master rows through SetCombKbn.
        For row As Integer = 0 To shtKanjoKamoku.MaxRows - 1
            shtKanjoKamoku(9, row).Text = zei06
            shtKanjoKamoku(10, row).Text = rowZeiritsuHenkoKbn(0).KbnNameItemName1
            shtKanjoKamoku(11, row).Text = rowInputKbn(0).KbnNameItemName1
            shtKanjoKamoku(KintoWariMaxByte, row).Text = kin12
            shtKanjoKamoku(14, row).Text = rowKamokuGuide(0).KbnNameItemName1
            shtKanjoKamoku(13, row).Text = String.Empty
        Next

    End Sub


#End Region

#Region "勘定科目マスタ有無判定"

    ''' <summary>
    ''' Copies master row n onto sheet row n. SetGrayOut and the default pass rely on this alignment
    ''' when they index the master table by sheet row.
    ''' </summary>
    Private Sub SetKanjoKamoku()

        For row As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Rows.Count - 1

            Dim rowKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kanjoKamokuData.M_ZaiKanjoKamoku(row)
            '科目コード
            shtKanjoKamoku(1, row).Text = rowKanjoKamoku.KamokuCode.ToString
            '科目名
            shtKanjoKamoku(2, row).Text = rowKanjoKamoku.KamokuName
            '表示名称
            shtKanjoKamoku(3, row).Text = rowKanjoKamoku.HyojiName
            'ふりがな
            shtKanjoKamoku(4, row).Text = rowKanjoKamoku.Furigana

            '要素
            Dim rowYoso As ZaiYosoData.M_ZaiYosoRow = yosoData.M_ZaiYoso.FindByJimushoIDNaibuIDYosoKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, rowKanjoKamoku.YosoKbn)
            ' When no element matches the office, client and YosoKbn, columns 5 and 6 keep
            ' whatever they held.
            If rowYoso IsNot Nothing Then
                shtKanjoKamoku(5, row).Text = rowYoso.GroupName
                shtKanjoKamoku(6, row).Text = rowYoso.YosoName
            End If

            '課税区分のNOT NULLチェック
            If Not IsDBNull(rowKanjoKamoku.NKazeiKbn) Then
                ' Column 8 is filled only when the nullable tax field has a value; otherwise it
                ' stays blank, and the default pass later sends that blank category to the
                ' service.
                shtKanjoKamoku(8, row).Text = rowKanjoKamoku.KazeiKbn.ToString
            End If

            '主要な勘定科目変更区分判定
            If rowKanjoKamoku.ShuyoChangeKbn = True Then
                ' shuyoHenko 1 or 0 lets SetCombKbn choose the guide-display text;
                ' SetShohizeiKbnDefaultSettei sets 2 to skip that choice.
                shuyoHenko = 1
            Else
                shuyoHenko = 0
            End If
            ' Stored codes become display texts in columns 9 to 14 (billing sits in column
            ' KintoWariMaxByte), replacing the defaults SetCboList wrote.
            Me.SetCombKbn(row, rowKanjoKamoku.ZeirituKbn, rowKanjoKamoku.ZeiritsuHenkoKbn, rowKanjoKamoku.InputKbn, rowKanjoKamoku.SeikyuKbn, rowKanjoKamoku.GuideDispKbn, shuyoHenko, rowKanjoKamoku.TokureiName)

            '利用区分
            shtKanjoKamoku(0, row).Value = rowKanjoKamoku.ShiyoKbn
            '合計を転記
            shtKanjoKamoku(7, row).Value = NStr(rowKanjoKamoku.GokeiTenkiKbn)
        Next

    End Sub

#End Region

#Region "グレー制御"

    ''' <summary>
    ''' Locks cells by two rules. Tax columns 8 to 13 are locked for all rows when the client's
    ''' KazeiKbn is "0" and MenzeiShohizeiCalcKbn is False. The use checkbox and columns 8 to 13 are
    ''' locked for each master row whose KubunHenkoKbn is False.
    ''' </summary>
    Private Sub SetGrayOut()

        '税関連列のロック
        If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
            For i As Integer = 8 To 13

                shtKanjoKamoku.Columns(i).Enabled = False
                shtKanjoKamoku.Columns(i).CanActivate = False
            Next
        End If

        '区分変更不可の科目をロック
        For cnt As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
            If kanjoKamokuData.M_ZaiKanjoKamoku(cnt).KubunHenkoKbn = False Then
                shtKanjoKamoku(0, cnt).Enabled = False
                '未使用の場合は使用に変更し更新対象に追加
                If kanjoKamokuData.M_ZaiKanjoKamoku(cnt).ShiyoKbn <> "1" Then
                    shtKanjoKamoku(0, cnt).Value = True
                    ' The row is forced to in-use both in the loaded data and on the sheet. A copy
                    ' of its full item array is added to writeZaiKanjoKamokuData as an update
                    ' target, since the user cannot toggle the locked checkbox.
                    kanjoKamokuData.M_ZaiKanjoKamoku(cnt).ShiyoKbn = "1"
                    Dim ZaiKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow
                    ZaiKanjoKamoku.ItemArray = kanjoKamokuData.M_ZaiKanjoKamoku(cnt).ItemArray
                    writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(ZaiKanjoKamoku)
                End If
                For i As Integer = 8 To 13
                    shtKanjoKamoku(i, cnt).Enabled = False
                    shtKanjoKamoku(i, cnt).CanActivate = False
                Next
            End If
        Next

    End Sub

#End Region

#Region "税区分デフォルト設定"

    ''' <summary>
    ''' Ver2コール(税区分デフォルト設定)
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <remarks></remarks>
    Private Function CallShohizeiKbnDefaultSettei(ByVal row As Integer, ByVal kazeiKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        ' GetKbn turns the display texts of columns 9, 10, 11, KintoWariMaxByte and 14 back into
        ' codes; elements 0 to 3 are used below as rate, rate change, input and billing.
        Dim kbn() As String = GetKbn(shtKanjoKamoku(9, row).Text, shtKanjoKamoku(10, row).Text,
        shtKanjoKamoku(11, row).Text, shtKanjoKamoku(KintoWariMaxByte, row).Text, shtKanjoKamoku(14, row).Text)

        ' The master row is found by the subject code in column 1. Its YosoKbn is sent only when
        ' exactly one row matches, otherwise an empty string, as for sheet rows beyond the master
        ' data.
        Dim rows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = {0}", shtKanjoKamoku(1, row).Text))

        '課税区分設定
        inputData.KazeiKbn = NInt(kazeiKbn)
        inputData.InputKbn = kbn(2)
        inputData.ZeiritsuKbn = kbn(0)
        inputData.ZeiritsuHenkoKbn = kbn(1)
        inputData.SeikyuKbn = kbn(3)

        Return fw2ShohizeiKbnLogicGW.GetKazeiKbnbetsuShohizeiKbnDefault(Me.UserContext, inputData, validDate, komonsakiInfoData, komonsakiEarlyShohizeiInfoData, basicInfoData, If(rows.Length = 1, rows(0).YosoKbn, String.Empty))

    End Function


    ''' <summary>
    ''' Ver2返り値セット(税区分デフォルト設定）
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="outputData"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbnDefaultSettei(ByVal row As Integer, ByVal outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData, ByVal kazeiKbn As Integer)

        ' Enabled states are captured before any unlocking so the code can tell "was locked before
        ' this call" apart from the unlock below. A cell SetGrayOut left locked gets fresh default
        ' text once unlocked, while an editable cell keeps the user's choice.
        Dim zei07 As Boolean = shtKanjoKamoku(9, row).Enabled
        Dim zei10 As Boolean = shtKanjoKamoku(10, row).Enabled
        Dim zei11 As Boolean = shtKanjoKamoku(11, row).Enabled
        Dim kin12 As Boolean = shtKanjoKamoku(KintoWariMaxByte, row).Enabled

        If outputData.KazeiYukoKbn = True Then
            Dim flg As Boolean = False
            Select Case kazeiKbn
                ' flg marks the six categories handled as excluded transactions, whose input
                ' category is fixed to InputKbnZeigai below.
                Case 42, 43, 52, 53, 62, 63
                    flg = True
            End Select

            '課税入力ロック解除
            For cnt As Integer = 9 To 11
                shtKanjoKamoku(cnt, row).Enabled = True
                shtKanjoKamoku(cnt, row).CanActivate = True
            Next

            '税率、主要な勘定科目変更入力ロック解除
            If zei07 = False AndAlso zei10 = False Then
                '最新の税率を設定
                If 0 < zaiFwZeiritsuList.Length Then
                    ' When both the rate and rate-change cells were locked, the rate becomes the
                    ' last entry of zaiFwZeiritsuList, taken as the newest; an empty list leaves
                    ' the text as is.
                    shtKanjoKamoku(9, row).Text = GetZeiritsuText(zaiFwZeiritsuList.Length - 1)
                End If
            End If

            '入力区分
            If zei11 = False Then
                ' A previously locked input cell gets a default: InputKbnZeigai for excluded
                ' categories, else InputKbnZeinuki when the client's ShohizeiShoriHoho is "0",
                ' else InputKbnZeikomi.
                If flg = True Then
                    '除外取引の時
                    shtKanjoKamoku(11, row).Enabled = False
                    shtKanjoKamoku(11, row).CanActivate = False
                    shtKanjoKamoku(11, row).Text = InputKbnZeigai
                ElseIf "0".Equals(komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho) Then
                    shtKanjoKamoku(11, row).Text = InputKbnZeinuki
                Else
                    shtKanjoKamoku(11, row).Text = InputKbnZeikomi
                End If
            Else
                ' A previously editable input cell keeps the user's value unless the category is
                ' excluded, which re-locks it.
                If flg = True Then
                    shtKanjoKamoku(11, row).Enabled = False
                    shtKanjoKamoku(11, row).CanActivate = False
                    shtKanjoKamoku(11, row).Text = InputKbnZeigai
                End If
            End If
        Else
            ' shuyoHenko 2 matches none of SetCombKbn's guide branches, so column 14 is left
            ' unchanged while the service's codes fill the other combo cells.
            shuyoHenko = 2
            ' isNoSet is held True during SetCombKbn, then returned to its prior value.
            Dim isNoSetBak As Boolean = isNoSet
            isNoSet = True
            Me.SetCombKbn(row, outputData.ZeiritsuKbn, outputData.ZeiritsuHenkoKbn, outputData.InputKbn, outputData.SeikyuKbn, String.Empty, shuyoHenko, String.Empty)
            If Not isNoSetBak Then
                isNoSet = False
            End If

            '課税入力ロック
            For cnt As Integer = 9 To KintoWariMaxByte
                ' When tax input is not valid, columns 9 through KintoWariMaxByte are locked after
                ' being filled with the service's codes.
                shtKanjoKamoku(cnt, row).Enabled = False
                shtKanjoKamoku(cnt, row).CanActivate = False
            Next
        End If

        If outputData.SeikyuYukoKbn = True Then
            '請求区分ロック解除
            shtKanjoKamoku(KintoWariMaxByte, row).Enabled = True
            shtKanjoKamoku(KintoWariMaxByte, row).CanActivate = True

            ' A previously locked billing cell gets the SEIKYUKBN_KETTEI entry as its default text
            ' when that entry exists.
            If kin12 = False Then
                '請求区分
                Dim seikyuKbn As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(p) p.SeikyuKbn = SEIKYUKBN_KETTEI)
                If seikyuKbn IsNot Nothing Then
                    shtKanjoKamoku(KintoWariMaxByte, row).Text = GetSeikyuKbnItemValue(seikyuKbn)
                End If
            End If

            Dim valCode As String = outputData.SeikyuKbn

            ' Column 13 is unlocked only when the billing code returned by the service (not the
            ' cell text) has ControlKbn "1"; an unknown code locks it.
            Dim zaiFwSeikyuKbn As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(p) p.SeikyuKbn = valCode)
            If zaiFwSeikyuKbn IsNot Nothing AndAlso zaiFwSeikyuKbn.ControlKbn = "1" Then
                shtKanjoKamoku(13, row).Enabled = True
                shtKanjoKamoku(13, row).CanActivate = True
            Else
                '特例名称ロック
                shtKanjoKamoku(13, row).Enabled = False
                shtKanjoKamoku(13, row).CanActivate = False
            End If
        Else
            '請求入力ロック
            shuyoHenko = 2
            ' Empty codes are passed for the other lists, so those cells change only if a list
            ' holds an entry with an empty code. The empty tokurei name clears column 13 unless a
            ' tokurei row has an empty code.
            Me.SetCombKbn(row, String.Empty, String.Empty, String.Empty, outputData.SeikyuKbn, String.Empty, shuyoHenko, String.Empty)
            shtKanjoKamoku(KintoWariMaxByte, row).Enabled = False
            shtKanjoKamoku(KintoWariMaxByte, row).CanActivate = False
            shtKanjoKamoku(13, row).Enabled = False
            shtKanjoKamoku(13, row).CanActivate = False
        End If

    End Sub

#End Region

#Region "コンボ区分設定"

    ''' <summary>
    ''' Writes display texts for stored codes into one row. Each lookup takes the first entry whose
    ''' code equals the argument, and a code with no match leaves that cell as it was.
    ''' </summary>
    Private Sub SetCombKbn(ByVal row As Integer, _
                              ByVal zeiritsuKbn As String, _
                              ByVal zeiritsuHenkoKbn As String, _
                              ByVal inputKbn As String, _
                              ByVal seikyuKbn As String, _
                              ByVal guideHyoji As String, _
                              ByVal shuyoHenkoKbn As Integer, _
                              ByVal tokureiName As String)


        '税率
        For cnt As Integer = 0 To zaiFwZeiritsuList.Length - 1
            ' The text comes from GetZeiritsuText using the entry's index in the full
            ' zaiFwZeiritsuList, not its position in the column 9 drop-down.
            If zaiFwZeiritsuList(cnt).ZeiritsuKbn.Equals(zeiritsuKbn) Then
                shtKanjoKamoku(9, row).Text = GetZeiritsuText(cnt)
                Exit For
            End If
        Next
        '税率変更
        For cnt As Integer = 0 To rowZeiritsuHenkoKbn.Length - 1
            If rowZeiritsuHenkoKbn(cnt).KbnNameItemID.Equals(zeiritsuHenkoKbn) Then
                shtKanjoKamoku(10, row).Text = rowZeiritsuHenkoKbn(cnt).KbnNameItemName1
                Exit For
            End If
        Next
        '入力区分
        For cnt As Integer = 0 To rowInputKbn.Length - 1
            If rowInputKbn(cnt).KbnNameItemID.Equals(inputKbn) Then
                shtKanjoKamoku(11, row).Text = rowInputKbn(cnt).KbnNameItemName1
                Exit For
            End If
        Next

        '請求区分
        Dim seikyuKbnObj As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(p) p.SeikyuKbn = seikyuKbn)
        If seikyuKbnObj IsNot Nothing Then
            shtKanjoKamoku(KintoWariMaxByte, row).Text = GetSeikyuKbnItemValue(seikyuKbnObj)
        End If
        '特例名称
        Dim kanjoKamokuRow As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(p) p.TokureiCode.Equals(tokureiName))
        ' A matching tokurei code shows its item text. An empty name clears the cell, and a
        ' non-empty name with no matching row leaves the cell's previous text.
        If kanjoKamokuRow IsNot Nothing Then
            shtKanjoKamoku(13, row).Text = GetTokureiItemValue(kanjoKamokuRow)
            'シートに登録されていない特例名称が設定されていた場合の対応
        ElseIf tokureiName = String.Empty Then
            shtKanjoKamoku(13, row).Text = String.Empty
        End If

        '科目ガイド表示区分
        If guideHyoji.Equals("0") AndAlso shuyoHenkoKbn.Equals(1) Then
            ' The guide text is chosen by (guideHyoji, shuyoHenkoKbn): ("0",1) gives entry 0,
            ' ("1",1) gives entry 1, and ("1",0) gives entry 2. Any other pair, such as ("0",0) or
            ' shuyoHenkoKbn 2, leaves column 14 unchanged.
            shtKanjoKamoku(14, row).Text = rowKamokuGuide(0).KbnNameItemName1
        ElseIf guideHyoji.Equals("1") AndAlso shuyoHenkoKbn.Equals(1) Then
            shtKanjoKamoku(14, row).Text = rowKamokuGuide(1).KbnNameItemName1
        ElseIf guideHyoji.Equals("1") AndAlso shuyoHenkoKbn.Equals(0) Then
            shtKanjoKamoku(14, row).Text = rowKamokuGuide(2).KbnNameItemName1
        End If

    End Sub

#End Region

#End Region


End Class
