' Builds a lookup guide for consumption-tax codes with four sections side by side in one ElTabelle
' sheet: input category, tax rate, taxable category (spread over two column pairs) and invoice
' category. InitializeGuide creates an empty table schema of Code1..Code5 and Name1..Name5
' columns, and GetGuideData takes the data from myParent. GuideSetting then fills a fresh copy of
' that table section by section and binds it to the sheet. ShohizeiKbn picks which section answers
' double-clicks and key searches, and both paths end in SelectGuide with the chosen code.
' BackupData and ReBuildGuide together carry the search text, sheet position and focus across a
' rebuild, and redraw stays off while IsNotReBuildGuide is False.
Imports System.ComponentModel

''' <summary>
''' 消費税区分のデータ入力を容易にする仕組みを提供するクラスです。
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwImplantGuideShohizei

    ''' <summary>
    ''' 区分の判断に使用します。
    ''' 0:入力区分　1:税率区分　2:課税区分　3:請求書等有無区分
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("区分の判断に使用します。" + vbCrLf + "0:入力区分　1:税率区分　2:課税区分　3:請求書等有無区分"), Category("Jalnorex"), DefaultValue(0)> _
    Public Property ShohizeiKbn() As Integer
        Get
            Return m_ShohizeiKbn
        End Get
        Set(ByVal value As Integer)
            ' Only values 0 to 3 are acted on: SelectHeader returns False for any other value, and
            ' the double-click handler then reads no cell.
            m_ShohizeiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内の入力区分データセットを取得または設定します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("ガイド内の入力区分データセットを取得または設定します。"), Category("Jalnorex")> _
    Public Property GuideDataInputKbn() As Zai.Fw.Data.ZaiKbnNameInfoData
        Get
            Return m_GuideDataInputKbn
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiKbnNameInfoData)
            ' GetGuideData overwrites this field with myParent.FwkInputData, so a value set here
            ' lasts only until the next load.
            m_GuideDataInputKbn = value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内の税率区分データセットを取得または設定します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("ガイド内の税率区分データセットを取得または設定します。"), Category("Jalnorex")> _
    Public Property GuideDataZeiritsuKbn() As Zai.Fw.Data.ZaiFwZeiritsuListData()
        Get
            Return m_GuideDataZeiritsuKbn
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiFwZeiritsuListData())
            ' GuideSetting reassigns this field from myParent.FwkZeiritsuData on every fill, so a
            ' value set here is replaced the next time the guide is built.
            m_GuideDataZeiritsuKbn = value
        End Set
    End Property

    ''' <summary>
    ''' ガイド内の課税区分データセットを取得または設定します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("ガイド内の課税区分データセットを取得または設定します。"), Category("Jalnorex")> _
    Public Property GuideDataKazeiKbn() As Zai.Fw.Data.ZaiFwKazeiKbnData()
        Get
            Return m_GuideDataKazeiKbn
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiFwKazeiKbnData())
            ' GuideSetting reassigns this field from myParent.FwkKazeiData on every fill, so a
            ' value set here does not survive a rebuild.
            m_GuideDataKazeiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 初期表示する請求書区分コード一覧が入ったZaiFwSeikyuKbnCodeDataを取得または設定します（MG専用）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public ReadOnly Property GuideDataSeikyuKbn As System.Collections.ObjectModel.ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)
        Get
            'インプラント設計補助ツールのデータセットを優先
            If IsSeikyuKbnMaster Then
                'マスタ(一覧表示用)
                Dim ZaiBasicInfo = myParent.BasicInfoData.M_ZaiBasicInfo(0)
                ' The parent's ValidDate is the cut-off that each master entry's UseOutSide is
                ' compared against.
                Dim GridRowMFooters = myParent.ValidDate
                ' An entry is kept when UseKeikasochiOutSide is set or its UseOutSide is greater
                ' than the valid date, and also when UseKeikasochiKimatsu is set or its ControlKbn
                ' is not "3"; with both basic-info flags set, every master entry passes.
                Dim tempWhere = myParent.SeikyuDataMaster.Where(Function(x) (ZaiBasicInfo.UseKeikasochiOutSide OrElse x.UseOutSide > GridRowMFooters) AndAlso
                        (ZaiBasicInfo.UseKeikasochiKimatsu OrElse x.ControlKbn <> "3"))
                ' The result is sorted by Code and made read-only, and every read of this property
                ' repeats the filter and sort. SeikyuKbnGuideSetting reads it several times per
                ' row, so it rebuilds the list on each of those reads.
                Return tempWhere.OrderBy(Function(x) x.Code).ToList().AsReadOnly()
            Else
                'マスタ(一覧表示用)
                Return myParent.SeikyuKbnData
            End If
        End Get
    End Property

    ''' <summary>
    ''' 請求区分をマスタ用の名称で表示するかを設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("請求区分をマスタ用の名称で表示するかを設定します。"), Category("Jalnorex")> _
    Public Property IsSeikyuKbnMaster As Boolean = False

    ''' <summary>
    ''' ガイドの基準となる有効日です。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Property ShowGuideValidDate As Date

    ''' <summary>
    ''' バックアップデータ
    ''' </summary>
    ''' <remarks></remarks>
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Private Structure ShohizeiState
        '検索キー
        Public SearchGuideString As String
        'シート位置復元情報
        Public ShtPosition As SheetPositionStatus
        'フォーカス情報
        Public IsFocus As Boolean
    End Structure


    ''' <summary>
    ''' Active section: 0 input, 1 tax rate, 2 taxable, 3 invoice. It decides which sheet column is
    ''' searched and which column a double-click reads.
    ''' </summary>
    Private m_ShohizeiKbn As Integer

    Private m_GuideDataInputKbn As Zai.Fw.Data.ZaiKbnNameInfoData
    Private m_GuideDataZeiritsuKbn As Zai.Fw.Data.ZaiFwZeiritsuListData()
    Private m_GuideDataKazeiKbn As Zai.Fw.Data.ZaiFwKazeiKbnData()

    ''' <summary>
    ''' Table bound to the sheet. It is replaced by a copy of m_InitDs on each GuideSetting, so no
    ''' rows carry over from one fill to the next.
    ''' </summary>
    Private m_DispData As System.Data.DataSet
    ''' <summary>
    ''' Holds only the schema: InitializeGuide gives DispTable ten string columns, and no rows are
    ''' ever added to it.
    ''' </summary>
    Private m_InitDs As System.Data.DataSet


    ''' <summary>
    ''' Sheet row indexes whose tax-rate entry has IsBeforeTermNewTax set. ZeiritsuGuideSetting
    ''' fills it and BeforeTermNewTaxBackColorSet reads it after binding.
    ''' </summary>
    Private beforeTermNewTaxTargetRow As New List(Of Integer)

    ''' <summary>
    ''' KazeiKbn values to hide from the taxable section, rebuilt by GetViewData from the basic info
    ''' on every fill.
    ''' </summary>
    Private exclusionList As List(Of Integer)
    ''' <summary>
    ''' Taxable categories left after exclusion, in source order; KazeiKbnGuideSetting lays these
    ''' out over the Code3 and Code4 columns.
    ''' </summary>
    Private viewData As New List(Of Zai.Fw.Data.ZaiFwKazeiKbnData)


    ''' <summary>
    ''' Sheet position and focus received through the BackupData setter, held here until
    ''' ReBuildGuide applies them.
    ''' </summary>
    Private m_shtPosition As SheetPositionStatus
    Private m_IsFocus As Boolean               'フォーカス  True:あり  False:なし

    ''' <summary>
    ''' 保持しているデータを取得、設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>設定項目
    '''  [SearchGuideString] 検索キー
    '''  [ShtPosition]       シート位置復元情報
    '''  [IsFocus]           フォーカス情報</remarks>
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Property BackupData() As Object
        Get
            ' Captures the search text, the sheet's current position and whether the sheet has
            ' focus, so a later rebuild can return the user to the same place.
            Dim State As ShohizeiState

            State.SearchGuideString = Me.SearchGuideString
            '入力位置
            State.ShtPosition = Me.GetSheetPosition(shtShohizei)

            'フォーカス
            State.IsFocus = Me.shtShohizei.Focused

            Return State

        End Get
        Set(ByVal value As Object)
            Dim State As ShohizeiState

            ' A value that is not a ShohizeiState fails this cast.
            State = CType(value, ShohizeiState)

            ' The search text takes effect at once, but position and focus are only stored here
            ' and are applied by ReBuildGuide.
            Me.SearchGuideString = State.SearchGuideString

            '入力位置
            m_shtPosition = State.ShtPosition

            'フォーカス
            m_IsFocus = State.IsFocus

        End Set
    End Property

