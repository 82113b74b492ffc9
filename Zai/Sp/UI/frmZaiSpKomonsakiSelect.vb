' Fills a modal client-selection sheet. On load it fetches candidate clients (顧問先) through the
' service gateways, starting from the internal ID array the caller sets in KomonsakiNaibuID. It
' filters the rows on a copy of the fetched dataset, dropping clients the user may not access and
' clients whose closing day does not fit the current closing date, and the copy then replaces the
' stored dataset. SetKomonsakiList binds that stored dataset to the sheet and writes each row's
' fiscal-year range in Japanese-era form into column 2. The two navigation handlers redirect the
' active cell when it reaches the sheet's first or last row, and move into the sheet from the text
' box on Up, Down or Enter.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway


''' <summary>
''' 仕訳パターン顧問先選択画面クラス
''' </summary>
<ClassVersion("1.7.1")> _
Public Class frmZaiSpKomonsakiSelect

#Region "宣言"
    ''' <summary>顧問先選択結果データセット</summary>
    Private m_KomonsakiSelectResultData As New ZaiSpKomonsakiSelectResultData

    ''' <summary>顧問先情報データセット</summary>
    Private m_KomonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>選択可能な顧問先内部ID</summary>
    Private m_komonsakiNaibuID() As Integer
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.IsModalDialog = True
    End Sub
#End Region

#Region "定数"
#End Region

#Region "初期処理"
    ''' <summary>
    ''' 顧問先選択　表示処理
    ''' </summary>
    Private Sub frmZaiSpKomonsakiSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim ZaiSpKomonsakiSelectBL As New ZaiSpKomonsakiSelectBusinessLogicGW
            Dim ZaiFwBasicInfoBL As New ZaiFwBasicInfoLogicGW
            Dim ZaiFwTsukisuCalcBL As New ZaiFwTsukisuCalcLogicGW

            '削除対象行のインデックス
            Dim n As Integer = 0
            ' Set on each month-end pass by the GetShimebiDate call or its Catch, so it never
            ' carries a value over from an earlier row.
            Dim ShimebiDate As DateTime

            '顧問先アクセス可否判断用
            Dim FwkAccessControllerBL As New FwkAccessControllerLogicGW()

            ' 顧問先選択結果データセット作成
            KomonsakiSelectResultData.KomonsakiNaibuID = KomonsakiNaibuID
            ' KomonsakiNaibuID must already be set by the caller before the form loads, because it
            ' seeds the request that GetData fills in.
            KomonsakiSelectResultData.ZaiBasicInfo = ZaiFwBasicInfoBL.GetBasicInfoData(Me.UserContext)
            KomonsakiSelectResultData = ZaiSpKomonsakiSelectBL.GetData(Me.UserContext, KomonsakiSelectResultData)

            ' The unfiltered result is kept here first so the loop below can read the original
            ' rows while it removes rows from a copy.
            Me.m_KomonsakiInfoData = KomonsakiSelectResultData.CmmKomonsakiInfo
            Me.lblKamokuTaikeiName.Text = KomonsakiSelectResultData.KamokuTaikeiName

            '上記データセットをコピー
            Dim CmmKomonsakiInfoData As CmmKomonsakiInfoData = Me.m_KomonsakiInfoData.Copy()

            '現在の日付を取得
            Dim NowDate As DateTime = ZaiFwTsukisuCalcBL.GetShimebiDateByUserContext(Me.UserContext)

            ' True only on the last day of a month. For example, a closing date of Jan 31 plus one
            ' day is Feb 1, so the months differ and the flag is True; Jan 30 gives Jan 31, so the
            ' flag is False.
            Dim MonthChangeFlg As Boolean

            '現在の日付が月末か否か
            If NowDate.AddDays(1).Month <> NowDate.Month Then
                '今日が月末であれば就業月(月末)、そうではなければ就業月(自月)として取得
                MonthChangeFlg = True
            Else
                MonthChangeFlg = False
            End If

            '表示対象として選択された顧問先を取得
            For i As Integer = 0 To Me.m_KomonsakiInfoData.M_CmmKomonsakiInfo.Count - 1
                Dim oldRecord As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

                ' i walks the original table, while n is the index of the same row in the
                ' shrinking copy.
                oldRecord = Me.m_KomonsakiInfoData.M_CmmKomonsakiInfo(i)

                '指定した顧問先にアクセス可能かチェックする
                If Not FwkAccessControllerBL.HasKomonsakiPermission( _
                    Me.UserContext, _
                    Me.UserContext.User.UserID, _
                    oldRecord.NaibuID) Then
                    ' Removal does not advance n because the next original row shifts down into
                    ' position n. With rows A, B, C and only B removed: i=0 keeps A (n=1), i=1
                    ' removes copy(1)=B (n stays 1), and i=2 finds C at copy(1) and keeps it
                    ' (n=2).
                    CmmKomonsakiInfoData.M_CmmKomonsakiInfo.RemoveM_CmmKomonsakiInfoRow(CmmKomonsakiInfoData.M_CmmKomonsakiInfo(n))
                ElseIf MonthChangeFlg Then
                    '就業月(月末)
                    Try
                        ' Month-end branch: the client's closing date is computed from its
                        ' starting fiscal year and its closing month and day.
                        ShimebiDate = ZaiFwTsukisuCalcBL.GetShimebiDate( _
                                Me.UserContext, _
                                oldRecord.FromJigyoNendo, _
                                oldRecord.ShimebiMonth, _
                                oldRecord.ShimebiDay)
                    Catch ex As Exception
                        ' Any failure leaves the default DateTime, which the check below treats as
                        ' "no closing date" and removes the row.
                        ShimebiDate = Nothing
                    End Try

                    '締日が取得できない、または月末締めでなく締日が異なる場合表示しない
                    If ShimebiDate = #12:00:00 AM# OrElse _
                        ShimebiDate.AddDays(1).Month = ShimebiDate.Month AndAlso _
                        Me.UserContext.Komonsaki.ShimebiDay <> oldRecord.ShimebiDay Then
                        ' AndAlso binds tighter than OrElse, so the row goes if the date is
                        ' missing, or if its closing date is not a month end and its closing day
                        ' differs from the current client's. A client that closes at month end
                        ' stays whatever its ShimebiDay is.
                        CmmKomonsakiInfoData.M_CmmKomonsakiInfo.RemoveM_CmmKomonsakiInfoRow(CmmKomonsakiInfoData.M_CmmKomonsakiInfo(n))
                    Else
                        ' The row stays, so the copy index moves to the next row.
                        n = n + 1
                    End If
                ElseIf Not MonthChangeFlg Then
                    '就業月(自月)
                    If Me.UserContext.Komonsaki.ShimebiDay <> oldRecord.ShimebiDay Then
                        ' Outside month end, only clients with exactly the current client's
                        ' closing day are kept.
                        CmmKomonsakiInfoData.M_CmmKomonsakiInfo.RemoveM_CmmKomonsakiInfoRow(CmmKomonsakiInfoData.M_CmmKomonsakiInfo(n))
                    Else
                        n = n + 1
                    End If
                End If

                oldRecord = Nothing
            Next

            ' The filtered copy replaces the stored dataset, so KomonsakiInfoData and the sheet
            ' show only the rows that passed.
            Me.m_KomonsakiInfoData = CmmKomonsakiInfoData

            ' Must run after the replacement above because it reads KomonsakiInfoData.
            Call Me.SetKomonsakiList()

        Catch exp As Exception
            ' Any failure during loading is reported and the dialog closes rather than showing a
            ' partial list.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", exp, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>顧問先選択結果データセット</summary>
    Private Property KomonsakiSelectResultData() As ZaiSpKomonsakiSelectResultData
        Get
            Return Me.m_KomonsakiSelectResultData
        End Get
        Set(ByVal Value As ZaiSpKomonsakiSelectResultData)
            Me.m_KomonsakiSelectResultData = Value
        End Set
    End Property

    ''' <summary>顧問先情報データセット</summary>
    Friend ReadOnly Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            ' Holds the unfiltered fetch during Load and the filtered copy after it.
            Return Me.m_KomonsakiInfoData
        End Get
    End Property

    ''' <summary>選択可能な顧問先内部ID</summary>
    Friend Property KomonsakiNaibuID() As Integer()
        Get
            Return Me.m_komonsakiNaibuID
        End Get
        Set(ByVal Value As Integer())
            Me.m_komonsakiNaibuID = Value
        End Set
    End Property
