' Shows a filter caption and button over the first table of the bound DataSet. Clicking either one
' builds a distinct list of values, opens a modal filter dialog, and keeps the dialog's result,
' selection and search values for the next opening. The built list is cached in listData. It is
' dropped when the dialog ends with no selection and no search values, or when ClearFilter runs.
' The label colour and the button glyph ("▽" for no filter, "▲" for an active filter) record the
' filter state, and EnabledChanged reads the glyph back to pick the colour. ShowList casts
' ParentForm to frmZaiFwShiwakeInputBase and Parent to ZaiFwShiwakeFilterPanel, so the control
' must sit inside both.
Imports System.ComponentModel
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 仕訳フィルタコントロールを表すクラスです。
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class ZaiFwShiwakeFilterControl
  Inherits Zai.Fw.UI.ZaiFwUserControlBase

  ''' <summary>
  ''' フィルター結果設定時のイベントハンドラ
  ''' </summary>
  ''' <param name="sender">イベント発生元</param>
  ''' <param name="currentSerialNumber">シリアル番号</param>
  ''' <remarks></remarks>
  Friend Event SetFillter(ByVal sender As Object, ByVal currentSerialNumber As Integer)
  ''' <summary>
  ''' Row selection returned by the dialog and handed back to it on the next opening. Nothing or
  ''' empty, together with empty searchText and no searchNumeric, is the "no filter active" state
  ''' that ShowList tests.
  ''' </summary>
  Private seletedIndex As List(Of Integer)
  ''' <summary>
  ''' Partial-search text and numeric search value are carried between openings in the same way as
  ''' seletedIndex.
  ''' </summary>
  Private searchText As String = String.Empty
  Private searchNumeric As Nullable(Of Decimal) = Nothing
  ''' <summary>
  ''' Cached distinct-value table built by ShowList and owned by this control. Nothing means the
  ''' next ShowList rebuilds it from Data; every reset disposes it first.
  ''' </summary>
  Private listData As DataTable

  ''' <summary>
  ''' 末日比較用の日付フィルタ項目名
  ''' </summary>
  ''' <remarks></remarks>
  Public Const nameOfFilterDateColumn As String = "FilterDate"

  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' 表示するテキストを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
  <Browsable(True)>
  Public Overrides Property Text As String
    Get
      Return MyBase.Text
    End Get
    Set(ByVal value As String)
      ' The caption label mirrors Text, so the filter name set in the designer is what the user
      ' sees.
      MyBase.Text = value
      Me.lblFilterName.Text = value
    End Set
  End Property

  ''' <summary>
  ''' ラベルのフォントを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
  <Browsable(True)>
  Public Property LabelFont As Font
    Get
      Return MyBase.Font
    End Get
    Set(ByVal value As Font)
      ' The label takes the control's font after the base font is set, so both always change
      ' together.
      MyBase.Font = value
      Me.lblFilterName.Font = Me.Font
    End Set
  End Property

  'フィルター用定義
  ''' <summary>
  ''' フィルタリング対象となるデータセットを表します。
  ''' </summary>
  ''' <remarks></remarks>
  <Browsable(False)>
  Public Property Data As DataSet

  ''' <summary>
  ''' 絞込名称を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Description("絞込名称を設定します。")>
  <Category("Jalnorex")>
  Public Property FilterName As String = String.Empty

  ''' <summary>
  ''' 値を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <DefaultValue("")>
  <Description("絞込対象となる項目名を設定します。")>
  Public Property ValueColumnName As String

  ''' <summary>
  ''' 一覧に表示する表示コードのデータ項目名を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Description("一覧に表示するコードの項目名を設定します。")>
  <Category("Jalnorex")>
  Public Property DisplayCodeColumnName As String

  ''' <summary>
  ''' 一覧に表示する表示値のデータ項目名を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Description("一覧に表示する項目名を設定します。" & vbCrLf & "不要な場合はEmptyを設定してください。")>
  <Category("Jalnorex")>
  Public Property DisplayColumnName As String

  ''' <summary>
  ''' 値と表示値を結合するセパレータを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <DefaultValue("：")>
  <Description("対象となる項目名と表示する項目名を結合して表示する際のセパレータ文字を設定します。")>
  Public Property Separator As String = "："

  ''' <summary>
  ''' フィルタを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Description("データセットに対してのフィルタを設定します。")>
  <Category("Jalnorex")>
  Public Property Filtter As String = ""

  ''' <summary>
  ''' ソートを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Description("データセットに対してのソートを設定します。")>
  <Category("Jalnorex")>
  <DefaultValue("：")>
  Public Property Sorter As String = ""

  ''' <summary>
  '''値を文字列として抽出すかを設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Description("値を文字列として抽出すかを設定します。")>
  <DefaultValue(True)>
  <Category("Jalnorex")>
  Public Property IsValueOfString As Boolean = True

  ''' <summary>
  ''' 表示する値のフォーマットを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Description("表示する値のフォーマットを設定します。")>
  <Category("Jalnorex")>
  Public Property DisplayValueFormat As String = String.Empty

  ''' <summary>
  ''' 値と表示値を結合するかを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <DefaultValue(False)>
  <Description("対象となる項目名と表示する項目名を結合して表示するかを設定します。")>
  Public Property IsNameJoin As Boolean

  ''' <summary>
  ''' テキスト入力による部分検索を使用するかを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <Description("テキスト入力による部分検索機能を使用するかを設定します。")>
  <DefaultValue(False)>
  Public Property UsePartialSearch As Boolean = False

  ''' <summary>
  ''' 数値を指定した検索機能を使用するかを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <DefaultValue(False)>
  <Description("数値を指定した検索機能を使用するかを設定します。")>
  Public Property UseSingleValueSerch As Boolean = False

  ''' <summary>
  ''' String時にNull、Empty、空白n個を括弧書き表示にするかを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <Description("対象となる項目がString型の場合、Null、Empty、空白n個が現れた時に括弧書きで特別な表示にするかを設定します。")>
  <DefaultValue(False)>
  Public Property IsNullOrEmptyOrSpaceReplaceShow As Boolean = False

  ''' <summary>
  ''' 本項目が部門別管理、プロジェクト原価管理の使用有無により制御される項目かを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <Description("本項目が部門別管理、プロジェクト原価管理の使用有無により制御される項目かを設定します。")>
  <DefaultValue("")>
  Public Property UsageControlBumonProject() As Boolean = False

  ''' <summary>
  ''' 本項目が消費税区分の使用有無により制御される項目かを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Description("本項目が消費税区分の使用有無により制御される項目かを設定します。")>
  <Category("Jalnorex")>
  <DefaultValue("")>
  Public Property UsageControlShohizei() As Boolean = False

  ''' <summary>
  ''' 本項目が仕訳日付で決算区分で制御される項目かを設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <DefaultValue(False)>
  <Description("本項目が仕訳日付で決算区分で制御される項目かを設定します。伝票日付の項目名は[DisplayColumnName]、決算区分を[KessanKbnColumnName]を設定してください。")>
  Public Property IsDateOfShiwake() As Boolean = False

  ''' <summary>
  ''' 本項目が仕訳日付で決算区分で制御される項目の場合、決算区分の項目名を設定します。仕訳日付の場合設定は必須です。
  ''' </summary>
  ''' <remarks></remarks>
  <Category("Jalnorex")>
  <Description("本項目が仕訳日付で決算区分で制御される項目の場合、決算区分の項目名を設定します。仕訳日付の場合設定は必須です。")>
  <DefaultValue("")>
  Public Property KessanKbnColumnName() As String = String.Empty

  'フィルタリング処理実装時に必要な項目
  ''' <summary>
  ''' 本項目が勘定科目かを、つまり科目複合コントロールか否かを取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue(False)>
  <Category("Jalnorex_科目")>
  <Description("対象となる項目が勘定科目か否かを設定します。")>
  Public Property IsKamoku() As Boolean = False

  ''' <summary>
  ''' 本項目が勘定科目の場合の補助コードの項目名を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Category("Jalnorex_科目")>
  <Description("対象となる項目が勘定科目の場合の補助コードの項目名を設定します。")>
  Public Property HojoCodeColumnName() As String

  ''' <summary>
  ''' 本項目が勘定科目の場合の補助名の項目名を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Category("Jalnorex_科目")>
  <Description("対象となる項目が勘定科目の場合の補助名称の項目名を設定します。")>
  Public Property HojoNameColumnName() As String

  ''' <summary>
  ''' 本項目が勘定科目の場合の補助使用区分を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <DefaultValue("")>
  <Category("Jalnorex_科目")>
  <Description("対象となる項目が勘定科目の場合の補助使用区分の項目名を設定します。")>
  Public Property HojoShiyoKbnColumnName() As String

  '結果取得用
  Private _Result As String = String.Empty
  ''' <summary>
  ''' フィルター結果を取得または設定します。
  ''' </summary>
  ''' <remarks></remarks>
  <Browsable(False)>
  Public Property Result() As String
    Get
      Return _Result
    End Get
    Set(ByVal value As String)
      _Result = value
    End Set
  End Property

#Region "UserControl"

  ''' <summary>
  ''' UserControlのLoadイベントを処理します。
  '''</summary>
  '''<param name="sender">イベントの発生元</param>
  '''<param name="e">イベント データ</param>
  '''<remarks></remarks>
  Private Sub ZaiFwShiwakeFilterControl_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    Try
      ' デザインモードを考慮してここに実装を行って下さい。
      If Me.DesignMode Then Return

      ' Keeps the control out of the Tab order; it is reached by clicking only.
      Me.TabStop = False

    Catch ex As Exception
      ' Errors are shown in a message box instead of being thrown to the form.
      UIUtil.ShowErrorMessage("仕訳フィルタコントロールのロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

#End Region

#Region " フィルタボタン関連 "

  ''' <summary>
  ''' フィルタボタンの活性状態が変化した場合の処理を行います。
  ''' </summary>
  ''' <param name="sender">イベントの発生元</param>
  ''' <param name="e">イベント データ</param>
  ''' <remarks></remarks>
  Private Sub btnFilter_EnabledChanged(sender As Object, e As EventArgs) Handles btnFilter.EnabledChanged
    Try
      ' Gray when disabled. When enabled, the glyph decides the colour: "▽" gives light blue
      ' (unfiltered) and anything else gives salmon (filtered), matching the colours ShowList
      ' sets.
      If Not Me.Enabled Then
        Me.lblFilterName.Appearance.BackColor = Color.Gray
      Else
        If Me.btnFilter.Text = "▽" Then
          Me.lblFilterName.Appearance.BackColor = Color.LightBlue
        Else
          Me.lblFilterName.Appearance.BackColor = Color.Salmon
        End If
      End If
    Catch ex As Exception
      UIUtil.ShowErrorMessage("活性状態変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  ''' <summary>
  ''' フィルタボタンをクリックした時の処理を行います。
  ''' </summary>
  ''' <param name="sender">イベントの発生元</param>
  ''' <param name="e">イベント データ</param>
  ''' <remarks></remarks>
  Private Sub btnFilter_Click(sender As Object, e As EventArgs) Handles btnFilter.Click
    Try
      ' デザインモードを考慮してここに実装を行って下さい。
      If Me.DesignMode Then
        Return
      End If

      ' The button and the label both open the same dialog through ShowList. Exceptions thrown
      ' while it builds the list surface here.
      Me.ShowList()
    Catch ex As Exception
      UIUtil.ShowErrorMessage("フィルタ条件表示ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  ''' <summary>
  ''' フィルター条件名称ラベルがクリック時のイベント処理を行います。
  ''' </summary>
  ''' <param name="sender">イベントの発生元</param>
  ''' <param name="e">イベント データ</param>
  ''' <remarks></remarks>
  Private Sub lblFilterName_Click(sender As Object, e As EventArgs) Handles lblFilterName.Click
    Try
      ' デザインモードを考慮してここに実装を行って下さい。
      If Me.DesignMode Then
        Return
      End If

      Me.ShowList()
    Catch ex As Exception
      UIUtil.ShowErrorMessage("フィルタ条件ラベルをクリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
  End Sub

  ''' <summary>
  ''' 詳細設定ボタン押下時にフィルター画面を表示します。
  ''' </summary>
  ''' <remarks></remarks>
  Public Sub ShowList()
    ' デザインモードを考慮してここに実装を行って下さい。
    If Me.DesignMode Then
      Return
    End If

    ' The slip ID is read before the dialog opens, so SetFillter reports the ID that was current
    ' when the user started filtering.
    Dim currentSerialNumber As Integer = CType(Me.ParentForm, frmZaiFwShiwakeInputBase).GetCurrentDenpyoNaibuID()

    Try
      Me.Cursor = Cursors.WaitCursor

      ' The list is built only when no cache exists. Reopening reuses the same rows, so the stored
      ' selection and search values are shown against the list they were made on.
      If listData Is Nothing Then

        ' A new view copies the table's current default-view filter and sort, so the list starts
        ' from the rows that view exposes, not the whole table.
        Dim dataview As New DataView(Me.Data.Tables(0))
        dataview.RowFilter = Me.Data.Tables(0).DefaultView.RowFilter
        dataview.Sort = Me.Data.Tables(0).DefaultView.Sort

        '念のため、セットされているデータセットに対してフィルタ設定
        If Filtter.Trim <> String.Empty Then
          If dataview.RowFilter.Trim <> String.Empty Then
            ' Both filters are wrapped in parentheses so an OR inside either one cannot bind
            ' across the AND. For example, "A=1 OR B=2" plus "C=3" becomes "(A=1 OR B=2) AND
            ' (C=3)".
            dataview.RowFilter = "(" & dataview.RowFilter & ") AND (" & Filtter & ")"
          Else
            dataview.RowFilter = Filtter
          End If
        End If
        If Sorter.Trim <> String.Empty Then
          ' Sorter replaces the copied sort order; it is not appended to it.
          dataview.Sort = Sorter
        End If

        ' In slip-date mode, a string column FilterDate is added to the source table once and
        ' refilled for every row as "MM月DD日". The month becomes 13 when the kessan kubun is "2":
        ' 31 March with kubun "2" gives "13月31日", otherwise "03月31日". Because the text is
        ' zero-padded, the 13 sorts after 12. DisplayColumnName must hold a non-null Date in every
        ' row for the cast to succeed.
        If IsDateOfShiwake AndAlso KessanKbnColumnName <> String.Empty Then
          If Not Me.Data.Tables(0).Columns.Contains(nameOfFilterDateColumn) Then
            Dim dc1 As New DataColumn(nameOfFilterDateColumn, GetType(String))
            Me.Data.Tables(0).Columns.Add(dc1)
          End If
          For Each dr As DataRow In Me.Data.Tables(0).Rows
            Dim d As Date = CType(dr(DisplayColumnName), Date)
            dr(nameOfFilterDateColumn) = String.Format("{0:D2}月{1:D2}日", If(dr(KessanKbnColumnName).ToString = "2", 13, d.Month), d.Day)
          Next
          ' ValueColumnName is overwritten for good, so every later step, the dialog and any later
          ' call use FilterDate.
          ValueColumnName = nameOfFilterDateColumn
        End If

        ' The value column comes first. The code and display columns are added only when they are
        ' set and differ from it, since ToTable would otherwise be given the same column twice.
        ' The hojo columns are added whenever IsKamoku is set.
        Dim lColumns As New List(Of String)
        lColumns.Add(ValueColumnName)
        If DisplayCodeColumnName IsNot Nothing AndAlso Not DisplayCodeColumnName.Trim() = String.Empty AndAlso Not ValueColumnName = DisplayCodeColumnName Then lColumns.Add(DisplayCodeColumnName)
        If DisplayColumnName IsNot Nothing AndAlso Not DisplayColumnName.Trim() = String.Empty AndAlso Not ValueColumnName = DisplayColumnName Then lColumns.Add(DisplayColumnName)
        If IsKamoku Then
          lColumns.Add(HojoCodeColumnName)
          lColumns.Add(HojoNameColumnName)
          lColumns.Add(HojoShiyoKbnColumnName)
        End If

        ' The distinct flag makes each combination of the listed columns appear once. A value
        ' therefore repeats only if it pairs with different codes or names.
        listData = dataview.ToTable(True, lColumns.ToArray)

        ' For string values, all rows whose value is only half- or full-width spaces are collapsed
        ' to the first such row. All null or empty values are collapsed the same way. Deleting
        ' runs from the last index down to 1, so index 0 is the one kept.
        If Me.IsNullOrEmptyOrSpaceReplaceShow AndAlso listData.Columns(Me.ValueColumnName).DataType Is GetType(String) Then

          Dim oFirstBlank = From x In listData Where x(Me.ValueColumnName) IsNot DBNull.Value AndAlso x(Me.ValueColumnName) IsNot String.Empty AndAlso x(Me.ValueColumnName).ToString.Trim.Replace("　", "") = String.Empty
          If oFirstBlank.Count > 1 Then
            For i = oFirstBlank.Count - 1 To 1 Step -1
              oFirstBlank.ElementAtOrDefault(i).Delete()
            Next
          End If

          Dim oFirstNull = From x In listData Where x(Me.ValueColumnName) Is DBNull.Value OrElse x(Me.ValueColumnName) Is String.Empty
          If oFirstNull.Count > 1 Then
            For i = oFirstNull.Count - 1 To 1 Step -1
              oFirstNull.ElementAtOrDefault(i).Delete()
            Next
          End If

          ' Commits the deletions so the deleted rows leave the table before the computed columns
          ' are added.
          listData.AcceptChanges()
        End If

        ' A fixed-name string copy of the value column, computed by expression, whatever the
        ' source column is called or typed.
        Dim valueColumn As New DataColumn("ValueColumn", GetType(String))
        valueColumn.Expression = ValueColumnName
        listData.Columns.Add(valueColumn)

        ' Display text is chosen by the first case that applies: slip date, explicit format,
        ' Boolean, blank-marking string, then joined or plain name.
        Dim displayColumn As New DataColumn("DisPlayColumn", GetType(String))

        If IsDateOfShiwake AndAlso KessanKbnColumnName <> String.Empty Then
          listData.Columns.Add(displayColumn)
          displayColumn.Expression = nameOfFilterDateColumn
        ElseIf DisplayValueFormat IsNot Nothing AndAlso Not DisplayValueFormat.Trim() = String.Empty Then
          listData.Columns.Add(displayColumn)
          For Each row As DataRow In listData.Rows
            ' The format is spliced into a composite format item, so DisplayValueFormat includes
            ' its own leading ":" or ",". For example, ":N0" gives "{0:N0}", and 1234 shows as
            ' "1,234". These values are stored per row, not computed by an expression.
            row("DisPlayColumn") = If(row(DisplayColumnName) Is Nothing, "", String.Format("{0" & DisplayValueFormat & "}", row(DisplayColumnName)))
          Next
        ElseIf listData.Columns(Me.ValueColumnName).DataType Is GetType(Boolean) Then
          listData.Columns.Add(displayColumn)
          For Each row As DataRow In listData.Rows
            ' Boolean values are shown as checked or unchecked text rather than True/False.
            row("DisPlayColumn") = If(CType(row(Me.ValueColumnName), Boolean), "チェックあり", "チェックなし")
          Next
        ElseIf listData.Columns(Me.ValueColumnName).DataType Is GetType(String) AndAlso Me.IsNullOrEmptyOrSpaceReplaceShow Then
          ' The helper column must exist before displayColumn is added, because the expression
          ' refers to it. The expression shows the helper text when it is present and the plain
          ' name otherwise.
          listData.Columns.Add(New DataColumn("DisPlayColumnDmy", GetType(String)))
          displayColumn.Expression = "IIF(LEN([DisPlayColumnDmy]) > 0, [DisPlayColumnDmy], [" & DisplayColumnName & "])"
          listData.Columns.Add(displayColumn)
          ' DBNull and "" both turn into an empty string here and are marked "(未入力)". Text made
          ' only of spaces, such as "  ", is marked "(空白)".
          For Each row As DataRow In (From x In listData Where x(Me.DisplayColumnName) Is DBNull.Value OrElse x(Me.DisplayColumnName).ToString.Trim.Replace("　", "") = String.Empty)
            Dim codeWork As String = row(Me.DisplayColumnName).ToString
            If codeWork = String.Empty Then
              row("DisPlayColumnDmy") = "(未入力)"
            Else
              row("DisPlayColumnDmy") = "(空白)"
            End If
          Next
        Else
          If IsKamoku OrElse IsNameJoin Then
            ' Code and name are joined by the separator, for example "100" + "：" + "現金" gives
            ' "100：現金". Column names go in unbracketed, so they must be valid plain expression
            ' identifiers.
            displayColumn.Expression = String.Format("{0} + '{1}' + {2}", DisplayCodeColumnName, Separator, DisplayColumnName)
          Else
            displayColumn.Expression = DisplayColumnName
          End If
          listData.Columns.Add(displayColumn)
        End If

        If IsKamoku Then
          Dim descriptionColumn As New DataColumn("DescriptionColumn", GetType(String))
          ' Shows "hojo code + separator + hojo name" only when the hojo usage kubun equals 1, and
          ' an empty string otherwise. The dialog is told to show it through IsDescriptionMember.
          descriptionColumn.Expression = String.Format("IIF({1}=1,{2} + '{0}' + {3},'')", Separator, HojoShiyoKbnColumnName, HojoCodeColumnName, HojoNameColumnName)
          listData.Columns.Add(descriptionColumn)
        End If
      End If
    Finally
      ' The cursor is restored even when building fails. The exception itself still propagates to
      ' the click handlers.
      Me.Cursor = Cursors.Default
    End Try

    ' The form is disposed when the Using block ends; listData stays owned by this control and
    ' outlives it.
    Using fFilter As New frmZaiFwShiwakeFilter
      fFilter.DataSet = Me.listData
      fFilter.ValueColumnName = Me.ValueColumnName
      fFilter.IsDescriptionMember = Me.IsKamoku
      fFilter.ResultSelectedIndex = Me.seletedIndex
      fFilter.UsePartialSearch = Me.UsePartialSearch
      fFilter.UseSingleValueSerch = Me.UseSingleValueSerch
      fFilter.SearchText = Me.searchText
      fFilter.SearchNumeric = Me.searchNumeric
      ' Appends " : FilterName" to the dialog's own title, or nothing when FilterName is empty.
      fFilter.Text &= If(Me.FilterName = String.Empty, String.Empty, " : ") & Me.FilterName
      fFilter.OwnerControlName = Me.Name
      fFilter.FilterController = CType(Me.Parent, ZaiFwShiwakeFilterPanel)
      fFilter.ColumnIsString = Me.listData.Columns(Me.ValueColumnName).DataType Is GetType(String)

      ' Opened modally over the parent form through FormController; only OK applies the dialog's
      ' values.
      Dim res As DialogResult = FormController.Instance.ShowDialog(fFilter, Me.ParentForm, Nothing)

      If res = DialogResult.OK Then
        Me.Result = fFilter.Result
        Me.seletedIndex = fFilter.ResultSelectedIndex
        Me.searchText = fFilter.SearchText
        Me.searchNumeric = fFilter.SearchNumeric

        ' An OK with no selection and no search values counts as clearing the filter. The look is
        ' reset and the cache is dropped so the next opening rebuilds from current data. The event
        ' is raised, and the method returns before the filtered look below is applied.
        If Me.seletedIndex Is Nothing OrElse Me.seletedIndex.Count = 0 Then
          If Me.searchText = String.Empty AndAlso Not Me.searchNumeric.HasValue Then
            lblFilterName.Appearance.BackColor = Color.LightBlue
            btnFilter.Text = "▽"
            If Me.listData IsNot Nothing Then Me.listData.Dispose()
            Me.listData = Nothing
            RaiseEvent SetFillter(Me, currentSerialNumber)
            Return
          End If
        End If

        ' Any selection or search value marks the filter as active: salmon label and "▲" glyph.
        lblFilterName.Appearance.BackColor = Color.Salmon
        btnFilter.Text = "▲"
        RaiseEvent SetFillter(Me, currentSerialNumber)
      Else
        ' On cancel, the cache is dropped only when no filter is active, so an active filter keeps
        ' the list its selection refers to.
        If Me.seletedIndex Is Nothing OrElse Me.seletedIndex.Count = 0 Then
          If Me.searchText = String.Empty AndAlso Not Me.searchNumeric.HasValue Then
            If Me.listData IsNot Nothing Then Me.listData.Dispose()
            Me.listData = Nothing
          End If
        End If
      End If

    End Using

  End Sub

  ''' <summary>
  ''' Resets the stored selection, search values and cached list so the next ShowList rebuilds and
  ''' starts empty. It raises no event and leaves Result as it is.
  ''' </summary>
  Public Sub ClearFilter()
    If Me.listData IsNot Nothing Then Me.listData.Dispose()
    Me.listData = Nothing
    Me.seletedIndex = Nothing
    Me.searchText = String.Empty
    Me.searchNumeric = Nothing
    ' A disabled control keeps its gray label. Once the glyph below is "▽", re-enabling gives
    ' light blue through EnabledChanged.
    If Me.Enabled Then
      Me.lblFilterName.Appearance.BackColor = Color.LightBlue
    End If

    Me.btnFilter.Text = "▽"
  End Sub

#End Region

End Class