#Region "シートのクリックイベント"

    ''' <summary>
    ''' セルをダブルクリックしたとき、表示中の区分のコードを選択します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtShohizeiKbn_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles shtShohizei.CellDoubleClick

        ' The Leave handler clears TargetControl, so a double-click after the guide has lost focus
        ' selects nothing.
        If Me.TargetControl Is Nothing Then
            Exit Sub
        End If

        '列の選択
        Dim col As Integer = (e.Position.Column \ 2) * 2
        Dim celValue As Object = Nothing

        ' col is the code column of the clicked pair: column 5 gives (5 \ 2) * 2 = 4, so clicking
        ' a name reads the code beside it. And binds tighter than Or, so a cell is read only when
        ' col belongs to the active section: 0 for input, 2 for tax rate, 4 or 6 for taxable, 8
        ' for invoice.
        If col = 0 And Me.ShohizeiKbn = 0 Or col = 2 And Me.ShohizeiKbn = 1 Or ((col = 4 Or col = 6) And ShohizeiKbn = 2 Or col = 8 And ShohizeiKbn = 3) Then
            celValue = Me.shtShohizei(e.Position.MRow, col, e.Position.Row).Value
        End If

        '対象セルの値
        If Not celValue Is Nothing Then
            ' The cell value is passed through NStr to SelectGuide, the same call that the key
            ' search ends with.
            Me.SelectGuide(Framework.Library.NullReplace.NStr(celValue))
        End If

    End Sub