#End Region

#Region "画面関連処理"
    ''' <summary>
    ''' 顧問先一覧でセルに移動した後の処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub shtKomonsakiList_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKomonsakiList.EnteredCell
        Try
            ' Entering row 0 moves the active cell to the sheet's TopLeft position and stops.
            If Me.shtKomonsakiList.ActivePosition.Row = 0 Then
                Me.shtKomonsakiList.ActivePosition = Me.shtKomonsakiList.TopLeft
                Exit Sub
            End If
            ' Entering the last row moves the active cell to BottomRight instead.
            If Me.shtKomonsakiList.ActivePosition.Row = Me.shtKomonsakiList.MaxRows - 1 Then
                Me.shtKomonsakiList.ActivePosition = Me.shtKomonsakiList.BottomRight
                Exit Sub
            End If
        Catch exp As Exception
            UIUtil.ShowErrorMessage("顧問先一覧で他のセルに移動した後の処理で例外が発生しました。", exp, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' KeyExitイベントの定義
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtKomonsakiSelect_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKomonsakiSelect.KeyExit
        Try
            'Key = Upの場合、カーソルはテキストボックスから上へ移動する
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                ' Positions are (column, row), so Up goes to column 0 of row 0.
                Me.shtKomonsakiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                Exit Sub
            End If

            'Key = Down/Enterの場合、カーソルはテキストボックスから下へ移動する
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' Down and Enter go to column 0 of the last row.
                Me.shtKomonsakiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKomonsakiList.MaxRows - 1)
                Exit Sub
            End If

        Catch exp As Exception
            UIUtil.ShowErrorMessage("処理顧問先選択からキー押下でフォーカスが外れる時に例外が発生しました。", exp, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 顧問先一覧をシートに設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKomonsakiList()

        Dim CopyPosition As GrapeCity.Win.ElTabelle.Position
        Dim DestinationPosition As GrapeCity.Win.ElTabelle.Position
        Dim DateUtil As New DateUtil
        Dim oldFromJpnEra As JapaneseEra = Nothing
        Dim oldToJpnEra As JapaneseEra = Nothing
        Dim FromDate As String = String.Empty
        Dim ToDate As String = String.Empty

        ' Covers every column of row 0. Each data row copies it as its template below.
        Dim InsertRange As New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtKomonsakiList.MaxColumns - 1, 0)

        ' Redraw stays off while the sheet is rebuilt and is turned back on at the end.
        Me.shtKomonsakiList.Redraw = False

        KomonsakiDataset = Me.KomonsakiInfoData
        ' Renames the first table so the later lookups and the data view can find it as
        ' "KomonsakiList".
        KomonsakiDataset.Tables(0).TableName = "KomonsakiList"

        'データセットに項目を追加
        KomonsakiDataset.Tables("KomonsakiList").Columns.Add("FromBasicJigyoNendo", GetType(DateTime))
        ' Columns.Add throws on a duplicate name, so this method can run only once per dataset
        ' instance.
        KomonsakiDataset.Tables("KomonsakiList").Columns.Add("ToBasicJigyoNendo", GetType(DateTime))

        'データバインドする列も設定する
        Me.shtKomonsakiList.Columns(0).DataField = "KomonsakiID"
        ' Only columns 0 and 1 are bound. Column 2 is written by hand in the loop.
        Me.shtKomonsakiList.Columns(1).DataField = "HyojiName"
        'データビューを作成する
        KomonsakiDataview = KomonsakiDataset.Tables("KomonsakiList").DefaultView


        'データソース設定
        Me.shtKomonsakiList.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.OneWay
        Me.shtKomonsakiList.DataMember = String.Empty
        ' The sheet reads through the table's default view in one-way mode, so edits on the sheet
        ' are not pushed back to the dataset.
        Me.shtKomonsakiList.DataSource = KomonsakiDataview
        Me.shtKomonsakiList.Controller.InitSheet()
        '全読み込み時の選択対象の顧問先を挿入
        For i As Integer = 0 To Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Count - 1
            CopyPosition = New GrapeCity.Win.ElTabelle.Position(0, i)
            ' Copies row 0 across all columns onto row i before the date text is written there.
            Me.shtKomonsakiList.Copy(InsertRange, CopyPosition, CType(2, GrapeCity.Win.ElTabelle.DataTransferMode))

            DestinationPosition = New GrapeCity.Win.ElTabelle.Position(2, i)

            '開始年月の作成
            oldFromJpnEra = DateUtil.ToJapaneseEra(Me.KomonsakiInfoData.M_CmmKomonsakiInfo(i).FromJigyoNendo)
            ' The text is the era symbol, the era year and then month.day. For example, a fiscal
            ' start of April 1 in era year 5 with symbol S gives "S5.4.1".
            FromDate = String.Format("{0}{1}.{2}", oldFromJpnEra.Symbol, oldFromJpnEra.Year, Me.KomonsakiInfoData.M_CmmKomonsakiInfo(i).FromJigyoNendo.ToString("M.d"))
            '終了年月の作成
            oldToJpnEra = DateUtil.ToJapaneseEra(Me.KomonsakiInfoData.M_CmmKomonsakiInfo(i).ToJigyoNendo)
            ToDate = String.Format("{0}{1}.{2}", oldToJpnEra.Symbol, oldToJpnEra.Year, Me.KomonsakiInfoData.M_CmmKomonsakiInfo(i).ToJigyoNendo.ToString("M.d"))

            '「～」で結ぶ
            If Not FromDate.Equals(String.Empty) AndAlso Not ToDate.Equals(String.Empty) Then
                ' Column 2 gets "from～to", such as "S5.4.1～S6.3.31". The final text is the message
                ' shown if the value overflows the cell.
                Me.shtKomonsakiList.SetDBValue(DestinationPosition, FromDate & "～" & ToDate, False, False, "オーバーフローが発生しました。")
            End If
        Next

        ' Redraw is turned back on only after every row has been filled.
        Me.shtKomonsakiList.Redraw = True

    End Sub
#End Region

End Class
