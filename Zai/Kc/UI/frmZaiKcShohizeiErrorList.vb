' Shows consumption-tax error journal entries grouped by error pattern, using data that a
' period-setting dialog supplies, and lets the user open an entry in the journal-diary input
' screen or open the tax breakdown table. Load finds the calling screen from the type of holder
' wrapped in the shared input base holder, takes a lock when opened from the menu, then shows the
' period dialog; OK leads to DisplayShohizeiErrorList and cancel closes the form.
' DisplayShohizeiErrorList rebuilds one list control per error pattern and collects the distinct
' journal serial numbers that F10 passes to the breakdown report. Child screens are opened by
' swapping the inner holder of m_ShiwakeInputBaseDataHolder, and ChildFormClosed routes their
' return to handlers that recheck errors or reopen the period dialog. Closing copies edit flags
' back to the caller's holder and releases the lock only if this form took it.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' 消費税エラー仕訳一覧画面の画面表示クラス
''' </summary>
Partial Public Class frmZaiKcShohizeiErrorList
    Inherits Fw.UI.frmZaiFwFormBase

#Region "定数宣言"

    ''' <summary>
    ''' エラー区分
    ''' </summary>
    Private Const ErrorKbn As Integer = 63

    ''' <summary>
    ''' 消費税チェック区分
    ''' </summary>
    Private Const UseFunctionErrorCheck As String = "0"

    ''' <summary>
    ''' 消費税内訳チェック区分
    ''' </summary>
    Private Const UseFunctionKeisanUchiwakeCheck As String = "1"

    ''' <summary>
    ''' キーカラム・通番
    ''' </summary>
    Private Const ColumnSerialNumber As String = "SerialNumber"

    ''' <summary>
    ''' キーカラム・事務所ID
    ''' </summary>
    Private Const ColumnJimushoID As String = "JimushoID"

    ''' <summary>
    ''' キーカラム・内部ID
    ''' </summary>
    Private Const ColumnNaibuID As String = "NaibuID"

    ''' <summary>
    ''' 消費税内訳表画面を呼び出した画面名
    ''' </summary>
    Private Const FromShohizeiKeisanUchiwakeHyo As String = "frmZaiKcShohizeiKeisanUchiwakeHyo"

    ''' <summary>
    ''' 日記帳入力画面を呼び出した画面名
    ''' </summary>
    Private Const FromNikkichoInput As String = "frmZaiSwNikkichoInput"

    ''' <summary>
    ''' 財務仕訳システム（UI）のDLL 
    ''' </summary>
    Private Const DllZaiSwUI As String = "Zai.Sw.UI.dll"

    ''' <summary>
    ''' 日記帳入力Holder名
    ''' </summary>
    Private Const DataSetZaiSwNikkichoInputHolder As String = "ZaiSwNikkichoInputHolder"

    ''' <summary>
    ''' 元帳日記帳 (共通情報) Holder名
    ''' </summary>
    Private Const DataSetZaiSwMotochoNikkichoCommonHolder As String = "ZaiSwMotochoNikkichoCommonHolder"

    ''' <summary>
    ''' 画面ID
    ''' </summary>
    Private Const ColumnCurrentFormName As String = "CurrentFormName"

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private Const ColumnKiKbn As String = "KiKbn"

    ''' <summary>
    ''' 財務計算か判断するフラグ
    ''' </summary>
    Private Const ColumnIsKcMode As String = "IsKcMode"

    ''' <summary>
    ''' 変更済フラグ
    ''' </summary>
    Private Const ColumnIsModified As String = "IsModified"

    ''' <summary>
    ''' 変更があったデータの通番
    ''' </summary>
    Private Const ColumnModifiedSerialNumber As String = "ModifiedSerialNumber"

    ''' <summary>
    ''' 共通データ
    ''' </summary>
    Private Const ColumnCommonData As String = "CommonData"

    ''' <summary>
    ''' 開始月
    ''' </summary>
    Private Const ColumnFromTsuki As String = "FromTsuki"

    ''' <summary>
    ''' 終了月
    ''' </summary>
    Private Const ColumnToTsuki As String = "ToTsuki"

    ''' <summary>
    ''' 選択した行の通番
    ''' </summary>
    Private Const ColumnSeletedDenpyoID As String = "SeletedDenpyoID"

    ''' <summary>
    ''' 仕訳検索結果情報
    ''' </summary>
    Private Const ColumnShiwakeSearchKekkaInfoData As String = "ShiwakeSearchKekkaInfoData"

    ''' <summary>
    ''' 内訳表
    ''' </summary>
    Private Const FunctionTextUchiwakeHyo As String = "内訳表"

#End Region