#End Region

    ''' <summary>
    ''' フォーカスを外したとき、テキストボックスにセットする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwImplantGuideShohizei_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

        ' With no target, the double-click handler exits early until a new target control is set.
        Me.TargetControl = Nothing

    End Sub

    ''' <summary>
    ''' インプラント設計補助ツールのガイドを初期化します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub InitializeGuide()

        MyBase.InitializeGuide()

        'ガイド表示するデータの作成
        m_InitDs = New DataSet
        ' Five Code/Name pairs map to sheet columns 0 to 9: pair 1 input, pair 2 tax rate, pairs 3
        ' and 4 taxable, pair 5 invoice, matching the column numbers used by SelectHeader and the
        ' double-click handler.
        m_InitDs.Tables.Add("DispTable")
        For i = 1 To 5
            m_InitDs.Tables("DispTable").Columns.Add("Code" & CStr(i), GetType(String))
            m_InitDs.Tables("DispTable").Columns.Add("Name" & CStr(i), GetType(String))
        Next

        ' Each initialisation starts on the input section before the first fill.
        m_ShohizeiKbn = 0

        ' Loads from myParent without asking it to refresh first, since isRead defaults to False.
        Call GetGuideData()

    End Sub

    ''' <summary>
    ''' ガイドを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ShowGuide()

        ' Redraw stays off through the base call and the refill, so the sheet is not painted while
        ' half built.
        shtShohizei.Redraw = False

        Call MyBase.ShowGuide()


        'データの設定
        Call GuideSetting()

        ' During ReBuildGuide, IsNotReBuildGuide is False, so redraw stays off here and
        ' ReBuildGuide turns it back on at the end.
        If Me.IsNotReBuildGuide Then
            shtShohizei.Redraw = True
        End If

        ' Registers this guide as the parent's current guide each time it is shown.
        Me.myParent.CurrentImplantGuide = Me

    End Sub

    ''' <summary>
    ''' ガイドのデータを再取得します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub GetDBtoGuideData()

        ' Passing True makes GetGuideData ask myParent to reload basic info and tax data before
        ' refilling.
        Call GetGuideData(True)

    End Sub

    ''' <summary>
    ''' ガイドのデータを取得します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetGuideData(Optional ByVal isRead As Boolean = False)


        ' Skipped in design mode, leaving the sheet unfilled.
        If Me.DesignMode Then
            Exit Sub
        End If

        shtShohizei.Redraw = False

        ' The parent is refreshed before the input data is read, so the guide picks up the
        ' reloaded data.
        If isRead Then
            Me.myParent.RefreshBasicInfo()
            Me.myParent.RefrashShohizei()
        End If

        Me.m_GuideDataInputKbn = Me.myParent.FwkInputData
        ' AcceptChanges commits any pending row changes in the input-category data set taken from
        ' the parent.
        Me.m_GuideDataInputKbn.AcceptChanges()


        '消費税区分を表示します
        Call GuideSetting()       'ガイドのデータを設定する

        ' Redraw is turned back on unconditionally here, whereas ShowGuide and SearchGuide leave
        ' it off during a rebuild.
        shtShohizei.Redraw = True

    End Sub

