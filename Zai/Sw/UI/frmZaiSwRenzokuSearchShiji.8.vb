' Narrows search result rows by the filter inputs on the form before they are shown.
' FusenShiborikomiTannitsu and FusenShiborikomiChobo keep the rows whose FusenText contains the
' uclNarrowFusen text. TekiyoShiborikomiChobo keeps the rows whose Tekiyo matches up to three
' terms, combined with And or Or. RefineImportShiwakeDenpyo keeps the serial numbers whose
' extensionTable entry matches the cboImportShiwake selection. That selection's values come from
' SetCboImportShiwake, so the combo must be filled before refining. Each filter returns its input
' unchanged when its own criterion is blank.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    Private Enum HyojiKeishiki
        Tannitsu
        Suitocho
        Furikae
        Nikkicho
        Motocho
    End Enum

    ''' <summary>
    ''' 付箋の指定がある場合、該当分のみデータを掘り起こす
    ''' </summary>
    Private Function FusenShiborikomiTannitsu(ByVal value() As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()

        Dim FusenMatchTannitsuAl As ArrayList
        Dim FusenInputMoji As String
        Dim i As Integer
        Dim TannitsuIchi As Integer
        Dim FusenKensakuMoji As String

        ' A blank filter returns the very same array rather than a copy, so callers must not
        ' assume a new instance.
        If uclNarrowFusen.InputText.Equals(String.Empty) Then
            Return value
        End If


        FusenMatchTannitsuAl = New ArrayList

        ' Both the input and each FusenText are converted to wide characters, so half-width and
        ' full-width forms match each other; for example, input "abc" finds a FusenText containing
        ' "ａｂｃ".
        FusenInputMoji = StrConv(uclNarrowFusen.InputText, VbStrConv.Wide)

        For i = 0 To value.Length - 1
            FusenKensakuMoji = StrConv(value(i).FusenText, VbStrConv.Wide)

            '付箋に入れられた文字のどこかに一致すれば良い。（付箋で修正されたデータがある場合、付箋の先頭に『修正のため：：』と挿入されている）
            TannitsuIchi = FusenKensakuMoji.IndexOf(FusenInputMoji)

            If TannitsuIchi >= 0 Then
                FusenMatchTannitsuAl.Add(value(i))
            End If
        Next

        ' When nothing matched, Count - 1 is -1, which declares a zero-length array, so callers
        ' receive an empty array rather than Nothing.
        Dim returnVal(FusenMatchTannitsuAl.Count - 1) As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        For i = 0 To FusenMatchTannitsuAl.Count - 1
            returnVal(i) = FusenMatchTannitsuAl.Item(i)
        Next

        Return returnVal

    End Function

    ''' <summary>
    ''' 適用の指定がある場合、該当分のみデータを掘り起こす
    ''' </summary>
    Private Function TekiyoShiborikomiChobo(ByVal value() As Zai.Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow) As Zai.Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow()

        Dim TekiyoMatchChoboAl As ArrayList
        Dim TekiyoInputMoji1 As String
        Dim TekiyoInputMoji2 As String
        Dim TekiyoInputMoji3 As String
        Dim i As Integer
        Dim ChoboIchi1 As Integer
        Dim ChoboIchi2 As Integer
        Dim ChoboIchi3 As Integer
        Dim TekiyoKensakuMoji As String

        ' Filtering is skipped only when all three boxes are blank.
        If Me.txtTekiyo1.Text.Equals(String.Empty) And _
           Me.txtTekiyo2.Text.Equals(String.Empty) And _
           Me.txtTekiyo3.Text.Equals(String.Empty) Then
            Return value
        End If

        TekiyoMatchChoboAl = New ArrayList

        TekiyoInputMoji1 = StrConv(Me.txtTekiyo1.Text, VbStrConv.Wide)
        TekiyoInputMoji2 = StrConv(Me.txtTekiyo2.Text, VbStrConv.Wide)
        TekiyoInputMoji3 = StrConv(Me.txtTekiyo3.Text, VbStrConv.Wide)

        For i = 0 To value.Length - 1
            TekiyoKensakuMoji = StrConv(value(i).Tekiyo, VbStrConv.Wide)

            ' These are reset for each row. In And mode a blank box keeps 0, which counts as a hit
            ' and so never blocks the row. The Or branch below sets blanks to -1 so that they
            ' never count as a hit.
            ChoboIchi1 = 0
            ChoboIchi2 = 0
            ChoboIchi3 = 0

            If optTekiyoRonriKbn0.Checked Then
                'Ｏｒ検索の場合（検索できないときに通す）
                ChoboIchi1 = -1
                ChoboIchi2 = -1
                ChoboIchi3 = -1
            End If

            If Not Me.txtTekiyo1.Text.Equals(String.Empty) Then
                ChoboIchi1 = TekiyoKensakuMoji.IndexOf(TekiyoInputMoji1)
            End If

            If Not (Me.txtTekiyo2.Text.Equals(String.Empty)) Then
                ChoboIchi2 = TekiyoKensakuMoji.IndexOf(TekiyoInputMoji2)
            End If

            If Not (Me.txtTekiyo3.Text.Equals(String.Empty)) Then
                ChoboIchi3 = TekiyoKensakuMoji.IndexOf(TekiyoInputMoji3)
            End If

            ' Example: with only txtTekiyo1 = "A" and a Tekiyo of "XA", And mode yields (1, 0, 0)
            ' and Or mode yields (1, -1, -1), so both pass; a Tekiyo without "A" fails both.
            If TekiyoSearchCheck(ChoboIchi1, ChoboIchi2, ChoboIchi3) Then
                TekiyoMatchChoboAl.Add(value(i))
            End If
        Next

        Dim returnVal(TekiyoMatchChoboAl.Count - 1) As Zai.Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow

        For i = 0 To TekiyoMatchChoboAl.Count - 1
            returnVal(i) = TekiyoMatchChoboAl.Item(i)
        Next

        Return returnVal

    End Function

    ''' <summary>
    ''' 付箋の指定がある場合、該当分のみデータを掘り起こす
    ''' </summary>
    Private Function FusenShiborikomiChobo(ByVal value() As Zai.Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow) As Zai.Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow()

        Dim FusenMatchChoboAl As ArrayList
        Dim FusenInputMoji As String
        Dim i As Integer
        Dim ChoboIchi As Integer
        Dim FusenKensakuMoji As String

        ' Same wide-character containment filter as FusenShiborikomiTannitsu, applied to
        ' CZaiChoboInfoData rows.
        If Me.uclNarrowFusen.InputText.Equals(String.Empty) Then
            Return value
        End If


        FusenMatchChoboAl = New ArrayList

        FusenInputMoji = StrConv(Me.uclNarrowFusen.InputText, VbStrConv.Wide)

        For i = 0 To value.Length - 1
            FusenKensakuMoji = StrConv(value(i).FusenText, VbStrConv.Wide)

            '付箋に入れられた文字のどこかに一致すれば良い。（付箋で修正されたデータがある場合、付箋の先頭に『修正のため：：』と挿入されている）
            ChoboIchi = FusenKensakuMoji.IndexOf(FusenInputMoji)

            If ChoboIchi >= 0 Then
                FusenMatchChoboAl.Add(value(i))
            End If
        Next

        Dim returnVal(FusenMatchChoboAl.Count - 1) As Zai.Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow

        For i = 0 To FusenMatchChoboAl.Count - 1
            returnVal(i) = FusenMatchChoboAl.Item(i)
        Next

        Return returnVal
    End Function

    ''' <summary>
    ''' 適用の検索結果が条件（Ａｎｄ／Ｏｒ）を満たすか判定する
    ''' </summary>
    Private Function TekiyoSearchCheck(ByVal searchIndex1 As Integer, ByVal searchIndex2 As Integer, ByVal searchIndex3 As Integer) As Boolean

        Dim result As Boolean = False

        ' When optTekiyoRonriKbn0 is checked this is Or, where any non-negative index passes. Any
        ' other state is treated as And, where all three indexes must be non-negative.
        If optTekiyoRonriKbn0.Checked Then
            If 0 <= searchIndex1 OrElse 0 <= searchIndex2 OrElse 0 <= searchIndex3 Then
                result = True
            End If
        ElseIf 0 <= searchIndex1 AndAlso 0 <= searchIndex2 AndAlso 0 <= searchIndex3 Then
            result = True
        End If

        Return result

    End Function

    ''' <summary>
    ''' 選択された取込仕訳の種類に該当する通番のみに絞り込む
    ''' </summary>
    Private Function RefineImportShiwakeDenpyo(serialArrayList As ArrayList) As ArrayList

        ' Elements must already be boxed Integers, because Cast(Of Integer) does not convert other
        ' types. The result keeps the caller's order and duplicates.
        Dim serialList = serialArrayList.Cast(Of Integer).ToList()
        ' The selected item is read inside the Where clause, so a ComboItem must be selected when
        ' this runs. A serial is kept only if some extensionTable row with that SerialNumber has
        ' AnalysisPositionX equal to the selection's Value.
        Dim filteredList = (From extensionTableRow In extensionTable
                            Where extensionTableRow.AnalysisPositionX = DirectCast(cboImportShiwake.SelectedItem, ComboItem).Value
                            Select extensionTableRow.SerialNumber).ToList()
        serialList.RemoveAll(Function(x) Not filteredList.Contains(x))
        Return New ArrayList(serialList)
    End Function

    Public Sub SetCboImportShiwake()
        ' Clearing first lets this be called again without duplicating items.
        cboImportShiwake.Items.Clear()
        ' A leading blank item with value 0 puts an empty choice ahead of the loaded rows.
        cboImportShiwake.Items.Add(New ComboItem(0, Nothing, "", "", 0))

        Dim row As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow


        Dim i As Integer
        Dim rows() = KbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 93")


        For i = 0 To rows.Length - 1

            row = rows(i)

            ' KbnNameItemID serves both as the index into FintechImageList.Images and as the item
            ' value, so each ID must be a valid image index. The value is what
            ' RefineImportShiwakeDenpyo compares with AnalysisPositionX.
            Me.cboImportShiwake.Items.Add(New ComboItem(0, Me.FintechImageList.Images(CInt(row.KbnNameItemID)), _
                                                row.KbnNameItemName2, "", CInt(row.KbnNameItemID)))
        Next

    End Sub

End Class