#Region "フォーム内定義"

    ''' <summary>
    ''' フォームリストの定義
    ''' </summary>
    Private Enum FormList
        ''' <summary>
        ''' 仕訳入力画面
        ''' </summary>
        InputShiwakeDenpyo

        ''' <summary>
        ''' メニュー画面
        ''' </summary>
        Menu
    End Enum

#End Region

#Region "クラス変数"

    ''' <summary>
    ''' クラスグローバル変数の定義
    ''' </summary>
    Private m_DataHolder As ZaiKcShohizeiErrorCheckKikanSetteiHolder

    ''' <summary>
    ''' Set only when the form is opened from the journal input screen; its IsModified and
    ''' ModifiedSerialNumber carry edits made here back to that caller, so it stays Nothing for the
    ''' menu route and is only touched behind a MovedForm = InputShiwakeDenpyo check.
    ''' </summary>
    Private m_ShohizeiErrorListHolder As ZaiKcShohizeiErrorListHolder


    ''' <summary>
    ''' 日記帳入力画面データHolder
    ''' </summary>
    Private m_NikkichoInputHolder As DataHolder

    ''' <summary>
    ''' 消費税内訳表画面データHolder
    ''' </summary>
    Private m_ShohizeiKeisanUchiwakeHyoHolder As ZaiKcShohizeiKeisanUchiwakeHyoHolder

    ''' <summary>
    ''' 消費税エラー仕訳一覧表出力明細データ
    ''' </summary>
    Private m_ShohizeiErrorListOutputMeisaiData As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData

    ''' <summary>
    ''' 遷移元データHolder
    ''' </summary>
    Private m_FromDataHolder As DataHolder

    ''' <summary>
    ''' 消費税エラー仕訳一覧データがすべて表示された後か判断するフラグ
    ''' </summary>
    Private m_ShohizeiErrorListPaintFlg As String = "0"

    ''' <summary>
    ''' 遷移元画面を格納する変数
    ''' </summary>
    Private m_MovedFrom As FormList

    ''' <summary>
    ''' 使用機能の格納をする変数
    ''' </summary>
    Private m_UseFunction As String

    ''' <summary>
    ''' すべての消費税エラー仕訳の通番を格納する変数
    ''' </summary>
    Private m_ShohizeiErrorSerialNumber() As Integer

    ''' <summary>
    ''' 消費税内訳表が表示されるか判断するフラグ
    ''' </summary>
    Private m_IsFormOpendShowShohizeiKeisanUchiwakeHyo As Boolean

    ''' <summary>
    ''' -1 means no pattern has been chosen yet; ShowNikkiTeisei stores the pattern of the clicked
    ''' row so that the next rebuild of the list puts focus back on the same pattern.
    ''' </summary>
    Private m_SelectErrPatternID As Integer = -1

    ''' <summary>
    ''' -1 until a row is clicked; after that it holds the clicked journal serial number, which
    ''' DisplayShohizeiErrorList passes to ShiwakeDenpyoSelect so the same entry is reselected after
    ''' a refresh.
    ''' </summary>
    Private m_SelectSerialNumber As Integer = -1

    ' ロックフラグ
    Private _isExclusion As Boolean = False

    ' ロックエラーフラグ
    Private _isExclusionError As Boolean = False

    ''' <summary>
    ''' Shared wrapper passed to every child screen; only its inner DataHolder is swapped (breakdown
    ''' holder or diary holder) before each OpenReplace, so the child gets the same outer object
    ''' that this form received on load.
    ''' </summary>
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder

    ''' <summary>
    ''' 出力指定の編集に必要なデータを保持します。
    ''' </summary>
    Private m_OutputStyleData As Fw.Data.ZaiOutputStyleData

#End Region

#Region "プロパティ定義"

    ''' <summary>
    ''' 遷移元画面
    ''' </summary>
    Private Property MovedForm() As FormList
        Get
            Return Me.m_MovedFrom
        End Get
        Set(ByVal value As FormList)
            Me.m_MovedFrom = value
        End Set
    End Property

    ''' <summary>
    ''' 使用機能
    ''' </summary>
    Private Property UseFunction() As String
        Get
            Return Me.m_UseFunction
        End Get
        Set(ByVal value As String)
            Me.m_UseFunction = value
        End Set
    End Property

    ''' <summary>
    ''' すべての消費税エラー仕訳の通番
    ''' </summary>
    Private Property ShohizeiErrorSerialNumber() As Integer()
        Get
            ' Starts as Nothing and is reset to an empty array at the start of each
            ' DisplayShohizeiErrorList; it holds sorted, distinct serial numbers only when at
            ' least one GyoKbn = 1 row exists.
            Return Me.m_ShohizeiErrorSerialNumber
        End Get
        Set(ByVal value() As Integer)
            Me.m_ShohizeiErrorSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税内訳表が表示されるか判断するフラグ
    ''' </summary>
    Private Property IsFormOpendShowShohizeiKeisanUchiwakeHyo() As Boolean
        Get
            Return Me.m_IsFormOpendShowShohizeiKeisanUchiwakeHyo
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsFormOpendShowShohizeiKeisanUchiwakeHyo = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税エラー一覧検索期間設定画面のデータ用Holderを取得または設定する
    ''' </summary>
    Private Property ShohizeiErrorCheckKikanSetteiHolder() As ZaiKcShohizeiErrorCheckKikanSetteiHolder
        Get
            ' Replaced by a fresh holder each time the period dialog returns OK; on cancel the
            ' previous holder and its ErrorListData and UchiwakeHyoData are kept.
            Return Me.m_DataHolder
        End Get
        Set(ByVal value As ZaiKcShohizeiErrorCheckKikanSetteiHolder)
            Me.m_DataHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税エラー一覧画面のデータ用Holderを取得または設定する
    ''' </summary>
    Private Property ShohizeiErrorListHolder() As ZaiKcShohizeiErrorListHolder
        Get
            Return Me.m_ShohizeiErrorListHolder
        End Get
        Set(ByVal value As ZaiKcShohizeiErrorListHolder)
            Me.m_ShohizeiErrorListHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 日記帳入力画面データHolder
    ''' </summary>
    Private Property NikkichoInputHolder() As DataHolder
        Get
            Return Me.m_NikkichoInputHolder
        End Get
        Set(ByVal value As DataHolder)
            Me.m_NikkichoInputHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税内訳表画面データHolder
    ''' </summary>
    Private Property ShohizeiKeisanUchiwakeHyoHolder() As ZaiKcShohizeiKeisanUchiwakeHyoHolder
        Get
            Return Me.m_ShohizeiKeisanUchiwakeHyoHolder
        End Get
        Set(ByVal value As ZaiKcShohizeiKeisanUchiwakeHyoHolder)
            Me.m_ShohizeiKeisanUchiwakeHyoHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税エラー仕訳一覧表出力明細データ
    ''' </summary>
    Private Property ShohizeiErrorListOutputMeisaiData() As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData
        Get
            Return Me.m_ShohizeiErrorListOutputMeisaiData
        End Get
        Set(ByVal value As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData)
            Me.m_ShohizeiErrorListOutputMeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' 遷移元データHolder
    ''' </summary>
    Private Property FromDataHolder() As DataHolder
        Get
            Return Me.m_FromDataHolder
        End Get
        Set(ByVal value As DataHolder)
            Me.m_FromDataHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 選択されたエラーパターンIDを格納する変数
    ''' </summary>
    Private Property SelectErrPatternID() As Integer
        Get
            Return Me.m_SelectErrPatternID
        End Get
        Set(ByVal value As Integer)
            Me.m_SelectErrPatternID = value
        End Set
    End Property

    ''' <summary>
    ''' 選択された仕訳データの通番を格納する変数
    ''' </summary>
    Private Property SelectSerialNumber() As Integer
        Get
            Return Me.m_SelectSerialNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_SelectSerialNumber = value
        End Set
    End Property


    ''' <summary>
    ''' 出力指定の編集に必要なデータ
    ''' </summary>
    Private Property OutputStyleData() As Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleData
        End Get
        Set(ByVal value As Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleData = value
        End Set
    End Property
#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 消費税エラー仕訳一覧 起動処理
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Defaults assume a menu start in plain error-check mode ("0"); the branches below only
        ' override them when the received holder says otherwise.
        Try
            '遷移元画面の初期化
            Me.MovedForm = FormList.Menu
            Me.UseFunction = UseFunctionErrorCheck

            ' With no holder at all, MovedForm stays Menu, no lock is taken and
            ' m_ShiwakeInputBaseDataHolder stays Nothing.
            If Me.DataHolder Is Nothing = False Then

                ' 元画面のデータHolderを保持
                Me.FromDataHolder = Me.DataHolder

                '画面遷移時に何のデータも持って来てなかったらとき防止
                m_ShiwakeInputBaseDataHolder = DirectCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)

                ' The runtime type of the inner holder decides the route: a
                ' ZaiKcShohizeiErrorListHolder means the journal input screen opened this form, a
                ' GeneralDataHolder means the menu did, and any other type leaves the defaults
                ' unchanged.
                If m_ShiwakeInputBaseDataHolder.DataHolder.GetType Is GetType(ZaiKcShohizeiErrorListHolder) Then
                    ' 仕訳入力画面から遷移
                    '仕訳入力画面のDataHolder判定処理
                    Me.MovedForm = FormList.InputShiwakeDenpyo

                    '仕訳入力画面用のDataHolderを設定
                    Me.ShohizeiErrorListHolder = DirectCast(m_ShiwakeInputBaseDataHolder.DataHolder, ZaiKcShohizeiErrorListHolder)

                    ' A Nothing UseFunction in the caller's holder keeps the default "0", so the
                    ' F10 breakdown key stays disabled.
                    If Not Me.ShohizeiErrorListHolder.UseFunction Is Nothing Then
                        Me.UseFunction = Me.ShohizeiErrorListHolder.UseFunction
                    End If

                ElseIf m_ShiwakeInputBaseDataHolder.DataHolder.GetType Is GetType(GeneralDataHolder) Then
                    ' メニューから遷移

                    Me.MovedForm = FormList.Menu

                    ' 起動時のロック処理
                    If Me.SetExclusion() Then
                        ' Only this flag tells Closing and Closed that a lock is held and must be
                        ' released and that the journal data must be disposed.
                        _isExclusion = True
                    Else
                        ' On lock failure the form hides and closes at once; _isExclusionError
                        ' makes Closing skip its work, and _isExclusion = False keeps the Finally
                        ' block and Closed from releasing a lock this form never took.
                        _isExclusion = False
                        _isExclusionError = True
                        Me.WindowState = Windows.Forms.FormWindowState.Minimized
                        Me.Hide()
                        Me.CloseMe()
                        Exit Sub
                    End If

                    ' メニューから遷移してきた場合、引数からチェック方法を判定
                    Dim generalHolder As GeneralDataHolder = DirectCast(m_ShiwakeInputBaseDataHolder.DataHolder, GeneralDataHolder)
                    ' The first element of GeneralData chooses the mode ("0" error check, "1"
                    ' breakdown check); a non-string element makes the DirectCast throw, which the
                    ' outer Catch reports.
                    If Not generalHolder.GeneralData Is Nothing _
                        AndAlso generalHolder.GeneralData.Count > 0 Then
                        Me.UseFunction = DirectCast(generalHolder.GeneralData(0), String)
                    End If

                End If
            End If

            '出力指定の編集に必要なデータを取得します。
            Me.OutputStyleData = (New Zai.Fw.UI.ServiceGateway.ZaiFwEditBaseLogicGW()).GetOutputStyle(Me.UserContext)

            '使用機能が「1：消費税内訳チェック」の場合、内訳表ボタンを有効にする
            If Me.UseFunction.Equals(UseFunctionKeisanUchiwakeCheck) Then
                ' F10 is labelled and enabled only in mode "1"; in any other mode its text is
                ' cleared and the key does nothing.
                Me.uclBaseFunction.F10KeyText = FunctionTextUchiwakeHyo
                Me.uclBaseFunction.F10Enabled = True
            Else
                'それ以外の場合、内訳表ボタンを無効にする
                Me.uclBaseFunction.F10KeyText = String.Empty
                Me.uclBaseFunction.F10Enabled = False
            End If

            ' The period dialog runs before anything is listed; OK fills
            ' ShohizeiErrorCheckKikanSetteiHolder, which DisplayShohizeiErrorList reads, while
            ' cancel closes this form without listing.
            If Me.ShowShohizeiErrorCheckKikanSettei() = DialogResult.OK Then
                ''消費税エラー一覧表を出力するロジックを呼び出し、取得します。
                DisplayShohizeiErrorList(False)
            Else
                'メニュー画面へ遷移します。メニュー画面へ
                Me.CloseMe()
            End If

        Catch exp As Exception
            '起動時に例外が発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", exp)
        End Try

    End Sub

    ''' <summary>
    ''' Setting the paint flag back to "0" makes the next Paint event scroll the list to the top
    ''' again; the output-settings dialog then receives the current period holder.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try
            ''消費税エラー一覧表Paint イベントの発生元が消費税エラー一覧表のデータ
            ''が全部Paint されていないイベントを発生する場合に防止するフラグに値を
            ''セットする
            m_ShohizeiErrorListPaintFlg = "0"

            ' 消費税エラー一覧表出力指定画面を表示する
            Using shohizeiErrorListOutput As New frmZaiKcShohizeiErrorListOutput()
                FormController.Instance.ShowDialog(shohizeiErrorListOutput, Me, ShohizeiErrorCheckKikanSetteiHolder)
            End Using

        Catch exp As Exception
            '印刷処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", exp)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the breakdown report from the same period, year type and distinct error serial
    ''' numbers collected by DisplayShohizeiErrorList, always in mode "1".
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            '内訳表を取得
            Dim resultData As Sh.Data.ZaiShKeisanOutputResultData = (New Sh.UI.ServiceGateway.ZaiShKeisanOutputCreateLogicGW()).GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber( _
                Me.UserContext, CInt(Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn), _
                Me.ShohizeiErrorCheckKikanSetteiHolder.FromMonth, Me.ShohizeiErrorCheckKikanSetteiHolder.ToMonth, _
                Me.ShohizeiErrorSerialNumber, UseFunctionKeisanUchiwakeCheck, Me.ShohizeiErrorCheckKikanSetteiHolder.ZeigaiPLKamokuOutputKbn)

            'データが存在するかを確認するフラグ
            Dim isExist As Boolean = False

            '取得した行数分繰り返し
            For loopCnt As Integer = 0 To resultData.OutputDataFlg.Length - 1

                'データを取得していたら処理終了
                If resultData.OutputDataFlg(loopCnt) = True Then
                    ' One True entry in OutputDataFlg is enough to treat the report as having
                    ' data, so the loop stops at the first hit.
                    isExist = True
                    Exit For
                End If
            Next

            'データが存在しない場合、メッセージを表示
            If isExist = False Then

                ' When every flag is False (or the array is empty) only a no-data message is
                ' shown, and the holder's UchiwakeHyoData is left as it was.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShowNoData")

                Exit Sub
            End If

            ' Stored on the period holder because ShowShohizeiKeisanUchiwakeHyo copies the
            ' breakdown data from there rather than from a local variable.
            Me.ShohizeiErrorCheckKikanSetteiHolder.UchiwakeHyoData = resultData

            ' 消費税内訳表を開く
            ShowShohizeiKeisanUchiwakeHyo()

        Catch exp As Exception
            '内訳表処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("内訳表処理でエラーが発生しました。", exp)
        End Try
    End Sub

    ''' <summary>
    ''' Close raises Closing, which writes back edit flags and releases the lock.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ''メニュー画面に戻る
            Me.Close()

        Catch exp As Exception
            '画面終了処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", exp)
        End Try
    End Sub

    ''' <summary>
    ''' AutoScrollPosition reads back negative offsets but is set with positive ones, so 0 - Y turns
    ''' the current offset positive before the panel height is added; scrolled 200 px with a 300 px
    ''' panel gives Y = -200 and a new position of 500.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' スクロールバー位置を1画面分下げる
            Me.pnlErrorCheckArea.AutoScrollPosition =
                 New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X,
                           0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y + Me.pnlErrorCheckArea.Height)

        Catch exp As Exception
            '明細前進処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("明細前進処理でエラーが発生しました。", exp)
        End Try
    End Sub

    ''' <summary>
    ''' Same conversion as SF6 but subtracting the panel height: an offset of 500 with a 300 px
    ''' panel moves to 200.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' スクロールバー位置を1画面分上げる
            Me.pnlErrorCheckArea.AutoScrollPosition =
                 New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X,
                           0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y - Me.pnlErrorCheckArea.Height)

        Catch exp As Exception
            '明細後退処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("明細後退処理でエラーが発生しました。", exp)
        End Try
    End Sub

    ''' <summary>
    ''' All screens close only when Validate succeeds; otherwise nothing happens.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            'Validate メソッドによる妥当性チェックを実施
            If Me.Validate = True Then
                FormController.Instance.AllClose()
            End If

        Catch exp As Exception
            'システム全終了時の処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", exp)
        End Try
    End Sub

    ''' <summary>
    ''' KeyData includes modifier keys, so only plain PageDown and PageUp match; Handled stops the
    ''' key from being processed further once the panel has scrolled.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Uses the same offset arithmetic as SF6.
            If e.KeyData = Keys.PageDown Then
                ' スクロールバー位置を1画面分下げる

                Me.pnlErrorCheckArea.AutoScrollPosition =
                 New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X,
                           0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y + Me.pnlErrorCheckArea.Height)
                ' Marks the key as used here.
                e.Handled = True
            ElseIf e.KeyData = Keys.PageUp Then
                ' スクロールバー位置を1画面分上げる
                Me.pnlErrorCheckArea.AutoScrollPosition =
                     New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X,
                               0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y - Me.pnlErrorCheckArea.Height)
                ' Marks the key as used here, matching the SF7 arithmetic above.
                e.Handled = True
            End If

        Catch exp As Exception
            'キー押下時の処理で例外が発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", exp)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close path, including F12, the lock-failure CloseMe and the returns from the
    ''' period dialog.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' ロックエラーの場合には、処理を抜ける
            If _isExclusionError Then Exit Sub

            ' NikkichoInputHolder exists only after a row has been opened in the diary screen; its
            ' IsModified value is read by property name because the holder type lives in another
            ' DLL.
            If Not Me.NikkichoInputHolder Is Nothing Then
                Dim blnIsModified As Boolean = DirectCast(InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, ColumnIsModified), Boolean)

                'データを変更した場合、更新処理
                If blnIsModified = True Then
                    '仕訳入力画面用のDataHolderにデータがある場合
                    UpdateShohizeiErrorListHolder()
                End If
            End If

        Catch exp As Exception
            '消費税エラー仕訳一覧画面の閉じられた場合の処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("消費税エラー仕訳一覧画面の閉じられた場合の処理でエラーが発生しました。", exp)
        Finally
            ' Exit Sub inside the Try still reaches this Finally, but after a lock failure
            ' _isExclusion is False, so only a lock actually taken at load is released.
            If _isExclusion Then
                ' ロックを解除する
                Me.ReleaseExclusion()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' _isExclusion is not cleared when the lock is released, so the journal data disposal here
    ''' still runs for a menu-opened form that had taken the lock.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' 排他されていた場合、仕訳DataHolderのデータを開放する
        If Me.MovedForm = FormList.Menu AndAlso _isExclusion Then
            ZaiFwUIUtil.ShiwakeInputBaseDataHolderDataDispose(DirectCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder))
        End If
    End Sub

    ''' <summary>
    ''' Clearing the holder references stops this disposed form from keeping the shared holders and
    ''' their data sets alive.
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' ガベージコレクションが動作するようにする。
        Me.m_DataHolder = Nothing
        Me.m_ShohizeiErrorListHolder = Nothing
        Me.m_NikkichoInputHolder = Nothing
        Me.m_ShohizeiKeisanUchiwakeHyoHolder = Nothing
        Me.m_FromDataHolder = Nothing
        Me.m_ShiwakeInputBaseDataHolder = Nothing
    End Sub

    ''' <summary>
    ''' 画面表示直後に呼ばれます。
    ''' </summary>
    Public Overrides Sub FormOpend()

        ' Set by DisplayShohizeiErrorList when breakdown data already exists; this opens the
        ' breakdown screen directly instead of leaving the list showing.
        If Me.IsFormOpendShowShohizeiKeisanUchiwakeHyo = True Then
            ' With AlwaysReplaceForm set, the parent form is shown while the breakdown screen
            ' replaces this one and is hidden again afterwards; otherwise only this form is
            ' hidden.
            Dim replace As Boolean = LocalSettings.Instance.AlwaysReplaceForm
            Dim frm As FormBase = FormController.Instance.FindParentForm(Me)
            If replace Then
                frm.Show()
            Else
                Me.Hide()
            End If

            Me.ShowShohizeiKeisanUchiwakeHyo()

            If replace Then
                frm.Hide()
            End If

            ' Cleared so that the breakdown screen opens automatically only once per display.
            Me.IsFormOpendShowShohizeiKeisanUchiwakeHyo = False
        Else
            ' 画面の描画処理を完了させてから前面に表示します。
            Application.DoEvents()
            Me.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' 子画面が閉じられた時の処理
    ''' </summary>
    ''' <param name="childFormName">閉じられた子画面の名前</param>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        ' Child screens report by form name; a Nothing name or any other name is ignored.
        Try
            If childFormName Is Nothing = False Then

                ' FromNikkichoInput and FromShohizeiKeisanUchiwakeHyo are the same names passed to
                ' OpenReplace, so each return reaches the handler of the screen that was opened.
                If childFormName.Equals(FromNikkichoInput) Then
                    '日記帳入力画面が閉じられた場合の処理
                    Me.ClosedZaiSwNikkichoInput()
                ElseIf childFormName.Equals(FromShohizeiKeisanUchiwakeHyo) Then
                    ' 消費税内訳表画面が閉じられた場合の処理
                    Me.ClosedZaiKcShohizeiKeisanUchiwakeHyo()
                End If
            End If

        Catch exp As Exception
            '消費税エラー仕訳一覧画面の遷移先画面が閉じられた場合の処理でエラーが発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("消費税エラー仕訳一覧画面の遷移先画面が閉じられた場合の処理でエラーが発生しました。", exp)
        End Try

    End Sub

    ''' <summary>
    ''' 仕訳入力画面から遷移した場合、変更情報を消費税エラー一覧画面のHolderに設定する
    ''' </summary>
    Private Sub UpdateShohizeiErrorListHolder()
        ' Only a caller that is the journal input screen owns a ShohizeiErrorListHolder; for a
        ' menu start the edits are not recorded anywhere.
        If Me.MovedForm = FormList.InputShiwakeDenpyo Then
            ' IsModified tells the caller to reload, and the serial numbers read from the diary
            ' holder tell it which entries changed.
            Me.ShohizeiErrorListHolder.IsModified = True
            Me.ShohizeiErrorListHolder.ModifiedSerialNumber = DirectCast(InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, ColumnModifiedSerialNumber), Integer())
        End If
    End Sub

    ''' <summary>
    ''' 消費税エラー一覧見出し行 Paint
    ''' </summary>
    Private Sub frmZaiKcShohizeiErrorList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The flag reuses the "0" and "1" constants: "0" means a scroll reset is pending, and it
        ' is switched to "1" so later repaints do not pull the scroll bar back to the top.
        If Me.m_ShohizeiErrorListPaintFlg.Equals(UseFunctionErrorCheck) Then
            'スクロールバーを初期化（位置のみ）します
            Me.pnlErrorCheckArea.AutoScrollPosition = New Point(0, 0)
            Me.m_ShohizeiErrorListPaintFlg = UseFunctionKeisanUchiwakeCheck
        End If
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 消費税エラー一覧表示処理
    ''' </summary>
    ''' <param name="isNikkichoInput">日記帳入力画面から戻った場合True</param>
    Private Sub DisplayShohizeiErrorList(ByVal isNikkichoInput As Boolean)

        ' -1 means no pattern control is focused after the rebuild.
        Dim selectedTemporaryPatternPosision As Integer = -1
        ' Always reads the latest check result, whether it came from the period dialog or from the
        ' recheck in ClosedZaiSwNikkichoInput.
        ShohizeiErrorListOutputMeisaiData = Me.ShohizeiErrorCheckKikanSetteiHolder.ErrorListData

        '消費税内訳表を表示するかどうかを初期化
        Me.IsFormOpendShowShohizeiKeisanUchiwakeHyo = False

        ' Starting from an empty array, never Nothing, lets the F10 call pass it even when no
        ' error rows exist.
        Dim arrTempShohizeiErrorSerialNumber As Integer() = {}

        '仕訳検索結果情報データの初期化
        Me.ShohizeiErrorSerialNumber = arrTempShohizeiErrorSerialNumber

        ' With breakdown data present and no return from the diary screen, the list is not rebuilt
        ' and only the flag is set; FormOpend or ClosedZaiKcShohizeiKeisanUchiwakeHyo then opens
        ' the breakdown screen.
        If Not Me.ShohizeiErrorCheckKikanSetteiHolder.UchiwakeHyoData Is Nothing AndAlso Not isNikkichoInput Then
            '内訳表データがある場合、内訳表を表示
            Me.IsFormOpendShowShohizeiKeisanUchiwakeHyo = True
        Else
            ' Provides the error-pattern names; each name row becomes one list control if that
            ' pattern has errors.
            Dim logicGW As New ServiceGateway.ZaiKcShohizeiErrorListBusinessLogicGW

            Dim resultData As Kc.Data.ZaiKcShohizeiErrorListResultData = logicGW.GetData(Me.UserContext)

            Dim kbnNameData As Fw.Data.ZaiKbnNameInfoData = resultData.ZaiKbnNameInfo

            'コントロール数をセット
            Dim intRowCnt As Integer = kbnNameData.M_ZaiKbnNameInfo.Rows.Count

            Dim arrControlList As New List(Of ZaiKcErrorCheckListControl)

            ' The controls are copied out before Clear so they can still be disposed afterwards;
            ' with an empty panel the array is simply empty.
            Dim oldControls(pnlErrorCheckArea.Controls.Count - 1) As Control
            pnlErrorCheckArea.Controls.CopyTo(oldControls, 0)
            pnlErrorCheckArea.Controls.Clear()
            For Each oldControl As Control In oldControls
                oldControl.Dispose()
            Next

            Dim kbnNameRow As Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            Dim controlCnt As Integer
            Dim selectedControlRow As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow
            Dim loopCnt As Integer

            ' Sorting by KbnNameItemID fixes the top-to-bottom order of the pattern controls.
            For Each kbnNameRow In kbnNameData.M_ZaiKbnNameInfo.Select("", "KbnNameItemID ASC")

                ' Patterns without any error row get no control, so the positions in
                ' arrControlList and in the panel stay equal only over the patterns that have
                ' rows.
                If Me.ShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisai.Select( _
                    String.Format("ErrPatternID={0}", kbnNameRow.KbnNameItemID)).Length = 0 Then
                    Continue For
                End If


                ' controlCnt is the index of the control just added, used both in arrControlList
                ' and in pnlErrorCheckArea.Controls.
                arrControlList.Add(New ZaiKcErrorCheckListControl)
                'コントロール件数設定
                controlCnt = arrControlList.Count - 1

                ' A False result stops the whole rebuild: the over-limit message is shown and the
                ' form closes, leaving ShohizeiErrorSerialNumber as the empty array set above.
                If Not arrControlList(controlCnt).SetShohizeiData(Me.UserContext, Me.ShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisai, kbnNameRow.KbnNameItemID) Then

                    ' E0467  消費税エラーが800件を超えた場合、エラーメッセージを表示し、処理を終了する。
                    UIUtil.ShowMessage(Me.UserContext, _
                                       "Zai_Err_Over800ShohizeiErr")

                    Me.CloseMe()
                    Exit Sub
                End If

                'No.24 仕訳データにデータをセットする
                arrControlList(controlCnt).EnteredDataEvent = _
                New ZaiKcErrorCheckListControl.EnteredEventHander(AddressOf ShowNikkiTeisei)

                ' No.58
                ' パネルに消費税エラー一覧部分コントロール作成
                pnlErrorCheckArea.Controls.Add(arrControlList(controlCnt))

                '2コントロール目以降の表示
                If controlCnt > 0 Then
                    ' Each control is placed under the bottom edge of the previous one; the first
                    ' keeps its default Top.
                    arrControlList(controlCnt).Top = arrControlList(controlCnt - 1).BottomLocation
                End If
                ' No.58
                arrControlList(controlCnt).SearchPatternName = kbnNameRow.KbnNameItemName1

                'エラーパターンが未選択の場合
                If Me.SelectErrPatternID = -1 AndAlso kbnNameRow.KbnNameItemID = "0" Then
                    selectedTemporaryPatternPosision = controlCnt
                    'エラーパターンが選択済みの場合
                ElseIf Not Me.SelectErrPatternID = -1 AndAlso Me.SelectErrPatternID = CInt(kbnNameRow.KbnNameItemID) Then
                    selectedTemporaryPatternPosision = controlCnt
                End If
            Next

            ' GetUpperBound(0) + 1 equals the number of GyoKbn = 1 rows, so an empty result shows
            ' 0.
            Me.txtErrorShiwakeTotal.Value = CStr(Me.ShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = 1").GetUpperBound(0) + 1)

            ' Sorted by serial number so that equal serial numbers sit next to each other for the
            ' de-duplication below.
            Dim erroShiwakeData() As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = _
                  DirectCast(Me.ShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = 1", "ShiwakeSerialNumber"), Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())

            Dim arrayList As New ArrayList
            ' Integer.MinValue is a start value that no real serial number matches, so the first
            ' row is always added.
            Dim beforSerialNumber As Integer = Integer.MinValue

            For Each row As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow In erroShiwakeData
                ' The list is sorted, so comparing with the previous value removes repeats: serial
                ' numbers 5, 5, 7 become 5, 7.
                If row.ShiwakeSerialNumber <> beforSerialNumber Then
                    arrayList.Add(row.ShiwakeSerialNumber)
                    beforSerialNumber = row.ShiwakeSerialNumber
                End If
            Next

            ' When no GyoKbn = 1 row exists, the property keeps the empty array set at the start.
            If arrayList.Count >= 1 Then
                Me.ShohizeiErrorSerialNumber = DirectCast(arrayList.ToArray(GetType(Integer)), Integer())
            End If

            If selectedTemporaryPatternPosision >= 0 Then
                'No.58
                'エラーパターンID選択
                arrControlList(selectedTemporaryPatternPosision).ShiwakeDenpyoSelect(Me.SelectSerialNumber)
                'No.58
                'その前に選択したフォーカスを決める
                pnlErrorCheckArea.Controls(selectedTemporaryPatternPosision).Select()
            End If

        End If

    End Sub

    ''' <summary>
    ''' 消費税内訳表の表示処理
    ''' </summary>
    Private Sub ShowShohizeiKeisanUchiwakeHyo()

        ' A new holder on every call so flags from an earlier breakdown session do not carry over.
        Me.ShohizeiKeisanUchiwakeHyoHolder = New ZaiKcShohizeiKeisanUchiwakeHyoHolder()

        '期区分、開始月度、終了月度、内訳表データを消費税内訳表に渡す
        Me.ShohizeiKeisanUchiwakeHyoHolder.Kikbn = Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn
        Me.ShohizeiKeisanUchiwakeHyoHolder.FromCheckMonth = Me.ShohizeiErrorCheckKikanSetteiHolder.FromMonth
        Me.ShohizeiKeisanUchiwakeHyoHolder.ToCheckMonth = Me.ShohizeiErrorCheckKikanSetteiHolder.ToMonth
        ' The out-of-scope P/L account setting travels with the period values so the breakdown
        ' screen matches the period dialog.
        Me.ShohizeiKeisanUchiwakeHyoHolder.ZeigaiPLKamokuOutputKbn = Me.ShohizeiErrorCheckKikanSetteiHolder.ZeigaiPLKamokuOutputKbn
        '消費税内訳表を表示させるフラグを設定（No Data）
        Me.ShohizeiKeisanUchiwakeHyoHolder.IsNoData = True

        '仕訳入力画面から遷移した場合、仕訳入力画面で修正処理を行ったかを判断するフラグと通番を渡す
        If Me.MovedForm = FormList.InputShiwakeDenpyo Then
            ' Edit information is forwarded only when a journal input caller exists to receive it.
            Me.ShohizeiKeisanUchiwakeHyoHolder.IsModified = Me.ShohizeiErrorListHolder.IsModified
            Me.ShohizeiKeisanUchiwakeHyoHolder.ModifiedSerialNumber = Me.ShohizeiErrorListHolder.ModifiedSerialNumber

        End If

        ' Copied from the period holder, where F10 or the period dialog stored it.
        Me.ShohizeiKeisanUchiwakeHyoHolder.UchiwakeHyoData = Me.ShohizeiErrorCheckKikanSetteiHolder.UchiwakeHyoData

        '仕訳入力画面に変わっても前画面のDataHolderデータが戻るように設定
        Me.m_ShiwakeInputBaseDataHolder.DataHolder = Me.ShohizeiKeisanUchiwakeHyoHolder

        '消費税内訳表の表示
        FormController.Instance.OpenReplace(FromShohizeiKeisanUchiwakeHyo, Me, Me.m_ShiwakeInputBaseDataHolder)
    End Sub

    ''' <summary>
    ''' 消費税エラー一覧検索期間設定画面を表示する
    ''' </summary>
    ''' <returns>ダイアログの結果</returns>
    Private Function ShowShohizeiErrorCheckKikanSettei() As DialogResult

        ' The Using block disposes the dialog, but the holder taken from its DataHolder is kept in
        ' ShohizeiErrorCheckKikanSetteiHolder.
        Using shohizeiErrorCheckKikanSettei As New frmZaiKcShohizeiErrorCheckKikanSettei()

            ' Reads the first output-style row, so GetOutputStyle in Load must run first and
            ' return at least one row.
            shohizeiErrorCheckKikanSettei.ZeigaiPLKamokuOutputKbn = Me.OutputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiZeigaiPLKamokuOutputKbn

            '消費税エラー一覧画面の表示を抑制
            Me.Visible = False

            'ダイアログを表示
            ShowShohizeiErrorCheckKikanSettei = FormController.Instance.ShowDialog(shohizeiErrorCheckKikanSettei, Me, Me.FromDataHolder)

            ' Only OK replaces the period holder; on cancel the caller closes or goes back to the
            ' menu.
            If ShowShohizeiErrorCheckKikanSettei = Windows.Forms.DialogResult.OK Then
                ' データ変換

                Me.ShohizeiErrorCheckKikanSetteiHolder = DirectCast(DirectCast(shohizeiErrorCheckKikanSettei.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiKcShohizeiErrorCheckKikanSetteiHolder)

            End If
        End Using

        '消費税エラー一覧画面の表示を抑制を解除
        Me.Visible = True

    End Function

    ''' <summary>
    ''' 日記帳入力画面に表示する
    ''' </summary>
    ''' <param name="rowSelectData">選択された行の情報</param>
    Private Sub ShowNikkiTeisei(ByVal rowSelectData As System.Data.DataRow)

        ' Callback from a list control when a row is entered; it opens that entry in the diary
        ' screen together with every entry of the same pattern.
        Dim columnName As String
        Dim errDataRow As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = _
            DirectCast(rowSelectData, Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow)

        ' Kept so the next DisplayShohizeiErrorList can refocus this pattern and entry.
        m_SelectErrPatternID = errDataRow.ErrPatternID
        m_SelectSerialNumber = errDataRow.ShiwakeSerialNumber

        '選択された行を取得
        Dim selectRows() As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = _
                            DirectCast(Me.ShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisai.Select( _
                                String.Format("GyoKbn = 1 AND ErrPatternID = '{0}'", errDataRow.ErrPatternID), _
                                    "Tsukisu, DenpyoDate, InputSortNumber"), Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())

        '仕訳検索結果情報
        Dim shiwakeSearchKekkaInfoData As New Fw2.Data.CZaiShiwakeSearchKekkaInfoData()
        ' Each error row becomes one search-result row in the order selected above, so the diary
        ' screen can step through the entries of this pattern by month, slip date and input order.
        Dim shiwakeRow As Fw2.Data.CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow

        Dim row As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow
        Dim cntColumn As Integer
        Dim tsukiSuStart As Integer
        Dim tsukiSuEnd As Integer

        ' Key columns come from the row's serial number and the user context; every other column
        ' is copied by the same column name from the error row.
        For Each row In selectRows

            shiwakeRow = shiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.NewC_ZaiShiwakeSearchKekkaInfoRow()

            '仕訳検索情報件数分ループ
            shiwakeRow.SerialNumber = row.ShiwakeSerialNumber

            ' Office and internal client IDs come from the logged-in context, not from the error
            ' row, which is why the key columns are skipped in the copy loop.
            shiwakeRow.JimushoID = Me.UserContext.JimushoID
            shiwakeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID

            'カラム数分ループ
            For cntColumn = 0 To shiwakeRow.ItemArray.Length - 1
                ' カラム名を設定
                columnName = shiwakeRow.Table.Columns(cntColumn).ColumnName

                ' キーカラムは相違がないため、キーカラム以外を設定
                If Not columnName.Equals(ColumnSerialNumber) AndAlso _
                   Not columnName.Equals(ColumnJimushoID) AndAlso _
                   Not columnName.Equals(ColumnNaibuID) Then
                    ' データコピー
                    shiwakeRow.Item(columnName) = row.Item(columnName)
                End If
            Next

            'システムデータテーブルへ追加
            shiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(shiwakeRow)

        Next row

        ' Only in multi-user mode are the months of the period reserved before opening the diary
        ' screen.
        If Fw.UI.ZaiFwUIUtil.IsMultiUserEnable Then
            Dim tsuki As Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW = New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()

            ' The start and end months are converted to month numbers for the year type before the
            ' loop below.
            tsukiSuStart = tsuki.ConvertTsukiToTsukisu(Me.UserContext, CInt(Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn), Me.ShohizeiErrorCheckKikanSetteiHolder.FromMonth)
            tsukiSuEnd = tsuki.ConvertTsukiToTsukisu(Me.UserContext, CInt(Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn), Me.ShohizeiErrorCheckKikanSetteiHolder.ToMonth)

            Dim updateTsukiSu As New List(Of Integer)
            Dim wTsukisu As Integer

            ' 更新されていないデータを取得
            m_ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()

            ' Each month number in the range is checked against the other-user usage data
            ' refreshed just above.
            For wloopCntTsuki As Integer = tsukiSuStart To tsukiSuEnd
                ' For KiKbn.KisyoKeisan, 13 is added to each month number: a range of 1 to 3 is
                ' checked as 14 to 16.
                wTsukisu = wloopCntTsuki + CInt(If(Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn = KiKbn.KisyoKeisan, 13, 0))

                ' Months in use by another user are left out of the reservation request.
                If (m_ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUser(wTsukisu) = False) Then

                    '他ユーザーが使用していない月数を追加
                    updateTsukiSu.Add(wTsukisu)
                End If
            Next

            ' A result of 1 shows the occupied-month message and stops here, so the diary screen
            ' is not opened and the holders below are not created.
            If (New Fw.UI.ServiceGateway.ZaiFwCommonLogicGW()).UpdateGetsujiSelecterData(Me.UserContext, updateTsukiSu) = 1 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiFirst")
                Exit Sub
            End If
        End If

        'New	   --->	    日記帳入力画面	Holderオブジェクト 生成
        '               仕訳入力画面共通	Holderオブジェクト 生成
        Me.NikkichoInputHolder = CType(InstanceUtil.CreateInstance(DllZaiSwUI, DataSetZaiSwNikkichoInputHolder), DataHolder)
        ' Both holders are created from the diary DLL by type name and filled through InstanceUtil
        ' by property name, so the property-name constants must match that DLL.
        Dim zaiSwMotochoNikkichoCommonHolder As DataHolder = CType(InstanceUtil.CreateInstance(DllZaiSwUI, DataSetZaiSwMotochoNikkichoCommonHolder), DataHolder)

        '仕訳入力画面共通 Holderオブジェクト 日記帳に渡す値を設定
        InstanceUtil.SetInstanceProperty(zaiSwMotochoNikkichoCommonHolder, ColumnCurrentFormName, FromNikkichoInput)

        '仕訳入力画面共通 Holderオブジェクト 期区分値を設定
        InstanceUtil.SetInstanceProperty(zaiSwMotochoNikkichoCommonHolder, ColumnKiKbn, Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn)
        ' Marks the diary screen as opened from this check, next to the screen name and year type
        ' set above.
        InstanceUtil.SetInstanceProperty(zaiSwMotochoNikkichoCommonHolder, ColumnIsKcMode, True)

        '仕訳入力画面から遷移してきた場合、データを変更済みのフラグの値と変更
        '  があったデータの通番をプロパティに設定する
        If Me.MovedForm = FormList.InputShiwakeDenpyo Then
            ' Forwards earlier edits from a journal input caller so the diary screen knows what
            ' has already changed.
            InstanceUtil.SetInstanceProperty(zaiSwMotochoNikkichoCommonHolder, ColumnIsModified, Me.ShohizeiErrorListHolder.IsModified)
            InstanceUtil.SetInstanceProperty(zaiSwMotochoNikkichoCommonHolder, ColumnModifiedSerialNumber, Me.ShohizeiErrorListHolder.ModifiedSerialNumber)
        End If

        'Holderオブジェクト 共通データに元帳日記帳 (共通情報) Holderオブジェクトを設定する
        InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, ColumnCommonData, zaiSwMotochoNikkichoCommonHolder)

        '日記帳入力画面 Holderに値をセット
        InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, ColumnFromTsuki, Me.ShohizeiErrorCheckKikanSetteiHolder.FromMonth)
        InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, ColumnToTsuki, Me.ShohizeiErrorCheckKikanSetteiHolder.ToMonth)
        ' The clicked entry's serial number tells the diary screen which of the search results to
        ' show first.
        InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, ColumnSeletedDenpyoID, errDataRow.ShiwakeSerialNumber)
        ' The search results built above limit the diary screen to entries of the clicked pattern.
        InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, ColumnShiwakeSearchKekkaInfoData, shiwakeSearchKekkaInfoData)

        ' The inner holder is swapped just before opening so the diary screen receives its own
        ' holder inside the shared wrapper.
        Me.m_ShiwakeInputBaseDataHolder.DataHolder = Me.NikkichoInputHolder

        ' When the diary screen closes, ChildFormClosed receives FromNikkichoInput and calls
        ' ClosedZaiSwNikkichoInput.
        FormController.Instance.OpenReplace(FromNikkichoInput, Me, Me.m_ShiwakeInputBaseDataHolder)

    End Sub

    ''' <summary>
    ''' 日記帳入力画面が閉じられた場合の処理
    ''' </summary>
    Private Sub ClosedZaiSwNikkichoInput()
        ' Read by property name from the holder created in ShowNikkiTeisei; without edits the list
        ' is left unchanged.
        Dim blnIsModified As Boolean = DirectCast(InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, ColumnIsModified), Boolean)

        '仕訳入力画面でデータを修正した場合、データを再表示
        If blnIsModified = True Then
            ' The progress display is closed in Finally, so a failing recheck still removes it.
            ShowProgress()
            Try

            '仕訳入力画面用のDataHolderにデータがある場合
            UpdateShohizeiErrorListHolder()

            ' The check is rerun for the same year type and period, and the boolean is True only
            ' in mode "0".
            Dim zaiShohizeiCalcLogicGW As New Zai.Sh.UI.ServiceGateway.ZaiShShohizeiCalcLogicGW()

            '消費税エラーチェック
            Me.ShohizeiErrorCheckKikanSetteiHolder.ErrorListData = _
                     zaiShohizeiCalcLogicGW.CheckShohizeiError(Me.UserContext, _
                                                               CInt(Me.ShohizeiErrorCheckKikanSetteiHolder.Kikbn), _
                                                               Me.ShohizeiErrorCheckKikanSetteiHolder.FromMonth, _
                                                               Me.ShohizeiErrorCheckKikanSetteiHolder.ToMonth, _
                                                               Me.UseFunction.Equals(UseFunctionErrorCheck))

            ' True keeps the breakdown screen from opening again and forces the list to be rebuilt
            ' from the new ErrorListData.
            Call DisplayShohizeiErrorList(True)
            Finally
                ' Runs even when the recheck or the rebuild throws.
                CloseProgress()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 消費税内訳表画面が閉じられた場合の処理
    ''' </summary>
    Private Sub ClosedZaiKcShohizeiKeisanUchiwakeHyo()

        '消費税内訳表でデータを変更された場合、消費税エラー一覧画面の表示用データを再表示
        '仕訳入力画面用のDataHolderにデータがある場合
        If Me.ShohizeiKeisanUchiwakeHyoHolder.IsModified = True AndAlso _
           Me.MovedForm = FormList.InputShiwakeDenpyo Then
            ' Edits made while the breakdown screen was open are recorded for a journal input
            ' caller only.
            Me.ShohizeiErrorListHolder.IsModified = True
            Me.ShohizeiErrorListHolder.ModifiedSerialNumber = Me.ShohizeiKeisanUchiwakeHyoHolder.ModifiedSerialNumber
        End If

        '消費税エラー一覧表データがある場合、消費税エラー一覧画面を表示
        If Me.ShohizeiKeisanUchiwakeHyoHolder.IsNoData = False Then

            ' Reopens the period dialog for a new check; cancel closes this form.
            If Me.ShowShohizeiErrorCheckKikanSettei() = Windows.Forms.DialogResult.OK Then
                ' With False, DisplayShohizeiErrorList sets the flag again if the new period
                ' holder carries breakdown data.
                DisplayShohizeiErrorList(False)
                '内訳表データがある場合、内訳表を表示
                If IsFormOpendShowShohizeiKeisanUchiwakeHyo = True Then
                    ' Called directly here rather than through FormOpend, then the flag is cleared
                    ' so it does not open a second time.
                    Me.ShowShohizeiKeisanUchiwakeHyo()
                    Me.IsFormOpendShowShohizeiKeisanUchiwakeHyo = False
                End If

            Else
                'メニュー画面へ遷移します。メニュー画面へ
                Me.Close()
            End If

            '消費税エラー一覧表データがない場合、メニュー画面へ
        Else
            ' Without error list data the form closes, which also runs Closing and releases any
            ' lock.
            Me.Close()
        End If
    End Sub


#End Region

End Class