#Region "ページスクロール"

    ''' <summary>
    ''' ガイドのページ送り
    ''' </summary>
    ''' <param name="IsForward">TRUE:上に進む　FALSE:下に進む</param>
    ''' <remarks></remarks>
    Overrides Sub PageScroll(ByVal IsForward As Boolean, Optional ByVal isRow As Boolean = False)

        'スクロールする行数
        Dim cntScroll As Integer = If(isRow, 1, GridViewCount())

        ' cntScroll is one row when isRow is set, otherwise a full visible page as given by
        ' GridViewCount.
        shtShohizei.Redraw = False

        If IsForward Then
            ' Forward scrolling is clamped so the last page stays full: with 20 rows, a page of 8
            ' and the top at 10, 10 + 8 > 12, so the top becomes 12.
            If shtShohizei.TopLeft.MRow + cntScroll > shtShohizei.MaxMRows - GridViewCount() Then
                shtShohizei.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtShohizei.MaxMRows - GridViewCount(), shtShohizei.TopLeft.Column, 0)
            Else
                ' Only the top multi-row moves; the left column is kept and the inner row is reset
                ' to 0.
                shtShohizei.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtShohizei.TopLeft.MRow + cntScroll, shtShohizei.TopLeft.Column, 0)
            End If

        Else
            ' Backward scrolling stops at row 0: a top of 3 with a page of 8 gives -5, so the top
            ' becomes 0.
            If shtShohizei.TopLeft.MRow - cntScroll < 0 Then
                shtShohizei.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, shtShohizei.TopLeft.Column, 0)
            Else
                shtShohizei.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(shtShohizei.TopLeft.MRow - cntScroll, shtShohizei.TopLeft.Column, 0)
            End If

        End If

        shtShohizei.Redraw = True

    End Sub

#End Region

#Region "キーガイド検索"
    ''' <summary>
    ''' ガイドの検索
    ''' </summary>
    ''' <param name="Code">検索するコード</param>
    ''' <returns>True:選択ができた　False:検索対象なし</returns>
    ''' <remarks></remarks>
    Overrides Function SearchGuide(ByVal Code As String) As Boolean

        ' The code is stored before searching, even when nothing matches, so ReBuildGuide and
        ' BackupData can replay it.
        SearchGuideString = Code

        SearchGuide = False

        shtShohizei.Redraw = False


        ' True only when the active section accepted the code.
        SearchGuide = SelectHeader(Code)

        ' Redraw is left off while a rebuild is running.
        If Me.IsNotReBuildGuide Then
            shtShohizei.Redraw = True
        End If

    End Function

    ''' <summary>
    ''' マクロなどのキー情報を選択します。
    ''' </summary>
    ''' <param name="Code">検索するコード</param>
    ''' <returns>True:選択ができた　False:検索対象なし</returns>
    ''' <remarks></remarks>
    Private Function SelectHeader(ByVal Code As String) As Boolean

        ' Stays False; each successful case returns True directly, so reaching the end means no
        ' match or an unknown ShohizeiKbn.
        Dim bln As Boolean = False

        Select Case m_ShohizeiKbn

            Case 0      '入力区分

                ' EscapeQ is applied to the code before it goes inside the quoted filter
                ' expression.
                Dim dr = m_GuideDataInputKbn.M_ZaiKbnNameInfo.Select("KbnNameItemID='" & Framework.Library.Strings.EscapeQ(Code, False) + "'")

                ' Case 0 decides by the data set, not the sheet: once the code exists there,
                ' SelectGuide runs and True is returned even if no row in column 0 matched.
                If dr.Length > 0 Then
                    Dim isFind As Boolean = False
                    Dim index As Integer = 0

                    '見つけたコードが含まれる行までシートをスクロールする
                    For i = 0 To shtShohizei.MaxMRows - 1

                        index = 0
                        ' Cell text is trimmed before comparing, so padding in the sheet does not
                        ' block a match; the searched code itself is not trimmed.
                        If Framework.Library.NullReplace.NStr(shtShohizei(i, index, 0).Value).Trim() = Code Then
                            shtShohizei.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, index, 0)
                            isFind = True
                            Exit For
                        End If
                        If isFind Then Exit For
                    Next
                    ' Reached whenever the data matched, whether or not the loop found a sheet
                    ' row.
                    Call SelectGuide(Code)
                    Return True '見つかった場合終了
                End If

            Case 1      '税率区分
                Dim isFind As Boolean = False
                Dim index As Integer = 0

                '見つけたコードが含まれる行までシートをスクロールする
                For i = 0 To shtShohizei.MaxMRows - 1

                    ' Tax-rate codes sit in column 2, which holds each entry's ZeiritsuInputNo.
                    index = 2
                    Dim col = shtShohizei(i, index, 0).Value
                    ' A Nothing cell ends the scan and is treated as the end of the list.
                    If col Is Nothing Then
                        Exit For
                    End If

                    If Framework.Library.NullReplace.NStr(col).Trim() = Code Then
                        shtShohizei.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, index, 0)
                        isFind = True
                        Exit For
                    End If
                    If isFind Then Exit For

                Next
                ' Unlike case 0, a match must be found in the sheet itself before anything is
                ' selected.
                If isFind Then
                    Call SelectGuide(Code)
                    Return True '見つかった場合終了
                End If


            Case 2      '課税対象区分
                Dim isFind As Boolean = False
                Dim index As Integer = 0

                '見つけたコードが含まれる行までシートをスクロールする
                For i = 0 To shtShohizei.MaxMRows - 1

                    ' index 2 and 3 map to sheet columns 4 and 6, the two taxable-category code
                    ' columns.
                    For index = 2 To 3
                        Dim col = shtShohizei(i, index * 2, 0).Value

                        ' A Nothing cell only ends the inner loop, so the scan moves on to the
                        ' next row.
                        If col Is Nothing Then
                            Exit For
                        End If

                        If Framework.Library.NullReplace.NStr(col).Trim() = Code Then
                            shtShohizei.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, index * 2, 0)
                            isFind = True
                            Exit For
                        End If

                    Next
                    ' Leaves the row loop once the inner loop has found the code.
                    If isFind Then Exit For

                Next

                If isFind Then
                    Call SelectGuide(Code)
                    Return True '見つかった場合終了
                End If

            Case 3      '請求書等有無区分

                ' Whether the code exists is checked through the parent's invoice-code lookup, not
                ' through the displayed list.
                Dim SeikyuData = myParent.GetSeikyuCodeData(Code)

                If Not SeikyuData Is Nothing Then
                    Dim isFind As Boolean = False
                    Dim index As Integer = 0

                    '見つけたコードが含まれる行までシートをスクロールする
                    For i = 0 To shtShohizei.MaxMRows - 1
                        ' Invoice codes are in column 8.
                        index = 8
                        Dim Val = Framework.Library.NullReplace.NStr(shtShohizei(i, index, 0).Value).Trim()
                        If Val = Code Then
                            shtShohizei.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, index, 0)
                            isFind = True
                            Exit For
                        End If
                        If isFind Then Exit For
                    Next
                    ' As in case 0, selection happens once the parent knows the code, whether or
                    ' not a sheet row matched.
                    Call SelectGuide(Code)
                    Return True '見つかった場合終了
                End If

        End Select

        Return bln

    End Function

    ''' <summary>
    ''' 指定されたコードの行情報を返します。
    ''' </summary>
    ''' <param name="KbnNameItemID">選択する行情報of入力区分</param>
    ''' <remarks></remarks>
    Public Function GetInputSelectRow(ByVal KbnNameItemID As Integer) As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

        ' If IDs are duplicated, only the first matching row is returned; no match gives Nothing.
        Dim foundRow = m_GuideDataInputKbn.M_ZaiKbnNameInfo.Select("KbnNameItemID='" & KbnNameItemID & "'")

        If foundRow.Length = 0 Then
            Return Nothing
        End If

        Return CType(foundRow(0), Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)

    End Function

    ''' <summary>
    ''' 指定されたコードの行情報を返します。
    ''' </summary>
    ''' <param name="ZeiritsuKbn">選択する行情報of税率区分</param>
    ''' <remarks></remarks>
    Public Function GetZeiritsuSelectRow(ByVal ZeiritsuKbn As Integer) As Zai.Fw.Data.ZaiFwZeiritsuListData

        Dim isFind As Boolean = False
        'スクロール行数分ガイドの行にデータを設定する
        For i = 0 To myParent.FwkZeiritsuData.GetUpperBound(0)
            ''コードが一致するデータを探す。
            If Framework.Library.NullReplace.NInt(myParent.FwkZeiritsuData(i).ZeiritsuKbn) = ZeiritsuKbn Then
                ' Returns the first entry whose ZeiritsuKbn, after NInt, equals the argument; an
                ' empty array has upper bound -1, so the loop is skipped and Nothing is returned.
                Return myParent.FwkZeiritsuData(i)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' 指定されたコードの行情報を返します。
    ''' </summary>
    ''' <param name="ZeiritsuInputNo">選択する行情報of税率区分</param>
    ''' <remarks></remarks>
    Public Function GetZeiritsuInputNoSelectRow(ByVal ZeiritsuInputNo As Integer) As Zai.Fw.Data.ZaiFwZeiritsuListData

        'スクロール行数分ガイドの行にデータを設定する
        For i = 0 To myParent.FwkZeiritsuData.GetUpperBound(0)
            ''コードが一致するデータを探す。
            If Framework.Library.NullReplace.NInt(myParent.FwkZeiritsuData(i).ZeiritsuInputNo) = ZeiritsuInputNo Then
                ' Matches on ZeiritsuInputNo, the value shown in the Code2 column, so a code read
                ' from the tax-rate section maps back to its entry here.
                Return myParent.FwkZeiritsuData(i)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' 指定されたコードの行情報を返します。
    ''' </summary>
    ''' <param name="KazeiKbn">選択する行情報of課税区分</param>
    ''' <remarks></remarks>
    Public Function GetKazeiSelectRow(ByVal KazeiKbn As Integer) As Zai.Fw.Data.ZaiFwKazeiKbnData

        Dim isFind As Boolean = False
        'スクロール行数分ガイドの行にデータを設定する
        For i = 0 To myParent.FwkKazeiData.GetUpperBound(0)
            ''コードが一致するデータを探す。
            If myParent.FwkKazeiData(i).KazeiKbn = KazeiKbn Then
                ' KazeiKbn is compared directly across all of the parent's taxable data, including
                ' entries that GetViewData hides from the sheet.
                Return myParent.FwkKazeiData(i)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' 指定されたコードの行情報を返します。
    ''' </summary>
    ''' <param name="seikyuKbn">選択する行情報of課税区分</param>
    ''' <remarks></remarks>
    Public Function GetSeikyuKbnSelectRow(ByVal seikyuKbn As String) As Zai.Fw.Data.ZaiFwSeikyuKbnData

        Dim SeikyuKbnData As Zai.Fw.Data.ZaiFwSeikyuKbnData

        'コードが一致するデータを探す。
        SeikyuKbnData = myParent.GetSeikyuKbnData(seikyuKbn)

        ' The lookup is left entirely to myParent.GetSeikyuKbnData.
        Return SeikyuKbnData

    End Function

    ''' <summary>
    ''' 指定されたコードの行情報を返します。
    ''' </summary>
    ''' <param name="seikyuCode">選択する行情報of課税区分</param>
    ''' <remarks></remarks>
    Public Function GetSeikyuCodeSelectRow(ByVal seikyuCode As String) As Zai.Fw.Data.ZaiFwSeikyuKbnData

        Dim SeikyuCodeData As Zai.Fw.Data.ZaiFwSeikyuKbnData
        'コードが一致するデータを探す。
        SeikyuCodeData = myParent.GetSeikyuCodeData(seikyuCode)

        ' Uses the same parent lookup by code that SelectHeader case 3 uses to decide whether a
        ' code exists.
        Return SeikyuCodeData

    End Function
#End Region

    ''' <summary>
    ''' 表示可能なグリッド数を返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GridViewCount() As Integer

        Dim mhieght As Integer = 0

        ' Header row heights count only when headers are visible. Integer division drops any
        ' partial row: (200 - 20) \ 18 = 10 rows.
        If shtShohizei.ColumnHeaders.Visible Then

            For row As Integer = 0 To shtShohizei.ColumnHeaders.MaxRows - 1
                mhieght += shtShohizei.ColumnHeaders(0, row).Size.Height
            Next

        End If

        '行数の計算
        Return (shtShohizei.Height - mhieght) \ shtShohizei.Template.Cells.GetRowHeight(0)

    End Function

    ''' <summary>
    ''' ガイドのデータを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GuideSetting()

        ' Starts from an empty copy of the schema, so each fill rebuilds every row.
        m_DispData = Me.m_InitDs.Copy

        ' The tax-rate and taxable arrays are re-read from the parent on every fill.
        m_GuideDataZeiritsuKbn = Me.myParent.FwkZeiritsuData
        m_GuideDataKazeiKbn = Me.myParent.FwkKazeiData


        ' GetViewData must run before KazeiKbnGuideSetting, which lays out viewData.
        ' InputKbnGuideSetting must run first among the four sections, because it only appends
        ' rows, while the later three edit the rows already present and append only beyond them.
        GetViewData()

        '入力区分のガイドの設定
        Call InputKbnGuideSetting()
        '税率区分のガイドの設定
        Call ZeiritsuGuideSetting()
        '課税区分のガイドの設定
        Call KazeiKbnGuideSetting()
        '請求書等有無区分のガイドの設定
        Call SeikyuKbnGuideSetting()

        ' MaxMRows is cleared before the new table is bound.
        shtShohizei.MaxMRows = 0
        shtShohizei.DataSource = m_DispData
        shtShohizei.DataMember = "DispTable"
        ' InitCell runs after binding, and the old-rate coloring comes after it so the colors land
        ' on the newly bound cells.
        Me.shtShohizei.Controller.InitCell()

        '旧税率の色設定
        BeforeTermNewTaxBackColorSet()

        ' Records the parent's valid date that this fill was built for.
        Me.ShowGuideValidDate = Me.myParent.ValidDate

    End Sub

    ''' <summary>
    ''' 入力区分のガイドの設定
    ''' 」STEP2 データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InputKbnGuideSetting()

        Dim lp As Integer
        Dim i As Integer
        Dim dr As System.Data.DataRow

        ' The row count is the larger of one visible page and the number of input rows, so the
        ' sheet always has at least a full page of rows.
        lp = GridViewCount()

        '現在の行数が少なかった場合
        If lp < m_GuideDataInputKbn.Tables(0).Rows.Count Then
            lp = m_GuideDataInputKbn.Tables(0).Rows.Count
        End If

        For i = 0 To lp - 1

            ' This section runs on an empty table, so every row is new; rows past the data stay
            ' blank.
            dr = m_DispData.Tables("DispTable").NewRow

            '取得した行数分、データの設定を行う
            If i < m_GuideDataInputKbn.Tables(0).Rows.Count Then

                dr.Item("Code1") = Framework.Library.NullReplace.NStr(m_GuideDataInputKbn.Tables(0).Rows(i).Item("KbnNameItemID"))
                dr.Item("Name1") = Framework.Library.NullReplace.NStr(m_GuideDataInputKbn.Tables(0).Rows(i).Item("KbnNameItemName1"))

            End If

            m_DispData.Tables("DispTable").Rows.Add(dr)

        Next

    End Sub

    ''' <summary>
    ''' 税率区分のガイドの設定
    ''' 」STEP2 データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ZeiritsuGuideSetting()

        Dim lp As Integer
        Dim i As Integer
        Dim dr As System.Data.DataRow

        ' lp ends as the largest of a page, the full rate array (including entries hidden by
        ' DisplayKbn) and the rows already present.
        lp = GridViewCount()

        '現在の行数が少なかった場合
        If lp < m_GuideDataZeiritsuKbn.Length Then
            lp = m_GuideDataZeiritsuKbn.Length
        End If

        'データの行数
        Dim drCount As Integer = m_DispData.Tables("DispTable").Rows.Count

        If lp < drCount Then
            lp = drCount
        End If

        Dim dispListIndex As New List(Of Integer)

        ' Only entries with DisplayKbn set are shown, packed from row 0: if only entries 1 and 3
        ' of four display, rows 0 and 1 show them.
        For j = 0 To m_GuideDataZeiritsuKbn.Length - 1
            If m_GuideDataZeiritsuKbn(j).DisplayKbn Then
                dispListIndex.Add(j) '表示対象なら税率区分インデックスを登録
            End If
        Next

        '旧税率区分の行リストをクリア
        beforeTermNewTaxTargetRow.Clear()

        For i = 0 To lp - 1

            If i < drCount Then
                dr = m_DispData.Tables("DispTable").Rows(i)
            Else
                dr = m_DispData.Tables("DispTable").NewRow
            End If

            '取得した行数分、データの設定を行う
            If i < dispListIndex.Count Then

                dr.Item("Code2") = m_GuideDataZeiritsuKbn(dispListIndex(i)).ZeiritsuInputNo
                dr.Item("Name2") = m_GuideDataZeiritsuKbn(dispListIndex(i)).ZeiritsuName

                '旧税率区分なら行を登録
                If m_GuideDataZeiritsuKbn(dispListIndex(i)).IsBeforeTermNewTax Then
                    ' The sheet row index is recorded here, and BeforeTermNewTaxBackColorSet
                    ' colors that row later.
                    beforeTermNewTaxTargetRow.Add(i)
                End If

            End If

            ' Only rows created in this pass are added; existing rows were edited in place.
            If drCount <= i Then
                Me.m_DispData.Tables("DispTable").Rows.Add(dr)
            End If

        Next

    End Sub

    ''' <summary>
    ''' 課税区分のガイドの設定
    ''' 」STEP2 データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KazeiKbnGuideSetting()

        Dim lp As Integer
        Dim i As Integer
        Dim dr As System.Data.DataRow
        Dim seikyuNext As Integer

        lp = GridViewCount()
        ' seikyuNext holds the page size, the offset between the first and second taxable columns.
        seikyuNext = lp

        Dim viewCount As Integer = Me.viewData.Count

        '現在の行数が少なかった場合
        If lp < viewCount Then
            lp = viewCount
        End If

        'データの行数
        Dim drCount As Integer = m_DispData.Tables("DispTable").Rows.Count

        If lp < drCount Then
            lp = drCount
        End If


        For i = 0 To lp - 1

            If i < drCount Then
                dr = m_DispData.Tables("DispTable").Rows(i)
            Else
                dr = m_DispData.Tables("DispTable").NewRow
            End If

            '取得した行数分、データの設定を行う
            If i < viewCount Then

                dr.Item("Code3") = viewData(i).KazeiKbn
                dr.Item("Name3") = viewData(i).Name


                ' Code4 shows the entry one page further on: with a page of 5 and 8 entries, row 0
                ' shows entries 0 and 5 and row 2 shows 2 and 7, while row 3 gets no Code4 because
                ' 3 + 5 is past the end. When entries and existing rows fit within a page, lp
                ' equals the page size, so seikyuNext < lp leaves Code4 empty.
                If seikyuNext <> -1 Then
                    Dim nextCont = i + seikyuNext
                    If seikyuNext < lp And nextCont < viewCount Then

                        dr.Item("Code4") = viewData(nextCont).KazeiKbn
                        dr.Item("Name4") = viewData(nextCont).Name
                    End If
                End If

            End If

            If drCount <= i Then
                Me.m_DispData.Tables("DispTable").Rows.Add(dr)
            End If
        Next

    End Sub

    ''' <summary>
    ''' 請求書等有無区分のガイドの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SeikyuKbnGuideSetting()

        Dim lp As Integer
        Dim i As Integer
        Dim dr As System.Data.DataRow

        lp = GridViewCount()

        '現在の行数が少なかった場合
        If lp < GuideDataSeikyuKbn.Count Then
            lp = GuideDataSeikyuKbn.Count
        End If

        'データの行数
        Dim drCount As Integer = m_DispData.Tables("DispTable").Rows.Count

        If lp < drCount Then
            lp = drCount
        End If

        For i = 0 To lp - 1

            If i < drCount Then
                dr = m_DispData.Tables("DispTable").Rows(i)
            Else
                dr = m_DispData.Tables("DispTable").NewRow
            End If

            '取得した行数分、データの設定を行う
            If i < GuideDataSeikyuKbn.Count Then

                dr.Item("Code5") = GuideDataSeikyuKbn(i).Code
                ' In master mode MasterName is shown instead of Name, matching the master-filtered
                ' list the property returns in that mode.
                If IsSeikyuKbnMaster Then
                    dr.Item("Name5") = GuideDataSeikyuKbn(i).MasterName
                Else
                    dr.Item("Name5") = GuideDataSeikyuKbn(i).Name
                End If
            End If

            If drCount <= i Then
                Me.m_DispData.Tables("DispTable").Rows.Add(dr)
            End If

        Next

    End Sub

    ''' <summary>
    ''' 現在のガイドを再構築します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub ReBuildGuide()

        ' With the flag False, ShowGuide and SearchGuide leave redraw off, so the whole rebuild is
        ' painted once at the end.
        IsNotReBuildGuide = False 'ガイド再構築中なのでこの設定は無効にする
        '消費税区分
        shtShohizei.Redraw = False

        '再表示
        ShowGuide()

        'ガイド検索
        If Not SearchGuideString.Equals(String.Empty) Then
            ' Replays the saved search so the same code is active again after the refill.
            SearchGuide(SearchGuideString)
        End If

        '入力位置の復元
        Me.SetSheetPosition(shtShohizei, m_shtPosition)

        '再度フォーカスを設定
        If m_IsFocus Then
            ' Focus is restored only if the sheet had focus when BackupData was read.
            Me.shtShohizei.Focus()
        End If

        IsNotReBuildGuide = True 'ガイド構築後なのでガイド再構築可能にする
        shtShohizei.Redraw = True


    End Sub

    ''' <summary>
    ''' Rebuilds viewData from the current taxable array, keeping source order and dropping each
    ''' KazeiKbn in the exclusion list built from the parent's first basic-info row.
    ''' </summary>
    Private Sub GetViewData()
        '除外条件リストを作成
        exclusionList = ZaiFwUIUtil.GetKazeiKbnExclusionList(myParent.BasicInfoData.M_ZaiBasicInfo(0))

        viewData.Clear()

        For i = 0 To m_GuideDataKazeiKbn.Length - 1
            If Not exclusionList.Contains(m_GuideDataKazeiKbn(i).KazeiKbn) Then viewData.Add(m_GuideDataKazeiKbn(i))
        Next
    End Sub
    ''' <summary>
    ''' 現在のガイドのデータを再設定します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub GuideDataSetting()

        ' Remembers whether redraw was on, so a caller that had already suspended it still finds
        ' it off afterwards.
        Dim MyRedraw As Boolean

        MyRedraw = Me.shtShohizei.Redraw
        If MyRedraw Then
            Me.shtShohizei.Redraw = False 'ガイド再構築中なのでこの設定は無効にする
        End If

        ' A hidden guide is not refilled here; ShowGuide refills it when it is shown.
        If Me.Visible Then
            Call GuideSetting()
        End If


        If MyRedraw Then
            Me.shtShohizei.Redraw = True
        End If


    End Sub

    ''' <summary>
    ''' 各色を変更します。
    ''' </summary>
    ''' <param name="backColor">背景の色</param>
    ''' <param name="foreColor">文字の色</param>
    ''' <param name="borderColor">罫線の色</param>
    ''' <param name="labelBackColor">ラベルの背景の色</param>
    ''' <remarks>
    ''' </remarks>
    Public Sub ChangeColor(ByVal backColor As System.Drawing.Color, ByVal foreColor As System.Drawing.Color, _
                           ByVal borderColor As System.Drawing.Color, ByVal labelBackColor As System.Drawing.Color)

        ' Colors are set on the sheet template, and the five heading labels receive the same
        ' colors as the cells.
        Dim template As GrapeCity.Win.ElTabelle.Template = Me.shtShohizei.Template
        Dim bl As GrapeCity.Win.ElTabelle.BorderLine


        '背景色の設定
        template.Cells.BackColor = backColor
        Me.lblShohizeiList.BackColor = labelBackColor
        Me.lblInputKbn.BackColor = labelBackColor
        Me.lblZeiritsuKbn.BackColor = labelBackColor
        Me.lblKazeiKbn.BackColor = labelBackColor
        Me.lblSeikyusho.BackColor = labelBackColor
        '文字色の設定
        template.Cells.ForeColor = foreColor
        Me.lblShohizeiList.ForeColor = foreColor
        Me.lblInputKbn.ForeColor = foreColor
        Me.lblZeiritsuKbn.ForeColor = foreColor
        Me.lblKazeiKbn.ForeColor = foreColor
        Me.lblSeikyusho.ForeColor = foreColor

        Me.lblShohizeiList.Appearance.BorderColor = borderColor
        Me.lblInputKbn.Appearance.BorderColor = borderColor
        Me.lblZeiritsuKbn.Appearance.BorderColor = borderColor
        Me.lblKazeiKbn.Appearance.BorderColor = borderColor
        Me.lblSeikyusho.Appearance.BorderColor = borderColor


        '罫線の色の設定
        bl = New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThin)
        ' Double thin right borders go on template cells (0,0), (2,0), (4,0), (6,0) and (8,0), and
        ' cell (9,0) gets a bottom border; each call builds its own BorderLine.
        template.Cells(0, 0).SetBorder(bl, GrapeCity.Win.ElTabelle.Borders.Right)

        bl = New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThin)
        template.Cells(2, 0).SetBorder(bl, GrapeCity.Win.ElTabelle.Borders.Right)

        bl = New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThin)
        template.Cells(6, 0).SetBorder(bl, GrapeCity.Win.ElTabelle.Borders.Right)

        bl = New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThin)
        template.Cells(4, 0).SetBorder(bl, GrapeCity.Win.ElTabelle.Borders.Right)

        bl = New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThin)
        template.Cells(8, 0).SetBorder(bl, GrapeCity.Win.ElTabelle.Borders.Right)

        bl = New GrapeCity.Win.ElTabelle.BorderLine(borderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.DoubleThin)
        template.Cells(9, 0).SetBorder(bl, GrapeCity.Win.ElTabelle.Borders.Bottom)


        ' The template is assigned back only after all color and border changes have been made to
        ' it.
        Me.shtShohizei.Template = template


        '罫線の色
        Me.shtShohizei.SingleBorderColor = borderColor

        'Lockの色
        Me.shtShohizei.GrayAreaColor = labelBackColor

    End Sub

    ''' <summary>
    ''' 旧税率区分の行の背景色を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BeforeTermNewTaxBackColorSet()

        ' Colors columns 2 and 3, the tax-rate code and name, for the rows listed by
        ' ZeiritsuGuideSetting; GuideSetting calls this after binding and InitCell.
        For Each index As Integer In beforeTermNewTaxTargetRow
            '区分
            Me.shtShohizei(index, 2, 0).BackColor = Color.LightSalmon
            '旧税率区分
            Me.shtShohizei(index, 3, 0).BackColor = Color.LightSalmon
        Next

    End Sub

End Class
