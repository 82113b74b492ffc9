' Turns journal search rows into report rows, each with a Kari side and a Kashi side, and returns
' them with margin and style settings. CreateReportData loads the style first, then the search
' rows, and then calls SetFurikaeDenpyoOutputData and SetFuriDenpyoNumber in that order.
' SetFurikaeDenpyoOutputData either converts every row in one pass, or walks the rows one voucher
' at a time through ConvertFurikaeDenpyo and FurikaeDenpyoSpecialProcess. Those two methods share
' the working table m_CFurikaeDenpyoOutput, the front and back staging tables, and the
' fukugoShokuchi fields. Each finished voucher is copied into m_CFurikaeDenpyoOutputAll, which the
' numbering and the optional number-range filter then read. The accumulating tables are created
' with the instance, and CreateReportData never clears them.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 振替伝票出力作成のためのデータ操作を含むロジック
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiSwFurikaeDenpyoOutputCreateLogic
  Inherits BusinessLogicBase

  ''' <summary>
  ''' These are matched against FurikaeOutputKbn of the first output-style row. "0" sends
  ''' SetFurikaeDenpyoOutputData down its all-rows path, and each value picks its own numbering rule
  ''' in SetFuriDenpyoNumber. "2" is also passed to ShiwakeBunriSearch and gates the final numbering
  ''' step of FurikaeDenpyoSpecialProcess.
  ''' </summary>
  Private Const FurikaeOutputKbnFukusu As String = "0"
  Private Const FurikaeOutputKbnFukugo As String = "1"
  Private Const FurikaeOutputKbnAuto As String = "2"

  ''' <summary>
  ''' Sort expression for DataTable.Select, so selected rows come back in ascending RenBan order.
  ''' </summary>
  Private Const SortRenBan As String = "RenBan"

  ''' <summary>
  ''' Assigned at the start of CreateReportData; every later lookup reads it, so no other method may
  ''' run before that assignment.
  ''' </summary>
  Private userContext As UserContextData
  ''' <summary>
  ''' Holds the caller's input; supplies the search conditions, the two account IDs checked per
  ''' voucher, and the number range used for filtering.
  ''' </summary>
  Private m_InputData As ZaiSwFurikaeDenpyoInputData
  ''' <summary>
  ''' Only row 0 is ever read, so every method that uses the style needs the lookup to return at
  ''' least one row.
  ''' </summary>
  Private m_ZaiOutputStyle As ZaiOutputStyleData
  ''' <summary>
  ''' Cash account row found by "Genkin"; it is left unassigned when the lookup returns nothing or
  ''' an empty table.
  ''' </summary>
  Private m_GenkinKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
  ''' <summary>
  ''' Per-voucher working table that ConvertFurikaeDenpyo and FurikaeDenpyoSpecialProcess fill. On
  ''' the per-voucher path it is copied into m_CFurikaeDenpyoOutputAll and cleared after each
  ''' voucher.
  ''' </summary>
  Private m_CFurikaeDenpyoOutput As CZaiFurikaeDenpyoOutputData = New CZaiFurikaeDenpyoOutputData
  '全振替伝票情報。出力部分　「部分出力・全て以外」用に使用する
  Private m_CFurikaeDenpyoOutputAll As CZaiFurikaeDenpyoOutputData = New CZaiFurikaeDenpyoOutputData
  '差額情報。「全て」の場合に使用する
  Private m_CFurikaeDenpyoOutputSagaku As CZaiFurikaeDenpyoOutputData = New CZaiFurikaeDenpyoOutputData

  '単一行先頭データ
  Private m_frontData As CZaiFurikaeDenpyoOutputData = New CZaiFurikaeDenpyoOutputData
  '単一行後続データ
  Private m_backData As CZaiFurikaeDenpyoOutputData = New CZaiFurikaeDenpyoOutputData

  ''' <summary>
  ''' These column objects are added to m_CFurikaeDenpyoOutput only while one compound voucher is
  ''' processed, then removed. A DataColumn belongs to one table at a time, so each Add needs its
  ''' Remove before the next voucher. Their names are also used to fill and filter the same-named
  ''' columns that the front and back tables get from the Sagaku schema.
  ''' </summary>
  Private colKariKamokuHojoNaibuID As DataColumn = New DataColumn("KariKamokuHojoNaibuID", GetType(String))
  Private colKashiKamokuHojoNaibuID As DataColumn = New DataColumn("KashiKamokuHojoNaibuID", GetType(String))

  ''' <summary>
  ''' ID of the account (FukugoKamokuNaibuID or ShokuchiKamokuNaibuID) used to split one voucher's
  ''' rows into compound rows and plain rows. It is only reassigned when one of the two accounts is
  ''' found, so otherwise it keeps its previous value (0 at first).
  ''' </summary>
  Private fukugoShokuchiKamokuNaibuID As Int32
  ''' <summary>
  ''' Code of the account last seen on the opposite side of a compound row. A different code
  ''' restarts the matching total instead of adding to it.
  ''' </summary>
  Private fukugoShokuchiKamokuCode As Int32
  Private fukugoShokuchiKamokuName As String
  ''' <summary>
  ''' Running totals of that account on each side, built by the Fukugo conversion.
  ''' FurikaeDenpyoSpecialProcess emits a difference row when they differ and then resets both to 0.
  ''' The code and name fields are not reset.
  ''' </summary>
  Private fukugoShokuchiKariKingakuTotal As Decimal
  Private fukugoShokuchiKashiKingakuTotal As Decimal

  ''' <summary>
  ''' 振替伝票出力作成ロジックのデフォルトコンストラクタです。
  ''' </summary>
  ''' <remarks>
  ''' </remarks>
  Sub New()
    MyBase.New()

  End Sub

  ''' <summary>
  ''' Tannitsu and Fukugo are written into TanitsuFukugoKbn of output rows, and Igai never is. With
  ''' Igai or Tannitsu, each search row becomes one output row showing both its own sides.
  ''' </summary>
  Private Enum ConvertTanitsuFukugoKbn
    Tannitsu = 0
    Fukugo = 1
    Igai = 2
  End Enum

  ''' <summary>
  ''' Builds the report result. The style must be loaded before the search, because
  ''' GetShiwakeSearchKekkaInfoData reads style row 0. Voucher numbers must be set before the range
  ''' filter, because the filter compares FuriDenpyoNumber. The margin lookup is independent and
  ''' only shapes the trademark and timestamp settings.
  ''' </summary>
  Public Function CreateReportData(ByVal userContext As UserContextData, _
                                   ByVal furikaeDenpyoInputData As ZaiSwFurikaeDenpyoInputData) As ZaiSwFurikaeReportOutputResultData

    Dim outPut As New ZaiSwFurikaeReportOutputResultData

    ' Stored in the field before any lookup, because every helper reads Me.userContext rather than
    ' taking it as a parameter.
    Me.userContext = userContext

    ''入力データ
    m_InputData = furikaeDenpyoInputData

    ''レポート帳票用情報取得
    Dim zaiOutputMargin As ZaiOutputMarginData = _
        CType(New ZaiOutputMarginDac().SelectInfo(Me.userContext.JimushoID, Me.userContext.Komonsaki.NaibuID, "ZaiSwFurikaeDenpyoOutputEdit", Nothing, Nothing, 0), ZaiOutputMarginData)

    '出力様式情報1レコードの情報を取得
    m_ZaiOutputStyle = New ZaiFw2OutputStyleLogic().GetData(Me.userContext)

    ' Reads style row 0, so it has to follow the style lookup above.
    Dim shiwakeSearchKekkaInfo As CZaiShiwakeSearchKekkaInfoData = GetShiwakeSearchKekkaInfoData()

    ''主キーにて伝票Noキー作成
    Dim uniQKey(6) As DataColumn
    uniQKey(0) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("Tsukisu")
    uniQKey(1) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("KessanKbn")
    uniQKey(2) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("DenpyoDate")
    uniQKey(3) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("DenpyoNumber")
    uniQKey(4) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("InputSortNumber")
    uniQKey(5) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("SerialNumber")
    uniQKey(6) = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Columns.Item("IsZeinukiSeparation")

    ' Adding the constraint checks the rows already in the table. If two search rows share all
    ' seven key values, Constraints.Add throws and no report is built.
    shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Constraints.Add(New UniqueConstraint("FurikaeDenpyoSearchKey", uniQKey))

    ''データセット生成
    SetFurikaeDenpyoOutputData(shiwakeSearchKekkaInfo)

    ''振替伝票No設定
    SetFuriDenpyoNumber()

    ' A value of 1 keeps only rows whose FuriDenpyoNumber falls in the requested range. Any other
    ' value returns the full table, which is the same instance as m_CFurikaeDenpyoOutputAll.
    If m_InputData.OutFuriDenShitei = 1 Then
      ''出力範囲指定の場合（既存処理）
      outPut.FurikaeDenpyoOutputDs = New CZaiFurikaeDenpyoOutputData

      ' On an empty table the range branch returns an empty dataset, and OutputDataFlg ends up
      ' False.
      If 0 < m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.Count Then
        'データを振替伝票Noで検索
        Dim startTsuki As Integer = m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput(0).Tsuki
        ' Months run from the first row's Tsuki to the last row's Tsuki, which relies on the table
        ' being in month order. For example, first 4 and last 6 visits 4, 5 and 6. If the last
        ' month is smaller than the first, the loop body never runs.
        Dim endTsuki As Integer = m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput(m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.Count - 1).Tsuki

        Dim newRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        Dim furikaeDenpyoOutputRow() As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        ' Both bounds are inclusive and are formatted straight into the filter text. For example,
        ' From 3 and To 5 keeps numbers 3, 4 and 5 of each month, in RenBan order.
        For intKeyTsuki As Integer = startTsuki To endTsuki
          '月、振替伝票Noで検索
          furikaeDenpyoOutputRow = DirectCast( _
              m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.Select( _
              String.Format("Tsuki = {0} AND ({1} <= FuriDenpyoNumber AND FuriDenpyoNumber <= {2})", _
              intKeyTsuki, _
              m_InputData.OutFuriDenFrom, _
              m_InputData.OutFuriDenTo), SortRenBan), CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow())

          ' Rows are copied through ItemArray, because a DataRow attached to one table cannot be
          ' added to another.
          For Each dataRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow In furikaeDenpyoOutputRow
            newRowVM = outPut.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
            newRowVM.ItemArray = dataRow.ItemArray()
            outPut.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(newRowVM)
          Next
        Next
      End If
    Else
      ' 全振替伝票を渡して出力
      outPut.FurikaeDenpyoOutputDs = m_CFurikaeDenpyoOutputAll
    End If

    'マージン情報、適格請求書発行事業者登録番号出力区分
    If 0 < zaiOutputMargin.M_ZaiOutputMargin.Count Then
      '　※マージン情報が0件になることはありえない
      'true:表示 用紙に表記する文字列を設定する
      outPut.TrademarkKbn = zaiOutputMargin.M_ZaiOutputMargin(0).TrademarkKbn
      ' A position of "0" is written whenever display is switched off. Otherwise the stored
      ' position is passed on. The timestamp setting below follows the same rule.
      If zaiOutputMargin.M_ZaiOutputMargin(0).TrademarkOutputKbn = False Then
        'false:非表示
        outPut.TrademarkPosKbn = "0"
      Else
        'true:表示
        outPut.TrademarkPosKbn = zaiOutputMargin.M_ZaiOutputMargin(0).TrademarkPosKbn
      End If

      'タイムスタンプ
      If zaiOutputMargin.M_ZaiOutputMargin(0).TimeStampOutputKbn = False Then
        'false:表示しない
        outPut.TimeStampPosKbn = "0"
      Else
        'true:表示する
        outPut.TimeStampPosKbn = zaiOutputMargin.M_ZaiOutputMargin(0).TimeStampPosKbn
      End If
    Else
      'デフォルト：非表示
      outPut.TrademarkPosKbn = "0"

      'デフォルト：タイムスタンプ
      outPut.TimeStampPosKbn = "0"
    End If

    '帳票出力のデータがあるか
    If 1 <= outPut.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Count Then
      ' True exactly when the returned dataset holds at least one row.
      outPut.OutputDataFlg = True
    Else
      outPut.OutputDataFlg = False
    End If

    ' The style dataset loaded at the start is returned unchanged for the report layout.
    outPut.OutputStyleDs = m_ZaiOutputStyle

    Return outPut

  End Function

  ''' <summary>
  ''' 仕訳データ検索結果情報を取得します。
  ''' </summary>
  ''' <returns>入力データ（仕訳データ検索結果情報）</returns>
  ''' <remarks>
  ''' </remarks>
  Private Function GetShiwakeSearchKekkaInfoData() As CZaiShiwakeSearchKekkaInfoData

    ' The search uses the caller's conditions, the style's FurikaeZeikomiDenKbn and the fixed
    ' value "2". It needs style row 0 to exist.
    Return New ZaiFw2DenpyoSearchLogic().ShiwakeBunriSearch(userContext, m_InputData.SearchJyoken, True, m_ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeZeikomiDenKbn, FurikaeOutputKbnAuto)

  End Function

  ''' <summary>
  ''' Fills m_CFurikaeDenpyoOutputAll from the search rows and consumes the search table as it goes.
  ''' On the per-voucher path the search table ends up empty. On the other path it is only read.
  ''' </summary>
  Private Sub SetFurikaeDenpyoOutputData(ByVal shiwakeSearchKekkaInfo As CZaiShiwakeSearchKekkaInfoData)

    Dim zaiFwKanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
    ' The cash account row found here is what ConvertFurikaeDenpyo compares Tannitsu rows against
    ' when it marks cash lines for merging.
    Dim kamokudData As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Genkin")

    If kamokudData IsNot Nothing Then
      If 0 < kamokudData.M_ZaiKanjoKamoku.Count Then
        m_GenkinKamokuRow = kamokudData.M_ZaiKanjoKamoku(0)
      End If
    End If

    ' Scratch table that holds one voucher's rows at a time, so Compute and Select only ever see
    ' that voucher.
    Dim shadowSearchKekkaInfo As CZaiShiwakeSearchKekkaInfoData = New CZaiShiwakeSearchKekkaInfoData

    ' With no primary key on the working table, rows can be added or inserted at any position
    ' without key checks.
    m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.PrimaryKey = Nothing

    ' 出力様式単位の論理編
    If Not m_ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeOutputKbn.Equals(FurikaeOutputKbnFukusu) _
        AndAlso Not m_ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeFukugokanjoKbn Then

      ' This branch runs only when FurikaeOutputKbn is not "0" and FurikaeFukugokanjoKbn is False;
      ' otherwise the Else branch converts every row in one Igai call. Clone copies only the
      ' schema, so shadowSearchKekkaInfo starts empty with the same columns.
      shadowSearchKekkaInfo = CType(shiwakeSearchKekkaInfo.Clone, CZaiShiwakeSearchKekkaInfoData)

      'CZaiFurikaeDenpyoOutputData()にデータセットできなかったデータを保存するオブジェクトを定義
      m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput.PrimaryKey = Nothing
      '列追加
      m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput.Columns.Add(New DataColumn("KariKamokuHojoNaibuID", GetType(String)))
      ' The two extra columns are added before the front and back tables are cloned from this one,
      ' so all three share them.
      m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput.Columns.Add(New DataColumn("KashiKamokuHojoNaibuID", GetType(String)))
      ' 前後処理
      ' AddC_ZaiFurikaeDenpyoOutputRow()時にデータがなくなってしまうことを防ぐ為、テーブルをクローンで作成
      m_frontData = CType(m_CFurikaeDenpyoOutputSagaku.Clone, CZaiFurikaeDenpyoOutputData)
      m_backData = CType(m_CFurikaeDenpyoOutputSagaku.Clone, CZaiFurikaeDenpyoOutputData)

      Dim filter As String
      Dim shadowFliter As String
      Dim furikaeKariKamokuFilter As String
      Dim furikaeKashiKamokuFilter As String

      ' Each pass removes every row it selected, including the first remaining row, so the table
      ' shrinks on every pass and the loop ends.
      While shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Count <> 0

        Dim shadowRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(0)

        ' Filtering on the first remaining row's month, voucher number, date and KessanKbn selects
        ' every row of that voucher. For example, Tsukisu 4, DenpyoNumber 12 and a given date
        ' gives "Tsukisu = 4 AND DenpyoNumber = 12 AND DenpyoDate = #yyyy/MM/dd# AND KessanKbn =
        ' '…'".
        filter = String.Format("Tsukisu = {0} AND DenpyoNumber = {1} AND DenpyoDate = #{2}# AND KessanKbn = '{3}'", _
                                 shadowRow.Tsukisu, shadowRow.DenpyoNumber, shadowRow.DenpyoDate.ToString("yyyy/MM/dd"), shadowRow.KessanKbn)
        shadowRow = Nothing

        '選択した行と同一伝票の行
        Dim dataRow() As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                  DirectCast(shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Select(filter), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())

        ' A voucher with a single row is copied as it is, with no compound handling and no cash
        ' merging.
        If dataRow.Length = 1 Then
          ConvertFurikaeDenpyo(ConvertTanitsuFukugoKbn.Igai, dataRow)
        Else

          ' The shadow table is refilled with copies of this voucher's rows only, so the counts
          ' and selects below cannot see other vouchers.
          shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Clear()
          For Each rowData As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In dataRow
            Dim newRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.NewC_ZaiShiwakeSearchKekkaInfoRow
            newRow.ItemArray = rowData.ItemArray
            shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(newRow)
          Next

          ' 複合消費税が存在する場合の場合分け
          Dim fukugoCount As Int32 = NullReplace.NInt(shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Compute("Count(SerialNumber)", String.Format("KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0}", m_InputData.FukugoKamokuNaibuID)))
          ' Counts this voucher's rows that use either special account on either side.
          Dim shokuchiCount As Int32 = NullReplace.NInt(shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Compute("Count(SerialNumber)", String.Format("KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0}", m_InputData.ShokuchiKamokuNaibuID)))

          ' When both accounts appear in one voucher, no split is made and every row is converted
          ' as Igai.
          If 0 < fukugoCount AndAlso 0 < shokuchiCount Then
            ConvertFurikaeDenpyo(ConvertTanitsuFukugoKbn.Igai, dataRow)
          Else
            ' When neither account appears, fukugoShokuchiKamokuNaibuID keeps the value from an
            ' earlier voucher (0 at first), and the filters below use that value.
            If 0 < fukugoCount Then
              fukugoShokuchiKamokuNaibuID = m_InputData.FukugoKamokuNaibuID
            ElseIf 0 < shokuchiCount Then
              fukugoShokuchiKamokuNaibuID = m_InputData.ShokuchiKamokuNaibuID
            End If

            ' With X as the chosen account, the first filter takes rows whose Kashi side is X and
            ' Kari side is not. The second takes the mirror case, and shadowFliter takes rows with
            ' X on neither side. Rows with X on both sides match none of the three filters and
            ' produce no output.
            furikaeKariKamokuFilter = String.Format("KariKamokuNaibuID <> {0} AND KashiKamokuNaibuID = {0}", fukugoShokuchiKamokuNaibuID)
            furikaeKashiKamokuFilter = String.Format("KariKamokuNaibuID = {0} AND KashiKamokuNaibuID <> {0}", fukugoShokuchiKamokuNaibuID)
            shadowFliter = String.Format("KariKamokuNaibuID <> {0} AND KashiKamokuNaibuID <> {0}", fukugoShokuchiKamokuNaibuID)

            ' 複合消費税科目及び複合消費税のセットアップ
            Dim kariDataRow() As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                    DirectCast(shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Select(furikaeKariKamokuFilter, _
                     "InputSortNumber,SerialNumber,IsZeinukiSeparation"), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())
            ' All three selections are sorted by input order, then serial number, then the tax
            ' separation flag, so paired lines keep their entry order.
            Dim kashiDataRow() As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                    DirectCast(shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Select(furikaeKashiKamokuFilter, _
                     "InputSortNumber,SerialNumber,IsZeinukiSeparation"), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())
            ' 複合消費税科目を含まない行
            Dim tanitsuDataRow() As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                    DirectCast(shadowSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Select(shadowFliter, _
                     "InputSortNumber,SerialNumber,IsZeinukiSeparation"), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())

            ' The working table needs these columns while Tannitsu rows are merged into it,
            ' because those rows carry cash keys in the same-named columns.
            m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Columns.Add(colKariKamokuHojoNaibuID)
            m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Columns.Add(colKashiKamokuHojoNaibuID)

            ' The difference table is emptied at each compound voucher, so it only keeps
            ' difference rows created from this point on.
            m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput.Clear()

            ' The compound conversion runs first, so that the Tannitsu call can read the first
            ' compound row's input sort numbers when it splits rows into front and back.
            If 0 < kariDataRow.Length OrElse 0 < kashiDataRow.Length Then
              ConvertFurikaeDenpyo(ConvertTanitsuFukugoKbn.Fukugo, kariDataRow, kashiDataRow)
            End If

            ' This runs even when tanitsuDataRow is empty, so FurikaeDenpyoSpecialProcess still
            ' adds a difference row when the compound totals differ.
            ConvertFurikaeDenpyo(ConvertTanitsuFukugoKbn.Tannitsu, tanitsuDataRow)

            ' The columns are removed before the copy below, because m_CFurikaeDenpyoOutputAll
            ' lacks them and ItemArray lengths have to match.
            m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Columns.Remove(colKariKamokuHojoNaibuID)
            m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Columns.Remove(colKashiKamokuHojoNaibuID)
          End If

        End If

        ' Removing the handled rows stops the While loop from picking the same voucher again.
        For Each newRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In dataRow
          shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.RemoveC_ZaiShiwakeSearchKekkaInfoRow(newRow)
        Next

        Dim newRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        For Each dataRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow In m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput
          newRowVM = m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
          newRowVM.ItemArray = dataRowVM.ItemArray

          ' RenBan is renumbered from the running count, so it follows the physical order of the
          ' working table, including rows inserted at the front. For example, when All already has
          ' 5 rows, this voucher's 3 rows get 6, 7 and 8.
          newRowVM.RenBan = CType(m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.Count + 1, Int32)
          m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(newRowVM)
        Next

        ' Cleared so the next voucher's conversion starts with an empty table and RenBan counts
        ' from 1.
        m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Clear()

      End While

    Else

      ' Every row goes through one Igai call in table order, and RenBan values 1..n come from
      ' ConvertFurikaeDenpyo unchanged.
      If 0 < shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Count Then

        ' 全行を取得する
        Dim dataRow() As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                      DirectCast(shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Select(Nothing), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())

        ConvertFurikaeDenpyo(ConvertTanitsuFukugoKbn.Igai, dataRow)

        Dim newRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        For Each dataRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow In m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput
          newRowVM = m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
          newRowVM.ItemArray = dataRowVM.ItemArray
          m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(newRowVM)
        Next

      End If
    End If

  End Sub

  ''' <summary>
  ''' Appends one output row per loop index. Fukugo pairs the Kari array and the Kashi array side by
  ''' side. Igai and Tannitsu use each row for both sides. Tannitsu rows go to the front or back
  ''' staging tables and are then merged by FurikaeDenpyoSpecialProcess. Fukugo mode expects
  ''' targetKashiRow to be passed.
  ''' </summary>
  Private Sub ConvertFurikaeDenpyo(ByVal convertkbn As ConvertTanitsuFukugoKbn, ByVal targetKariRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow(), Optional ByVal targetKashiRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow() = Nothing)

    Dim shiwakeSearchKekkaInfoRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow
    Dim furikaeDenpyoOutputRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow

    Dim kariKamokuList As ArrayList = New ArrayList()
    Dim kashiKamokuList As ArrayList = New ArrayList()

    Dim roopCount As Int32
    Dim kariInputSortNumber As Int32

    ' 日付変換ユーティリティを生成
    Dim dateUtility As DateUtil = New DateUtil

    ' 単一行テーブルクリア
    m_frontData.C_ZaiFurikaeDenpyoOutput.Clear()
    ' The staging tables are cleared on every call, so they only ever hold the current Tannitsu
    ' batch.
    m_backData.C_ZaiFurikaeDenpyoOutput.Clear()

    If convertkbn = ConvertTanitsuFukugoKbn.Fukugo Then
      ' The row count is the longer of the two arrays, and the header values come from that
      ' array's first row. For example, 3 Kari rows and 1 Kashi row give 3 output rows, with the
      ' Kashi side filled only on the first.
      If targetKariRow.Length < targetKashiRow.Length Then
        roopCount = targetKashiRow.Length
        shiwakeSearchKekkaInfoRow = targetKashiRow(0)
      Else
        If 0 < targetKariRow.Length Then
          roopCount = targetKariRow.Length
          shiwakeSearchKekkaInfoRow = targetKariRow(0)
        End If
      End If
    Else
      ' When the array is empty, the row count stays 0 and no output row is made.
      roopCount = targetKariRow.Length
      If 0 < roopCount Then
        shiwakeSearchKekkaInfoRow = targetKariRow(0)
        ' Reusing the same array makes each search row fill both the Kari side and the Kashi side
        ' of its output row.
        targetKashiRow = targetKariRow
        ' 単一・複数・左右単一行の場合は、借方科目の並び順が基準となるので、借方入力順番号比較を複数行の貸方科目より先に行わないと、間違った順番になります。
        If convertkbn = ConvertTanitsuFukugoKbn.Tannitsu Then

          ' The threshold comes only from an existing first row in the working table; with none it
          ' stays 0.
          If 1 <= m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Count Then
            ' 複数行右左単一行の処理の場合、借方入力順番号と貸方入力順番号の小さい方を採用する
            Dim targetData As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0)

            If Not targetData.IsKariInputSortNumberNull Then
              ' The threshold is the smaller non-null sort number of that row. For example, Kari 3
              ' and Kashi 5 give 3; Kari null and Kashi 5 give 5.
              If targetData.IsKashiInputSortNumberNull OrElse targetData.KariInputSortNumber < targetData.KashiInputSortNumber Then
                kariInputSortNumber = targetData.KariInputSortNumber
              Else
                kariInputSortNumber = targetData.KashiInputSortNumber
              End If
            ElseIf Not targetData.IsKashiInputSortNumberNull Then
              kariInputSortNumber = targetData.KashiInputSortNumber
            End If

          End If
        End If
      End If
    End If


    For i As Int32 = 0 To roopCount - 1

      If convertkbn = ConvertTanitsuFukugoKbn.Tannitsu Then
        ' Rows entered before the first compound row go to the front table, and the rest go to the
        ' back table. With threshold 3, input numbers 1 and 2 go front and 4 goes back. With
        ' threshold 0, every row goes back.
        If targetKariRow(i).InputSortNumber < kariInputSortNumber Then
          furikaeDenpyoOutputRow = m_frontData.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
          furikaeDenpyoOutputRow.RenBan = CType(m_frontData.C_ZaiFurikaeDenpyoOutput.Count + 1, Int32)
          m_frontData.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(furikaeDenpyoOutputRow)
        Else
          furikaeDenpyoOutputRow = m_backData.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
          furikaeDenpyoOutputRow.RenBan = CType(m_backData.C_ZaiFurikaeDenpyoOutput.Count + 1, Int32)
          m_backData.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(furikaeDenpyoOutputRow)
        End If
      Else
        ' RenBan continues from the rows already in the working table, starting at 1 after it has
        ' been cleared.
        furikaeDenpyoOutputRow = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
        furikaeDenpyoOutputRow.RenBan = CType(m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Count + 1, Int32)
        m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(furikaeDenpyoOutputRow)
      End If

      ' Rows in a multi-row Igai call can come from different vouchers, so the header source moves
      ' with each row. Other modes keep the first row's header values.
      If convertkbn = ConvertTanitsuFukugoKbn.Igai AndAlso 1 < roopCount Then
        shiwakeSearchKekkaInfoRow = targetKariRow(i)
      End If

      furikaeDenpyoOutputRow.NTsuki = shiwakeSearchKekkaInfoRow.NTsukisu
      furikaeDenpyoOutputRow.NDenpyoNumber = shiwakeSearchKekkaInfoRow.NDenpyoNumber

      ' The era fields are filled only when a date exists, using DateUtil's Japanese era
      ' conversion.
      If Not shiwakeSearchKekkaInfoRow.IsDenpyoDateNull Then
        furikaeDenpyoOutputRow.NDenpyoDate = shiwakeSearchKekkaInfoRow.DenpyoDate

        ' 和暦に変換する
        Dim japanesEra As JapaneseEra = dateUtility.ToJapaneseEra(shiwakeSearchKekkaInfoRow.DenpyoDate)

        furikaeDenpyoOutputRow.DenpyoDateEra = japanesEra.Era
        furikaeDenpyoOutputRow.NDenpyoDateNen = japanesEra.Year
        furikaeDenpyoOutputRow.NDenpyoDateTsuki = japanesEra.Month
        furikaeDenpyoOutputRow.NDenpyoDateHi = japanesEra.Day

      End If

      furikaeDenpyoOutputRow.NKessanKbn = shiwakeSearchKekkaInfoRow.NKessanKbn

      ' Igai rows leave TanitsuFukugoKbn unset.
      If Not convertkbn = ConvertTanitsuFukugoKbn.Igai Then
        furikaeDenpyoOutputRow.NTanitsuFukugoKbn = convertkbn
      End If

      ' Indexes past the end of the shorter Fukugo array leave that side of the output row empty.
      If i <= targetKariRow.Length - 1 Then

        Dim shiwakeSearchKekkaInfoKariRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = targetKariRow(i)

        furikaeDenpyoOutputRow.NKariInputSortNumber = shiwakeSearchKekkaInfoKariRow.NInputSortNumber

        furikaeDenpyoOutputRow.NKariKamokuName = shiwakeSearchKekkaInfoKariRow.NKariHyojiName
        furikaeDenpyoOutputRow.NKariHojoName = shiwakeSearchKekkaInfoKariRow.NKariHojoHyojiName
        furikaeDenpyoOutputRow.NKariKingaku = shiwakeSearchKekkaInfoKariRow.NKingaku
        ' When a sub-account code exists, the code is shown as "account-sub". For example, 111 and
        ' 2 give "111-2".
        If shiwakeSearchKekkaInfoKariRow.KariHojoCode.Equals(String.Empty) Then
          furikaeDenpyoOutputRow.NKariKamokuCode = shiwakeSearchKekkaInfoKariRow.NKariKamokuCode
        Else
          furikaeDenpyoOutputRow.NKariKamokuCode = String.Format("{0}-{1}", shiwakeSearchKekkaInfoKariRow.KariKamokuCode, shiwakeSearchKekkaInfoKariRow.KariHojoCode)
        End If
        furikaeDenpyoOutputRow.NKariBumonCode = shiwakeSearchKekkaInfoKariRow.NKariBumonCode

        ' Tax-exempt lines show no tax-category name.
        If shiwakeSearchKekkaInfoKariRow.IsMenzei Then
          furikaeDenpyoOutputRow.SetKariKazeiKbnHyojiName1Null()
        Else
          furikaeDenpyoOutputRow.NKariKazeiKbnHyojiName1 = shiwakeSearchKekkaInfoKariRow.NKariKazeiKbnName1
        End If

        furikaeDenpyoOutputRow.NKariTekiyo = shiwakeSearchKekkaInfoKariRow.NTekiyo
        ''2019/09/25 適格請求書_総合対応 追加
        furikaeDenpyoOutputRow.NKariInvoceAddName = shiwakeSearchKekkaInfoKariRow.NInvoceAddName

        ' Kari rows in a compound voucher have the special account on their Kashi side, so their
        ' amounts build the Kashi total for that account.
        If convertkbn = ConvertTanitsuFukugoKbn.Fukugo Then

          If fukugoShokuchiKamokuCode <> shiwakeSearchKekkaInfoKariRow.KashiKamokuCode Then
            fukugoShokuchiKamokuCode = shiwakeSearchKekkaInfoKariRow.KashiKamokuCode
            fukugoShokuchiKamokuName = shiwakeSearchKekkaInfoKariRow.KashiHyojiName
            fukugoShokuchiKashiKingakuTotal = shiwakeSearchKekkaInfoKariRow.Kingaku
          Else
            fukugoShokuchiKashiKingakuTotal = fukugoShokuchiKashiKingakuTotal + shiwakeSearchKekkaInfoKariRow.Kingaku
          End If
        ElseIf convertkbn = ConvertTanitsuFukugoKbn.Tannitsu AndAlso shiwakeSearchKekkaInfoKariRow.KariKamokuNaibuID = m_GenkinKamokuRow.KamokuNaibuID Then
          '科目内部ID
          If Not m_GenkinKamokuRow.HojoShiyoKbn Then
            ' A Tannitsu row whose Kari account is the cash account gets a merge key. The key is
            ' the account ID, or "ID-HojoID" when HojoShiyoKbn is set, so 15 and 3 give "15-3".
            furikaeDenpyoOutputRow(colKariKamokuHojoNaibuID.ColumnName) = shiwakeSearchKekkaInfoKariRow.KariKamokuNaibuID
          Else
            furikaeDenpyoOutputRow(colKariKamokuHojoNaibuID.ColumnName) = String.Format("{0}-{1}", shiwakeSearchKekkaInfoKariRow.KariKamokuNaibuID, shiwakeSearchKekkaInfoKariRow.KariHojoNaibuID)
          End If

          ' The list holds each key once, so FurikaeDenpyoSpecialProcess runs one merge per
          ' distinct cash key.
          If kariKamokuList.IndexOf(furikaeDenpyoOutputRow(colKariKamokuHojoNaibuID.ColumnName)) = -1 Then
            kariKamokuList.Add(furikaeDenpyoOutputRow(colKariKamokuHojoNaibuID.ColumnName))
          End If

        End If
      End If

      ' In Igai and Tannitsu modes this array is the Kari array, so the Kashi side comes from the
      ' same search row.
      If i <= targetKashiRow.Length - 1 Then

        Dim shiwakeSearchKekkaInfoKashiRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = targetKashiRow(i)

        furikaeDenpyoOutputRow.NKashiInputSortNumber = shiwakeSearchKekkaInfoKashiRow.NInputSortNumber

        furikaeDenpyoOutputRow.NKashiKamokuName = shiwakeSearchKekkaInfoKashiRow.NKashiHyojiName
        furikaeDenpyoOutputRow.NKashiHojoName = shiwakeSearchKekkaInfoKashiRow.NKashiHojoHyojiName
        furikaeDenpyoOutputRow.NKashiKingaku = shiwakeSearchKekkaInfoKashiRow.NKingaku
        If shiwakeSearchKekkaInfoKashiRow.KashiHojoCode.Equals(String.Empty) Then
          furikaeDenpyoOutputRow.NKashiKamokuCode = shiwakeSearchKekkaInfoKashiRow.NKashiKamokuCode
        Else
          furikaeDenpyoOutputRow.NKashiKamokuCode = String.Format("{0}-{1}", shiwakeSearchKekkaInfoKashiRow.KashiKamokuCode, shiwakeSearchKekkaInfoKashiRow.KashiHojoCode)
        End If

        furikaeDenpyoOutputRow.NKashiBumonCode = shiwakeSearchKekkaInfoKashiRow.NKashiBumonCode

        If shiwakeSearchKekkaInfoKashiRow.IsMenzei Then
          furikaeDenpyoOutputRow.SetKashiKazeiKbnHyojiName1Null()
        Else
          furikaeDenpyoOutputRow.NKashiKazeiKbnHyojiName1 = shiwakeSearchKekkaInfoKashiRow.NKashiKazeiKbnName1
        End If

        ' The description and invoice name go on the Kashi side only for Fukugo, because in the
        ' other modes the same row has already filled them on the Kari side.
        If convertkbn = ConvertTanitsuFukugoKbn.Fukugo Then

          furikaeDenpyoOutputRow.NKashiTekiyo = shiwakeSearchKekkaInfoKashiRow.NTekiyo
          ''2019/09/25 適格請求書_総合対応 追加
          furikaeDenpyoOutputRow.NKashiInvoceAddName = shiwakeSearchKekkaInfoKashiRow.NInvoceAddName

        End If

        If convertkbn = ConvertTanitsuFukugoKbn.Fukugo Then

          ' This mirrors the Kari branch: these rows have the special account on their Kari side,
          ' so their amounts build the Kari total.
          If fukugoShokuchiKamokuCode <> shiwakeSearchKekkaInfoKashiRow.KariKamokuCode Then
            fukugoShokuchiKamokuCode = shiwakeSearchKekkaInfoKashiRow.KariKamokuCode
            fukugoShokuchiKamokuName = shiwakeSearchKekkaInfoKashiRow.KariHyojiName
            fukugoShokuchiKariKingakuTotal = shiwakeSearchKekkaInfoKashiRow.Kingaku
          Else
            fukugoShokuchiKariKingakuTotal = fukugoShokuchiKariKingakuTotal + shiwakeSearchKekkaInfoKashiRow.Kingaku
          End If

        ElseIf convertkbn = ConvertTanitsuFukugoKbn.Tannitsu AndAlso shiwakeSearchKekkaInfoKashiRow.KashiKamokuNaibuID = m_GenkinKamokuRow.KamokuNaibuID Then

          If Not m_GenkinKamokuRow.HojoShiyoKbn Then
            ' The cash key for the Kashi side is built the same way as the Kari key.
            furikaeDenpyoOutputRow(colKashiKamokuHojoNaibuID.ColumnName) = shiwakeSearchKekkaInfoKashiRow.KashiKamokuNaibuID
          Else
            furikaeDenpyoOutputRow(colKashiKamokuHojoNaibuID.ColumnName) = String.Format("{0}-{1}", shiwakeSearchKekkaInfoKashiRow.KashiKamokuNaibuID, shiwakeSearchKekkaInfoKashiRow.KashiHojoNaibuID)
          End If

          ' Distinct Kashi cash keys, used for the Kashi merge pass.
          If kashiKamokuList.IndexOf(furikaeDenpyoOutputRow(colKashiKamokuHojoNaibuID.ColumnName)) = -1 Then
            kashiKamokuList.Add(furikaeDenpyoOutputRow(colKashiKamokuHojoNaibuID.ColumnName))
          End If

        End If

      End If

    Next

    '複数行の現金カットは対象外
    If convertkbn = ConvertTanitsuFukugoKbn.Tannitsu Then
      ' 現金事前カット処理
      FurikaeDenpyoSpecialProcess(kariKamokuList, kashiKamokuList)
    End If

  End Sub

  ''' <summary>
  ''' Folds the front and back Tannitsu rows into the working table. Cash lines sharing a key are
  ''' summed into one line, emptied sides are refilled from later rows, and rows with nothing left
  ''' are dropped. Front rows are placed before the compound rows and back rows after them. It then
  ''' adds a difference row when the compound totals differ, resets those totals, and may copy the
  ''' voucher number.
  ''' </summary>
  Private Sub FurikaeDenpyoSpecialProcess(ByVal kariKamokuList As ArrayList, ByVal kashiKamokuList As ArrayList)

    ' 現金現金事前カット処理を開始
    Dim inputSortNumber As Int32
    ' Insert position for front rows, so they keep their own order ahead of the compound rows.
    Dim frontIdx As Int32
    ' Scan start positions for the refill step, declared once for both passes.
    Dim backInputSortNumberPoint As Int32 = 1
    Dim backSerialNumberPoint As Int32 = 1

    frontIdx = 0

    ' Without staging rows the merge passes are skipped, but the difference row and the final
    ' numbering below still run.
    If 0 < m_frontData.C_ZaiFurikaeDenpyoOutput.Count OrElse 0 < m_backData.C_ZaiFurikaeDenpyoOutput.Count Then

      Dim targetData As CZaiFurikaeDenpyoOutputData

      ' Counts rows before any merging or deletion. The final step compares this count with the
      ' merged result; it stays 0 when the merge passes are skipped.
      inputSortNumber = m_frontData.C_ZaiFurikaeDenpyoOutput.Count + m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Count + m_backData.C_ZaiFurikaeDenpyoOutput.Count

      Dim pattern As Int32
      ' Pass 1 handles the front table and pass 2 the back table.
      For pattern = 1 To 2
        Dim cashKariRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = Nothing
        Dim cashKashiRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = Nothing

        If pattern = 1 Then
          targetData = m_frontData
        Else
          targetData = m_backData
        End If

        ' START 1
        Dim filter As String
        ' START 2
        For Each kariKamoku As String In kariKamokuList

          ' The key column holds strings, so the key value is quoted in the filter.
          filter = String.Format("{0} = '{1}'", colKariKamokuHojoNaibuID.ColumnName, kariKamoku)

          ' sort昇順
          Dim data() As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = _
              DirectCast(targetData.C_ZaiFurikaeDenpyoOutput.Select(filter, SortRenBan), CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow())

          ' The first row in RenBan order keeps the sum and later rows lose their Kari side. For
          ' example, cash amounts 500 and 300 leave 800 on the first row and a blank Kari side on
          ' the second.
          For Each rowData As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow In data
            If cashKariRowVM Is Nothing Then
              cashKariRowVM = rowData
            Else
              ' 合算
              cashKariRowVM.KariKingaku = cashKariRowVM.KariKingaku + rowData.KariKingaku

              ' 消込処理
              rowData.SetKariKamokuNameNull()
              rowData.SetKariHojoNameNull()
              rowData.SetKariKingakuNull()
              rowData.SetKariKamokuCodeNull()
              rowData.SetKariBumonCodeNull()
              rowData.SetKariKazeiKbnHyojiName1Null()

            End If
          Next

          ' Reset per key, so each key's amounts are summed separately.
          cashKariRowVM = Nothing

        Next
        ' END 2


        ' START 3
        For Each kashiKamoku As String In kashiKamokuList

          filter = String.Format("{0} = '{1}'", colKashiKamokuHojoNaibuID.ColumnName, kashiKamoku)

          ' sort昇順
          Dim data() As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = _
              DirectCast(targetData.C_ZaiFurikaeDenpyoOutput.Select(filter, SortRenBan), CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow())
          For Each rowData As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow In data
            If cashKashiRowVM Is Nothing Then
              cashKashiRowVM = rowData
            Else
              ' 合算
              cashKashiRowVM.KashiKingaku = cashKashiRowVM.KashiKingaku + rowData.KashiKingaku

              ' 消込処理
              rowData.SetKashiKamokuNameNull()
              rowData.SetKashiHojoNameNull()
              rowData.SetKashiKingakuNull()
              rowData.SetKashiKamokuCodeNull()
              rowData.SetKashiBumonCodeNull()
              rowData.SetKashiKazeiKbnHyojiName1Null()

            End If
          Next

          cashKashiRowVM = Nothing

        Next
        ' END 3

        ' START 4 空いた行に後続行の内容を詰める
        Dim targetCashRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        ' 1行目は基準行なので省略
        For i As Int32 = 2 To targetData.C_ZaiFurikaeDenpyoOutput.Count - 1
          ' Rows from index 2 onward may move a side up into an earlier row where that side is
          ' blank but the other side is not. Row 0 is never refilled, because the scan pointers
          ' start at 1.
          targetCashRow = targetData.C_ZaiFurikaeDenpyoOutput(i)

          ' On a match the loop exits before the pointer moves, so the next target rescans that
          ' row. The refilled row now fails the test and the pointer advances past it.
          For backj As Int32 = backInputSortNumberPoint To i - 1

            Dim backRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = targetData.C_ZaiFurikaeDenpyoOutput(backj)

            ' A hole is a row whose Kari side is fully null while its Kashi side still has data.
            ' Rows with both sides empty are left for deletion.
            If backRowVM.IsKariKamokuNameNull AndAlso _
               backRowVM.IsKariHojoNameNull AndAlso _
               backRowVM.IsKariKingakuNull AndAlso _
               backRowVM.IsKariKamokuCodeNull AndAlso _
               backRowVM.IsKariBumonCodeNull AndAlso _
               backRowVM.IsKariKazeiKbnHyojiName1Null Then

              If Not (backRowVM.IsKashiKamokuNameNull AndAlso _
                backRowVM.IsKashiHojoNameNull AndAlso _
                backRowVM.IsKashiKingakuNull AndAlso _
                backRowVM.IsKashiKamokuCodeNull AndAlso _
                backRowVM.IsKashiBumonCodeNull AndAlso _
                backRowVM.IsKashiKazeiKbnHyojiName1Null) Then

                ' Only the six Kari display fields move, and the target's Kari side is then
                ' blanked.
                backRowVM.NKariKamokuName = targetCashRow.NKariKamokuName
                backRowVM.NKariHojoName = targetCashRow.NKariHojoName
                backRowVM.NKariKingaku = targetCashRow.NKariKingaku
                backRowVM.NKariKamokuCode = targetCashRow.NKariKamokuCode
                backRowVM.NKariBumonCode = targetCashRow.NKariBumonCode
                backRowVM.NKariKazeiKbnHyojiName1 = targetCashRow.NKariKazeiKbnHyojiName1

                targetCashRow.SetKariKamokuNameNull()
                targetCashRow.SetKariHojoNameNull()
                targetCashRow.SetKariKingakuNull()
                targetCashRow.SetKariKamokuCodeNull()
                targetCashRow.SetKariBumonCodeNull()
                targetCashRow.SetKariKazeiKbnHyojiName1Null()

                ' カットされたのでEXIT
                Exit For
              End If
            End If

            ' 処理位置更新
            backInputSortNumberPoint = backInputSortNumberPoint + 1
          Next

          ' This mirrors the Kari step, filling rows whose Kashi side is blank while their Kari
          ' side still has data.
          For backk As Int32 = backSerialNumberPoint To i - 1

            Dim backRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = targetData.C_ZaiFurikaeDenpyoOutput(backk)

            If Not (backRowVM.IsKariKamokuNameNull AndAlso _
               backRowVM.IsKariHojoNameNull AndAlso _
               backRowVM.IsKariKingakuNull AndAlso _
               backRowVM.IsKariKamokuCodeNull AndAlso _
               backRowVM.IsKariBumonCodeNull AndAlso _
               backRowVM.IsKariKazeiKbnHyojiName1Null) Then

              If backRowVM.IsKashiKamokuNameNull AndAlso _
                backRowVM.IsKashiHojoNameNull AndAlso _
                backRowVM.IsKashiKingakuNull AndAlso _
                backRowVM.IsKashiKamokuCodeNull AndAlso _
                backRowVM.IsKashiBumonCodeNull AndAlso _
                backRowVM.IsKashiKazeiKbnHyojiName1Null Then

                backRowVM.NKashiKamokuName = targetCashRow.NKashiKamokuName
                backRowVM.NKashiHojoName = targetCashRow.NKashiHojoName
                backRowVM.NKashiKingaku = targetCashRow.NKashiKingaku
                backRowVM.NKashiKamokuCode = targetCashRow.NKashiKamokuCode
                backRowVM.NKashiBumonCode = targetCashRow.NKashiBumonCode
                backRowVM.NKashiKazeiKbnHyojiName1 = targetCashRow.NKashiKazeiKbnHyojiName1

                targetCashRow.SetKashiKamokuNameNull()
                targetCashRow.SetKashiHojoNameNull()
                targetCashRow.SetKashiKingakuNull()
                targetCashRow.SetKashiKamokuCodeNull()
                targetCashRow.SetKashiBumonCodeNull()
                targetCashRow.SetKashiKazeiKbnHyojiName1Null()

                ' カットされたのでEXIT
                Exit For
              End If
            End If

            ' 処理位置更新
            backSerialNumberPoint = backSerialNumberPoint + 1
          Next

        Next
        ' END 4

        ' 仕訳行-NullテーブルDeleteRow
        For i As Int32 = targetData.C_ZaiFurikaeDenpyoOutput.Count - 1 To 0 Step -1

          ' Walking from the end lets rows be removed without shifting indexes still to be
          ' visited.
          Dim resultRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow = targetData.C_ZaiFurikaeDenpyoOutput(i)

          If resultRow.IsKariKamokuNameNull AndAlso _
            resultRow.IsKariHojoNameNull AndAlso _
            resultRow.IsKariKingakuNull AndAlso _
            resultRow.IsKariKamokuCodeNull AndAlso _
            resultRow.IsKariBumonCodeNull AndAlso _
            resultRow.IsKariKazeiKbnHyojiName1Null AndAlso _
            resultRow.IsKashiKamokuNameNull AndAlso _
            resultRow.IsKashiHojoNameNull AndAlso _
            resultRow.IsKashiKingakuNull AndAlso _
            resultRow.IsKashiKamokuCodeNull AndAlso _
            resultRow.IsKashiBumonCodeNull AndAlso _
            resultRow.IsKashiKazeiKbnHyojiName1Null Then

            ' A row with all twelve display fields null has been fully merged or moved, so it is
            ' removed.
            targetData.C_ZaiFurikaeDenpyoOutput.RemoveC_ZaiFurikaeDenpyoOutputRow(resultRow)
          End If

        Next

        Dim newRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        For Each dataRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow In targetData.C_ZaiFurikaeDenpyoOutput
          newRowVM = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
          newRowVM.ItemArray = dataRowVM.ItemArray

          '前半なら
          If pattern = 1 Then

            '追加位置指定オーバーロード
            m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Rows.InsertAt(newRowVM, frontIdx)

            ' Each front row is inserted after the previous one, so front rows keep their order
            ' and stay ahead of the compound rows.
            frontIdx += 1
            '後半なら
          Else
            ' Back rows are appended after the compound rows.
            m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(newRowVM)
          End If
        Next

      Next  ' END 1

    End If

    ' 差額行の処理
    '差額行生成部分
    Dim newSagakuRowVM As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow

    ' Runs whenever the two totals differ. With no compound rows both totals are 0, so nothing is
    ' added.
    If Not fukugoShokuchiKariKingakuTotal = fukugoShokuchiKashiKingakuTotal Then
      newSagakuRowVM = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
      ' 連番 + 1
      newSagakuRowVM.RenBan = CType(m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Count + 1, Int32)
      ' Header values are copied from the working table's first row.
      newSagakuRowVM.NTsuki = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NTsuki
      newSagakuRowVM.NDenpyoNumber = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NDenpyoNumber
      newSagakuRowVM.NDenpyoDate = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NDenpyoDate
      newSagakuRowVM.NDenpyoDateNen = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NDenpyoDateNen
      newSagakuRowVM.NDenpyoDateTsuki = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NDenpyoDateTsuki
      newSagakuRowVM.NDenpyoDateHi = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NDenpyoDateHi
      newSagakuRowVM.NKessanKbn = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NKessanKbn

      ' The difference row is marked Tannitsu (0), although it comes from compound totals.
      newSagakuRowVM.TanitsuFukugoKbn = ConvertTanitsuFukugoKbn.Tannitsu

      Dim denpyoKingaku As Decimal

      ' The amount is the absolute difference. For example, Kari 1100 and Kashi 1080 give 20,
      ' placed on the Kari side with the tracked account's name and code.
      If fukugoShokuchiKariKingakuTotal < fukugoShokuchiKashiKingakuTotal Then
        ' 貸方金額合計−勘定科目【食】借方金額合計
        denpyoKingaku = fukugoShokuchiKashiKingakuTotal - fukugoShokuchiKariKingakuTotal
      Else
        denpyoKingaku = fukugoShokuchiKariKingakuTotal - fukugoShokuchiKashiKingakuTotal
      End If

      ' 貸方情報
      If fukugoShokuchiKariKingakuTotal < fukugoShokuchiKashiKingakuTotal Then
        newSagakuRowVM.KashiKamokuName = fukugoShokuchiKamokuName
        newSagakuRowVM.KashiKingaku = denpyoKingaku
        newSagakuRowVM.KashiKamokuCode = fukugoShokuchiKamokuCode.ToString()
      Else
        newSagakuRowVM.KariKamokuName = fukugoShokuchiKamokuName
        newSagakuRowVM.KariKingaku = denpyoKingaku
        newSagakuRowVM.KariKamokuCode = fukugoShokuchiKamokuCode.ToString()
      End If

      m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(newSagakuRowVM)

      Dim newSagakuRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow

      ''ソート用（仮設）
      ' 現行仕様
      newSagakuRow = m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput.NewC_ZaiFurikaeDenpyoOutputRow
      ' A copy is kept in the difference table, where SetFuriDenpyoNumber later nulls its
      ' DenpyoNumber.
      newSagakuRow.ItemArray = newSagakuRowVM.ItemArray
      m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput.AddC_ZaiFurikaeDenpyoOutputRow(newSagakuRow)

    End If


    ' 初期化
    fukugoShokuchiKariKingakuTotal = 0
    ' Resetting the totals keeps one voucher's amounts out of the next voucher's difference check.
    fukugoShokuchiKashiKingakuTotal = 0

    ' 複合・触・単一のの場合に連番をsetする。
    If m_ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeOutputKbn.Equals(FurikaeOutputKbnAuto) AndAlso 1 < inputSortNumber AndAlso m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput.Count = 1 Then

      ' In style "2", when more than one row was staged but merging left exactly one row, that row
      ' takes its voucher number. For example, three cash lines merged into one.
      m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NFuriDenpyoNumber = m_CFurikaeDenpyoOutput.C_ZaiFurikaeDenpyoOutput(0).NDenpyoNumber

    End If

  End Sub


  ''' <summary>
  ''' Assigns FuriDenpyoNumber to the rows of m_CFurikaeDenpyoOutputAll according to the style's
  ''' FurikaeOutputKbn, then nulls DenpyoNumber on the rows held in the difference table.
  ''' </summary>
  Private Sub SetFuriDenpyoNumber()

    Dim denpyoNo As Int32
    Dim renbanInt As Int32
    Dim kariInputSortNumber As Int32
    Dim tsuki As Int32

    Dim denpyoDate As Date
    Dim kessanKbn As String

    Dim furikaeDenpyoOutputRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow

    Select Case m_ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeOutputKbn
      '月ごとの通し番号
      Case FurikaeOutputKbnFukusu
        ' Numbers count up within each month and restart at 1 when the month changes.
        For Each furikaeDenpyoOutputRow In m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput
          renbanInt = renbanInt + 1

          If furikaeDenpyoOutputRow.Tsuki = tsuki AndAlso _
             furikaeDenpyoOutputRow.DenpyoDate = denpyoDate AndAlso _
             furikaeDenpyoOutputRow.KessanKbn.Equals(kessanKbn) Then

            ' Rows with the same month, date and KessanKbn share a number for at most 7 rows. Rows
            ' 1 to 7 get number 1; at row 8 the counter reaches 8, so the number becomes 2 and the
            ' counter restarts.
            If renbanInt = 8 Then
              denpyoNo = denpyoNo + 1
              renbanInt = 1
            End If
          Else
            ' A change of date or KessanKbn within the same month moves to the next number instead
            ' of restarting.
            If Not furikaeDenpyoOutputRow.Tsuki = tsuki Then
              denpyoNo = 1
              renbanInt = 1
            Else
              denpyoNo = denpyoNo + 1
              renbanInt = 1
            End If
          End If

          ' These values are remembered for comparison with the next row.
          tsuki = furikaeDenpyoOutputRow.Tsuki
          denpyoDate = furikaeDenpyoOutputRow.DenpyoDate
          kessanKbn = furikaeDenpyoOutputRow.KessanKbn

          furikaeDenpyoOutputRow.FuriDenpyoNumber = denpyoNo

        Next


        '仕訳番号（伝票No）と同じ
      Case FurikaeOutputKbnFukugo
        ' Each row's voucher number is used unchanged.
        For Each furikaeDenpyoOutputRow In m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput
          furikaeDenpyoOutputRow.NFuriDenpyoNumber = furikaeDenpyoOutputRow.NDenpyoNumber
        Next


        '月ごと1から伝票番号でカウントアップ
      Case FurikaeOutputKbnAuto
        Dim frontRow As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
        ' The loop runs one index past the end, with frontRow set to Nothing, so the last group is
        ' flushed.
        For i As Int32 = 0 To m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.Count

          ' 先頭の判別用
          If i <= m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput.Count - 1 Then
            frontRow = m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput(i)
          Else
            frontRow = Nothing
          End If

          ' Consecutive rows with the same month, voucher number, date and KessanKbn form one
          ' group.
          If Not frontRow Is Nothing AndAlso frontRow.Tsuki = tsuki AndAlso _
             frontRow.DenpyoNumber = denpyoNo AndAlso _
             frontRow.DenpyoDate = denpyoDate AndAlso _
             frontRow.KessanKbn.Equals(kessanKbn) Then
            renbanInt = renbanInt + 1
          Else

            ' Only groups of two or more rows get FuriDenpyoNumber here. For rows A, A, B, the
            ' flush at B gives rows 0 and 1 A's voucher number, and the lone B row gets nothing in
            ' this step.
            If renbanInt > 1 Then
              For setI As Int32 = kariInputSortNumber To kariInputSortNumber + renbanInt - 1
                m_CFurikaeDenpyoOutputAll.C_ZaiFurikaeDenpyoOutput(setI).NFuriDenpyoNumber = denpyoNo
              Next
            End If
            If Not frontRow Is Nothing Then
              tsuki = frontRow.Tsuki
              denpyoNo = frontRow.DenpyoNumber
              denpyoDate = frontRow.DenpyoDate
              kessanKbn = frontRow.KessanKbn
              ' The group's start index moves by the size of the group just finished, starting at
              ' 0.
              kariInputSortNumber = kariInputSortNumber + renbanInt
              renbanInt = 1
            End If
          End If

          If Not frontRow Is Nothing Then
            ' Compound rows always take their own voucher number, whatever the size of their
            ' group.
            If frontRow.TanitsuFukugoKbn = 1 Then
              frontRow.NFuriDenpyoNumber = frontRow.NDenpyoNumber
            End If
          End If

        Next

    End Select

    ' Nulls DenpyoNumber on the rows kept in the difference table; the rows in
    ' m_CFurikaeDenpyoOutputAll are not touched by this loop.
    For Each furikaeDenpyoOutputRow In m_CFurikaeDenpyoOutputSagaku.C_ZaiFurikaeDenpyoOutput
      furikaeDenpyoOutputRow.SetDenpyoNumberNull()
    Next

  End Sub


End Class
