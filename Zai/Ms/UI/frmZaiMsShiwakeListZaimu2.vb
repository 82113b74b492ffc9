' Shows a list of single journal entries so the user can tick some and pass them on, either back
' to the input form that opened the list or forward to frmZaiMsShiwakeJishoZaimu2Input. Load reads
' the mode flag and entries from the data holder and loads the basic, tax-class and client
' records. It also collects the tax-rate codes that may not be chosen. InitForm then converts,
' sorts and corrects the entries in m_TannitsuInfoData, adds a SelectItem column and builds the
' grid template. The grid holds one screenful at a time: the scroll-bar value is the index of the
' first shown entry, and ReBindShiwakeList copies that window into ds and binds it. Ticks are
' written from ds back to the full list by TanitsuUIKanriID, and the confirm button copies the
' ticked, allowed rows into a new data set kept in the holder.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports System.Collections.ObjectModel

''' <summary>
''' TransitionKbn from the holder picks one of two modes. When it is False, the entries come from
''' search results and are converted here, and confirming hands them back to the owner's owner form
''' and closes this one. When it is True, the holder already carries the entries, and confirming
''' replaces this form with frmZaiMsShiwakeJishoZaimu2Input.
''' </summary>
Public Class frmZaiMsShiwakeListZaimu2
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


#Region "メンバー変数"

    '#*************************************************************************************************
    '#　プロパティ 
    '#*************************************************************************************************
    '＊＊＊ 仕訳伝票一覧検索処理の各結果 ＊＊＊
    Private m_mRowSheetSizeChanged As Boolean = True                      ' 伝票一覧のサイズ変更
    ''' <summary>
    ''' Stays False until Load has read the holders. A SizeChanged raised earlier therefore returns
    ''' from ReBindShiwakeList before GetDispRowCount divides by an mRowHeight that is still 0.
    ''' </summary>
    Private m_isReBindEnable As Boolean = False                           ' 伝票一覧の再構築（再表示）が可能かどうか
    ''' <summary>
    ''' GetDataFromDataHolder copies this from the holder. True means the entries arrive ready in
    ''' DispShiwakeDenpyo and confirming opens the input form in place of this one. False means they
    ''' are converted from the search results and confirming closes this form.
    ''' </summary>
    Private m_TransitionKbn As Boolean = False                            ' 遷移区分

    '#*************************************************************************************************
    '#　Private
    '#*************************************************************************************************
    '*** 単一仕訳検索処理による検索結果が格納されている双方向インフラです。 ***
    Private m_ShiwakeSearchKekkaInfoData As CZaiShiwakeSearchKekkaInfoData

    '*** 教師仕訳入力パターンを単一仕訳に変換した単一仕訳情報が格納されているデータセットです。 ***
    Private m_TannitsuInfoData As CZaiTannitsuInfoData

    '#***********************************************************************************
    '#　外部インターフェースプロパティインスタンス
    '#***********************************************************************************
    ' データホルダより取得した自分の資金資産コード
    Private m_BasicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' Tax-class master. GetKazeiKbnRow looks codes up in it, and CallShohizeiKbnDefault passes it
    ''' on to the default-tax routine.
    ''' </summary>
    Private m_KazeiKbnData As ZaiKazeiKbnData

    ' データホルダよりショートカットで取得した単一仕訳情報双方向インフラデータ
    Private shiwakeJishoHolder As ZaiMsShiwakeJishoZaimu2InputHolder
    ''' <summary>
    ''' Client record and early consumption-tax record. Load takes them from the holder or the
    ''' gateway, and both feed ZaiShohizeiSetting to decide useShohizeiKbn.
    ''' </summary>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData
    Private m_KomonsakiEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    ''' The screenful of entries currently bound to the grid. ReBindShiwakeList replaces it with
    ''' fresh copies of entries Value to viewEndDenpyo, so grid row i is ds row i. Changes made
    ''' through it reach the full list only when copied back, as CellNotify does.
    ''' </summary>
    Private ds As CZaiTannitsuInfoData
    ''' <summary>
    ''' Parent form found at Load. Its FormID decides the SelectItem default in AddColumn and
    ''' whether the Closed handler closes it as well.
    ''' </summary>
    Private _myOwnerForm As FormBase
    ''' <summary>
    ''' The parent's parent. In the False mode, when it is a frmZaiMsShiwakeJishoZaimu2Input,
    ''' confirming hands the selected entries straight to its SelectTannitsuDenpyo.
    ''' </summary>
    Private myOwnerOwnerForm As FormBase
    ' 決算
    Private Const KessanTsuki As Integer = 13
    ''' <summary>
    ''' KessanKbn "1" and "2" both give an entry the 決 mark. Only "2" moves its month to KessanTsuki
    ''' (13) in ConverTannitsu and puts it in the closing group of the "1" and "2" sort orders.
    ''' </summary>
    Private Const KessanTsukiKbnAriOR As String = "1"
    Private Const KessanTsukiKbnAriAND As String = "2"

    ''' <summary>
    ''' Key captions. SetFunction always uses F10KeyDisp for F10, and uses the SF6 and SF7 captions
    ''' when no other text is passed.
    ''' </summary>
    Private Const F10KeyDisp As String = "確認へ"
    Private Const SF6KeyDisp As String = "明細前進"
    Private Const SF7KeyDisp As String = "明細後退"

    '入力区分
    Private Const InputKbnZeigaiText As String = "税外"

    ' 課税・不課税
    Private Const KazeiFukazei As Integer = 0 '不課税

    ''' <summary>
    ''' Set just before a Down-key scroll so that the next ReBindShiwakeList puts the cursor back on
    ''' the same screen row. ReBindShiwakeList turns it off again once a cell was active.
    ''' </summary>
    Private m_IsKeyDown As Boolean = False

    '**************************************************************************************
    '　メンバー定数
    '**************************************************************************************
    '***************************************
    '仕訳伝票選択MRowSheetの列定数
    '***************************************
    Private Enum ShiwakeColumn
        ''' <summary>
        ''' Column indexes of the grid template, used in positions such as (row, column, 2). Row 2
        ''' of the input, tax and billing columns holds the values that ReBindShiwakeList blanks and
        ''' SetSelectedColor colours.
        ''' </summary>
        SelectCheck = 0       '選択チェック
        KessanKbn = 1         '決算区分
        DenpyoNumber = 2      '伝票番号
        DenpyoMonth = 3       '伝票月
        KariInputKbn = 6      '借方入力区分
        KariKazeiKbn = 8      '借方課税区分
        KariSeikyuKbn = 9     '借方請求区分
        KashiInputKbn = 11    '貸方入力区分
        KashiKazeiKbn = 13    '貸方課税区分
        KashiSeikyuKbn = 14   '貸方請求区分
        FusenShi = 19    　   '付箋シンボル
    End Enum

    ''' <summary>
    ''' Follows the order of the uclBaseFunction keys. The values are read only by the Select Case
    ''' in ClearFunction and SetFunction.
    ''' </summary>
    Private Enum FunctionType
        F1Key = 0
        F2Key
        F3Key
        F4Key
        F5Key
        F6Key
        F7Key
        F8Key
        F9Key
        F10Key
        F11Key
        F12Key
        SF1Key
        SF2Key
        SF3Key
        SF4Key
        SF5Key
        SF6Key
        SF7Key
        SF8Key
        SF9Key
        SF10Key
        SF11Key
        SF12Key
    End Enum
    ''' <summary>
    ''' Height of all column-header rows and of one record's rows, summed in InitForm from the
    ''' loaded template. GetDispRowCount divides by them. They are added to, never reset, so they
    ''' rely on InitForm running once.
    ''' </summary>
    Private colHeadHeight As Integer
    Private mRowHeight As Integer

    ''' <summary>
    ''' The form's DataHolder cast to the shared input holder. It supplies the masters (KanjoKamoku,
    ''' HojoKamoku, YosoShikibetsu, KazeiKbnSettei and others). Its inner DataHolder is replaced
    ''' with shiwakeJishoHolder before the jump to the input form.
    ''' </summary>
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder
    ''' <summary>
    ''' Inner holder. It carries TransitionKbn, the search results and the entries in, and
    ''' SelecteShiwakeDenpyo and IsModified back out.
    ''' </summary>
    Private myDataHolder As ZaiMsShiwakeListZaimu2Holder

    '消費税非課税物品
    Private BeforeTermNewTax As New List(Of String)

    ''' <summary>
    ''' Internal IDs of the accounts found for 'KariukeShohizei' and 'KaribaraiShohizei' in
    ''' SetFumeiZeiritsuKbnDefault. They stay 0 when no such account exists, and are passed on to
    ''' every default-tax call.
    ''' </summary>
    Private kariukeShohizeiNaibuID As Integer
    Private karibaraiShohizeiNaibuID As Integer

    ''' <summary>
    ''' Loaded once in SetFumeiZeiritsuKbnDefault and reused by each CallShohizeiKbnDefault.
    ''' </summary>
    Private yosoShikibetsuShohizeiKbn As ZaiYosoShikibetsuData

#End Region

    Public Property myOwnerForm() As FormBase
        Get
            Return _myOwnerForm
        End Get
        Set(ByVal value As FormBase)
            _myOwnerForm = value
        End Set
    End Property
    '#*************************************************************************************************
    '#　プロパティ 
    '#*************************************************************************************************

    Private Property IsReBindEnable() As Boolean
        Get
            Return m_isReBindEnable
        End Get
        Set(ByVal value As Boolean)
            m_isReBindEnable = value
        End Set
    End Property

    Private Property TransitionKbn() As Boolean
        Get
            Return m_TransitionKbn
        End Get
        Set(ByVal value As Boolean)
            m_TransitionKbn = value
        End Set
    End Property

    Private ReadOnly Property CShiwakeSearchKekkaInfoData() As CZaiShiwakeSearchKekkaInfoData
        Get
            Return m_ShiwakeSearchKekkaInfoData
        End Get
    End Property

    ''' <summary>
    ''' Reads the field on every call. After SortTannitsuData swaps m_TannitsuInfoData for the
    ''' sorted set, all later code therefore works on the sorted entries.
    ''' </summary>
    Private ReadOnly Property CTannitsuInfoData() As CZaiTannitsuInfoData
        Get
            Return m_TannitsuInfoData
        End Get
    End Property

    Private Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_BasicInfoData
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_BasicInfoData = value
        End Set
    End Property

    Private Property KazeiKbnData() As ZaiKazeiKbnData
        Get
            Return m_KazeiKbnData
        End Get
        Set(ByVal value As ZaiKazeiKbnData)
            m_KazeiKbnData = value
        End Set
    End Property

    '*** キーを押したことを判断する ***
    Private Property IsKeyDown() As Boolean
        Get
            Return m_IsKeyDown
        End Get
        Set(ByVal value As Boolean)
            m_IsKeyDown = value
        End Set
    End Property

    '*** 請求区分コードから請求区分レコードを取得する ***
    ReadOnly Property GetSeikyuKbnData(ByVal seikyuKbn As String) As ZaiFwSeikyuKbnData
        Get
            ' Searches whatever list SetSelectedColor last loaded into _SeikyuKbnData, which
            ' depends on the date of the row being painted. It returns Nothing when no code
            ' matches, and _SeikyuKbnData must be loaded before the first call.
            Return _SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbn)
        End Get
    End Property

    '#***********************************************************************************
    '#　外部インターフェースプロパティインスタンス
    '#***********************************************************************************
    ' * * ReadOnlyの請求区分を持つインスタンス変数 * * 
    Private _SeikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
    ''' <summary>
    ''' Gateway that SetSelectedColor calls for every painted row to reload _SeikyuKbnData for that
    ''' row's date.
    ''' </summary>
    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW

    Private Property KomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return m_KomonsakiInfo
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_KomonsakiInfo = value
        End Set
    End Property

    ' データホルダより取得した学校会計の早期消費税情報レコード
    Private Property KomonsakiEarlyShohizei() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return m_KomonsakiEarlyShohizei
        End Get
        Set(ByVal value As CmmKomonsakiEarlyShohizeiInfoData)
            m_KomonsakiEarlyShohizei = value
        End Set
    End Property

    ''' <summary>
    ''' Set in Load from ZaiShohizeiSetting. useShohizeiKbn is False when the setting is IsMenzei,
    ''' and ReBindShiwakeList then blanks a fixed set of cells on every shown row.
    ''' </summary>
    Private shohizeiSettingKbn As ZaiShohizeiSetting.ShohizeiInfo
    Private useShohizeiKbn As Boolean

    ''' <summary>
    ''' Order matters here. The holders must be read before InitForm, and IsReBindEnable must turn
    ''' True before InitForm calls ReBindShiwakeList. BeforeTermNewTax must also be filled before
    ''' the first rebind uses it to disable rows. Any exception shows the message and closes the
    ''' form.
    ''' </summary>
    Private Sub frmZaiMsShiwakeListZaimu2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            'フォームをアクティブ化（フォーカスセット）
            myOwnerForm = FormController.Instance.FindParentForm(Me)
            myOwnerOwnerForm = FormController.Instance.FindParentForm(myOwnerForm)

            m_ShiwakeInputBaseDataHolder = DirectCast(DataHolder, ZaiFwShiwakeInputBaseDataHolder)

            myDataHolder = DirectCast(m_ShiwakeInputBaseDataHolder.DataHolder, ZaiMsShiwakeListZaimu2Holder)

            GetDataFromDataHolder()

            'データホルダー
            With DirectCast(DataHolder, ZaiFwShiwakeInputBaseDataHolder)
                ' All four records must be present in the holder to be used. If any one is
                ' missing, all four are fetched again through the business-logic gateway.
                If Not .BasicInfo Is Nothing AndAlso Not .KazeiKbn Is Nothing AndAlso Not .CmmKomonsakiInfo Is Nothing AndAlso Not .CmmKomonsakiEarlyShohizeiInfo Is Nothing Then
                    'データホルダがNothing以外であればＤＢからの取得を行わない
                    BasicInfoData = .BasicInfo
                    KazeiKbnData = .KazeiKbn
                    KomonsakiInfo = .CmmKomonsakiInfo
                    KomonsakiEarlyShohizei = .CmmKomonsakiEarlyShohizeiInfo
                Else
                    'データホルダーがNothingのときのみDBより取得する
                    'DBから取得
                    Dim gw As New ZaiMsShiwakeListZaimu2BusinessLogicGW()
                    Dim resultData As ZaiMsShiwakeListZaimu2ResultData = gw.GetData(Me.UserContext)

                    BasicInfoData = resultData.ZaiBasicInfo
                    KazeiKbnData = resultData.ZaiKazeiKbn
                    KomonsakiInfo = resultData.CmmKomonsakiInfo
                    KomonsakiEarlyShohizei = resultData.CmmKomonsakiEarlyShohizei
                End If

                '標準税率取得
                Dim zeiritsu As ZaiZeiritsuData
                If .Zeiritsu Is Nothing Then
                    Dim gw As New ZaiFwZeiritsuLogicGW
                    zeiritsu = gw.GetZeiritsuData(Me.UserContext)
                Else
                    zeiritsu = .Zeiritsu
                End If


                Dim now As Date = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Touki)

                Dim shohizeiSetting As New ZaiShohizeiSetting(KomonsakiInfo, BasicInfoData, KomonsakiEarlyShohizei)
                ' The consumption-tax setting is taken for the date GetZeiritsuValidDate returns
                ' for the current term (KiKbn.Touki), not for each entry's own date.
                shohizeiSettingKbn = shohizeiSetting.GetShohizeiSetting(now)
                useShohizeiKbn = Not shohizeiSettingKbn.IsMenzei

                Dim gw2 As New ZaiFwShohizeiKbnLogicGW
                ' The rate list is built for the same current-term date, using the
                ' UseBeforeTermNewTax flag of the first basic-info row. Each rate flagged
                ' IsBeforeTermNewTax adds its ZeiritsuKbn to BeforeTermNewTax. That list later
                ' disables those rows' check boxes and keeps them out of the confirmed set.
                Dim lst = gw2.GetZeiritsuList(Me.UserContext, zeiritsu, BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Touki))

                '消費税非課税物品は選択して登録することはできない
                For Each x In lst
                    If x.IsBeforeTermNewTax Then
                        BeforeTermNewTax.Add(x.ZeiritsuKbn)
                    End If
                Next
            End With

            'セルの初期化
            dgdShiwakeDenpyo.Controller.InitCell()
            dgdShiwakeDenpyo.Controller.IsFocusMoveOnEnter = False

            ' 伝票一覧の再構築が可能にする
            IsReBindEnable = True

            ' 初期処理
            Call InitForm()

            ' 抽出結果データがなく、遷移されていた場合
            If Not TransitionKbn Then
                ' スクロールバーの初期化
                ScrollDenpyo(0)
            Else
                ' 抽出結果があれば
                If 0 < CTannitsuInfoData.C_ZaiTannitsuInfo.Count Then
                    ' In the True mode the list opens at its end: Value goes to Maximum, the last
                    ' screenful is bound and the cursor goes to the last grid row. For example, 20
                    ' entries with 6 rows shown gives Maximum 14 and shows entries 14 to 19. The
                    ' rebind is called directly because the ValueChanged handler returns early
                    ' until FormOpend has cleared m_mRowSheetSizeChanged.
                    vsbShiwakeErrorIchiran.Value = vsbShiwakeErrorIchiran.Maximum
                    ReBindShiwakeList()
                    dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeDenpyo.MaxMRows - 1, 0, 0)
                    dgdShiwakeDenpyo.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
            MyBase.CloseMe()
        End Try
    End Sub

    '#*************************************************************************************************
    '#　フォームメソッド 
    '#*************************************************************************************************

    '''*************************************************************************************************
    '''　画面終了制御(Closeイベント用)
    '''*************************************************************************************************
    Private Sub frmZaiMsShiwakeListZaimu2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' ショートカットで実行している場合
            If (TransitionKbn) Then
                ' 単一仕訳の戻り値を取得するため、遷移元から設定する
                ' 更新フラグの結果を設定
                If (Not shiwakeJishoHolder Is Nothing) Then
                    ' shiwakeJishoHolder is set only by the confirm button in the True mode. The
                    ' input form opened then reports edits through it, and its IsModified is
                    ' copied to myDataHolder so that the form that opened this list can read it.
                    myDataHolder.IsModified = shiwakeJishoHolder.IsModified
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex)
        End Try
    End Sub

    '''*************************************************************************************************
    '''　画面終了後(Closedイベント用)
    '''*************************************************************************************************
    Private Sub frmZaiMsShiwakeListZaimu2_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        Try
            ' ショートカットの場合はここで画面を閉じる
            If Not (TransitionKbn) Then
                ' In the False mode, when the parent is the search-instruction form
                ' frmZaiMsShiwakeJishoShiwakeSearchShiji, that parent is closed along with this
                ' list.
                If (GetType(frmZaiMsShiwakeJishoShiwakeSearchShiji).Name.Equals(myOwnerForm.FormID)) Then
                    myOwnerForm.Close()
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了後に例外が発生しました。", ex)
        End Try
    End Sub

    '''*************************************************************************************************
    '''　画面消去(Disposedイベント用)
    '''*************************************************************************************************
    Private Sub frmZaiMsShiwakeListZaimu2_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed

        ' インスタンス解放
        shiwakeJishoHolder = Nothing
        m_ShiwakeInputBaseDataHolder = Nothing
        myDataHolder = Nothing
        ' 単一仕訳検索処理による検索結果が格納されている双方向インフラです。
        m_ShiwakeSearchKekkaInfoData = Nothing
        ' 教師仕訳入力パターンを単一仕訳に変換した単一仕訳情報が格納されているデータセットです。
        m_TannitsuInfoData = Nothing
        m_BasicInfoData = Nothing
        m_KazeiKbnData = Nothing
        ds = Nothing

    End Sub

    '''*************************************************************************************************
    '''　要素のKeyDown制御
    '''*************************************************************************************************
    Private Sub frmZaiMsShiwakeListZaimu2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Keyboard paging works on the scroll-bar value, not on grid rows. Changing Value
            ' raises ValueChanged, which rebinds the shown window.
            Select Case e.KeyCode
                Case Keys.PageUp
                    ' スクロールバー座標
                    Dim denpyoScrollValuePageUp As Integer
                    ' Pages by one row less than a screenful, so one row of the old page stays
                    ' visible. For example, Value 10 with 6 rows shown gives 5. Results of 0 or
                    ' below clamp to 0.
                    denpyoScrollValuePageUp = vsbShiwakeErrorIchiran.Value - (GetDispRowCount() - 1)

                    If (0 < denpyoScrollValuePageUp) Then
                        ' データ座標分だけスクロールを設定
                        vsbShiwakeErrorIchiran.Value = denpyoScrollValuePageUp

                    Else
                        ' 0（一番上の座標）にスクロールを設定
                        vsbShiwakeErrorIchiran.Value = 0

                    End If

                    e.Handled = True
                Case Keys.PageDown
                    ' スクロールバー座標
                    Dim denpyoScrollValuePageDown As Integer
                    ' Value 5 with 6 rows shown and Maximum 14 gives 10. Anything beyond Maximum
                    ' clamps to it.
                    denpyoScrollValuePageDown = vsbShiwakeErrorIchiran.Value + (GetDispRowCount() - 1)

                    If (denpyoScrollValuePageDown <= vsbShiwakeErrorIchiran.Maximum) Then
                        ' データ座標分だけスクロールを設定
                        vsbShiwakeErrorIchiran.Value = denpyoScrollValuePageDown

                    Else
                        ' Max（一番下の座標）にスクロールを設定
                        vsbShiwakeErrorIchiran.Value = vsbShiwakeErrorIchiran.Maximum

                    End If

                    e.Handled = True
                Case Keys.Down
                    '一番下の行の場合、次のデータの表示を行う
                    If dgdShiwakeDenpyo.ActivePosition.MRow = dgdShiwakeDenpyo.MaxMRows - 1 Then
                        ' On the last grid row, Down scrolls by one entry instead of moving, and
                        ' IsKeyDown makes the rebind keep the cursor on that row. With 6 rows
                        ' shown and Value 3, the cursor goes from entry 8 to entry 9. At Maximum
                        ' nothing scrolls and the key is still marked handled.
                        Dim toSckValue As Integer = vsbShiwakeErrorIchiran.Value + 1
                        If toSckValue <= vsbShiwakeErrorIchiran.Maximum Then
                            ' キー押下判断を設定する
                            IsKeyDown = True
                            vsbShiwakeErrorIchiran.Value = toSckValue
                        Else
                            vsbShiwakeErrorIchiran.Value = vsbShiwakeErrorIchiran.Maximum
                        End If
                        e.Handled = True
                    Else
                        ' On other rows the window scrolls one entry only when every row below the
                        ' cursor has a disabled check box, so Down can still reach later entries.
                        ' This branch does not mark the key as handled.
                        If Me.CheckDisableRow(dgdShiwakeDenpyo.ActivePosition.MRow + 1, False) AndAlso vsbShiwakeErrorIchiran.Value < vsbShiwakeErrorIchiran.Maximum Then
                            ' キー押下判断を設定する
                            IsKeyDown = True

                            ' フォーカスの位置を変える(-->|)
                            vsbShiwakeErrorIchiran.Value += 1
                        End If
                    End If
                ' End, Home, Left and Right are matched but nothing is done and e.Handled stays
                ' False.
                Case Keys.End
                Case Keys.Home
                Case Keys.Left
                Case Keys.Right
                Case Keys.Up
                    ' On the first grid row, Up scrolls back one entry, stopping at 0. Unlike
                    ' Down, it does not set IsKeyDown, so ReBindShiwakeList does not reposition
                    ' the cursor afterwards.
                    If dgdShiwakeDenpyo.ActivePosition.MRow = 0 Then
                        ' スクロールバー座標
                        Dim denpyoScrollValueUp As Integer
                        denpyoScrollValueUp = vsbShiwakeErrorIchiran.Value - 1

                        If (0 < denpyoScrollValueUp) Then
                            vsbShiwakeErrorIchiran.Value = denpyoScrollValueUp

                        Else
                            ' MAX = 0
                            vsbShiwakeErrorIchiran.Value = 0

                        End If

                        e.Handled = True
                    Else
                        ' Between rows, Up scrolls back one entry only when every row above the
                        ' cursor is disabled and Value is above 0.
                        If Me.CheckDisableRow(dgdShiwakeDenpyo.ActivePosition.MRow - 1, True) AndAlso vsbShiwakeErrorIchiran.Value > 0 Then
                            ' フォーカスの位置を変える(<--|)
                            vsbShiwakeErrorIchiran.Value -= 1
                        End If
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex)
        End Try

    End Sub

    '''*************************************************************************************************
    '''　フォームのサイズ変更制御(SizeChangedイベント用)
    '''*************************************************************************************************
    Private Sub frmZaiMsShiwakeListZaimu2_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.SizeChanged
        Try
            ' A resize changes how many records fit, so the window, Maximum and binding are all
            ' rebuilt. Nothing is done while the form is being disposed.
            If Me.Disposing Then
                Return
            End If

            ' イベントの発生の抑止
            dgdShiwakeDenpyo.Redraw = False

            ' 仕訳伝票一覧の再構築　（伝票月とコンボボックスの制御を含む）
            Call ReBindShiwakeList()

            ' イベントの発生の抑止（解除）
            dgdShiwakeDenpyo.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面のサイズが変更された時に例外が発生しました。", ex)
        End Try

    End Sub

    '#*************************************************************************************************
    '#　ファンクションキーイベント 
    '#*************************************************************************************************

    '''*************************************************************************************************
    '''　Ｆ10：確認へが押下されたときの処理
    '''*************************************************************************************************
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button. The selection is taken only when that
            ' button is clicked.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行中に例外が発生しました。", ex)
        End Try
    End Sub

    '''*************************************************************************************************
    '''　ＳＦ6:明細前進
    '''*************************************************************************************************
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            Dim scrollValue As Integer
            ' Same step as PageDown: one row less than a screenful, clamped to Maximum.
            scrollValue = vsbShiwakeErrorIchiran.Value + (GetDispRowCount() - 1)

            If (scrollValue <= vsbShiwakeErrorIchiran.Maximum) Then
                vsbShiwakeErrorIchiran.Value = scrollValue
            Else
                vsbShiwakeErrorIchiran.Value = vsbShiwakeErrorIchiran.Maximum

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex)

        End Try
    End Sub

    '''*************************************************************************************************
    '''　ＳＦ7:明細後退
    '''*************************************************************************************************
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Dim scrollValue As Integer
            ' Same step as PageUp: one row less than a screenful, clamped to 0.
            scrollValue = vsbShiwakeErrorIchiran.Value - (GetDispRowCount() - 1)

            If (0 < scrollValue) Then
                vsbShiwakeErrorIchiran.Value = scrollValue
            Else
                vsbShiwakeErrorIchiran.Value = 0
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex)

        End Try
    End Sub

    '''*************************************************************************************************
    '''　Ｆ12：終了が押下されたときの処理
    '''*************************************************************************************************
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' 未更新時に、登録を確認するメッセージを表示しない
            MyBase.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex)

        End Try
    End Sub

    '#*************************************************************************************************
    '#　ボタンイベント 
    '#*************************************************************************************************

    '''*************************************************************************************************
    '''　確認ボタンクリック時の処理
    '''*************************************************************************************************
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Builds the result in a new data set that has no SelectItem column. A row is taken
            ' when it is ticked and neither its debit nor its credit rate code is in
            ' BeforeTermNewTax, and its other columns are copied by name in list order.
            Dim newCTannitsuInfoData As New CZaiTannitsuInfoData

            For Each tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In CTannitsuInfoData.C_ZaiTannitsuInfo.Rows

                If NullReplace.NBool(tannitsuRow("SelectItem")) AndAlso _
                    Not BeforeTermNewTax.Contains(tannitsuRow.KariZeiritsuKbn) AndAlso Not BeforeTermNewTax.Contains(tannitsuRow.KashiZeiritsuKbn) Then
                    Dim newRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = newCTannitsuInfoData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

                    For Each clmn As DataColumn In CTannitsuInfoData.C_ZaiTannitsuInfo.Columns
                        If Not (clmn.ColumnName.Equals("SelectItem")) Then
                            newRow(clmn.ColumnName) = tannitsuRow(clmn.ColumnName)
                        End If
                    Next
                    newCTannitsuInfoData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newRow)

                End If
            Next

            '選択がされていない場合
            If (newCTannitsuInfoData.C_ZaiTannitsuInfo.Count = 0) Then
                ' When nothing is ticked, or every ticked row has a blocked rate, the holders stay
                ' untouched and the form stays open.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SelectShiwakeDenpyo")
                Exit Sub
            End If

            ' The SelectItem column is dropped from the full list only after a non-empty selection
            ' has been built.
            CTannitsuInfoData.C_ZaiTannitsuInfo.Columns.Remove("SelectItem")

            ' 単一仕訳情報をデータホルダーに設定
            myDataHolder.SelecteShiwakeDenpyo = newCTannitsuInfoData

            ' ショートカットで実行している場合
            If Not TransitionKbn Then
                ' False mode. If the grandparent is the jisho input form, the selection is also
                ' pushed into its SelectTannitsuDenpyo before this form closes. The holder keeps
                ' the selection either way.
                If GetType(frmZaiMsShiwakeJishoZaimu2Input).Name.Equals(myOwnerOwnerForm.FormID) Then
                    Dim frmJishoInput As frmZaiMsShiwakeJishoZaimu2Input = DirectCast(myOwnerOwnerForm, frmZaiMsShiwakeJishoZaimu2Input)
                    frmJishoInput.SelectTannitsuDenpyo = myDataHolder.SelecteShiwakeDenpyo
                End If
                MyBase.Close()
            Else
                ' True mode. A new input holder carries the selection as TannitsuDenpyo, with
                ' JishoID 0, TransitionKbn True, and IsAllClose and IsModified False. It replaces
                ' the inner DataHolder of the shared base holder, and OpenReplace opens the input
                ' form with it in place of this one. The Closing handler later copies its
                ' IsModified back.
                shiwakeJishoHolder = New ZaiMsShiwakeJishoZaimu2InputHolder

                shiwakeJishoHolder.TransitionKbn = True
                ' 初期処理時にID値を取得
                shiwakeJishoHolder.JishoID = 0
                ' 単一仕訳として登録する
                shiwakeJishoHolder.TannitsuDenpyo = myDataHolder.SelecteShiwakeDenpyo
                ' 画面を閉じるフラグを設定
                shiwakeJishoHolder.IsAllClose = False
                '更新情報初期値セット
                shiwakeJishoHolder.IsModified = False

                m_ShiwakeInputBaseDataHolder.DataHolder = shiwakeJishoHolder
                ' データホルダーをセットして遷移
                FormController.Instance.OpenReplace("frmZaiMsShiwakeJishoZaimu2Input", Me, m_ShiwakeInputBaseDataHolder)
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex)
        End Try
    End Sub

    '#*************************************************************************************************
    '#　スクロールバーイベント 
    '#*************************************************************************************************

    '''*************************************************************************************************
    '''　仕訳伝票一覧スクロール時の処理（スクロール量変更時）
    '''*************************************************************************************************
    Private Sub vsbShiwakeErrorIchiran_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsbShiwakeErrorIchiran.ValueChanged
        Try
            ' フレーム移動時の画面サイズ変更制御
            If Me.m_mRowSheetSizeChanged Then
                Return
            End If
            ' フレームの移動が発生しているか制御
            If Me.dgdShiwakeDenpyo.Redraw = False Then
                Return
            End If

            ' 仕訳伝票一覧の再構築　（伝票月とコンボボックスの制御を含む）
            ReBindShiwakeList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex)
        End Try

    End Sub

    '''*************************************************************************************************
    '''　仕訳伝票一覧スクロール時の処理（スクロール直接）
    '''*************************************************************************************************
    Private Sub vsbShiwakeErrorIchiran_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbShiwakeErrorIchiran.Scroll
        Try
            ' Clicks in the scroll-bar track page by a full screenful, not one row less as the
            ' keys do. For example, Value 10 with 6 rows shown goes to 4 or 16, clamped to Minimum
            ' and Maximum. Other scroll types keep the value the scroll bar proposed.
            Dim row As Integer = GetDispRowCount()

            If (e.Type = ScrollEventType.LargeDecrement) Then
                Dim scrollBar As JalnorexScrollBar = DirectCast(sender, JalnorexScrollBar)

                If (scrollBar.Value - row) < scrollBar.Minimum Then
                    e.NewValue = scrollBar.Minimum
                Else
                    e.NewValue = scrollBar.Value - row
                End If

            ElseIf (e.Type = ScrollEventType.LargeIncrement) Then
                Dim scrollBar As JalnorexScrollBar = DirectCast(sender, JalnorexScrollBar)

                If (scrollBar.Value + row) > scrollBar.Maximum Then
                    e.NewValue = scrollBar.Maximum
                Else
                    e.NewValue = scrollBar.Value + row
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票一覧スクロール時に例外が発生しました。", ex)
        End Try
    End Sub
    '#*************************************************************************************************
    '#　仕訳伝票一覧活動時イベント 
    '#*************************************************************************************************
    '''*************************************************************************************************
    '''　選択チェックボックス変更時の処理（GridEx）
    '''*************************************************************************************************
    Private Sub dgdShiwakeDenpyo_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdShiwakeDenpyo.CellNotify
        Dim ActiveCell As GrapeCity.Win.ElTabelle.MPosition = dgdShiwakeDenpyo.ActivePosition
        Dim Row As Integer = ActiveCell.MRow
        Dim Col As Integer = ActiveCell.Column
        Try
            ' Only a value change while the active cell is in the SelectCheck column counts. The
            ' edit is committed first so that the value read next is the new tick state. The tick
            ' is then stored on the matching entry of the full list, which is where the next
            ' rebind copies it from.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueChanged AndAlso Col = ShiwakeColumn.SelectCheck Then
                dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CellAcceptData)
                Dim isCheckFlg As Boolean = CBool(dgdShiwakeDenpyo(Row, ShiwakeColumn.SelectCheck, 0).Value)
                ' Grid row Row is ds row Row, because ds is bound in order. Its TanitsuUIKanriID
                ' leads back to the same entry in m_TannitsuInfoData whatever the scroll position.
                Dim TanitsuID As Integer = ds.C_ZaiTannitsuInfo.Item(Row).TanitsuUIKanriID
                ' The filter is built from the integer ID, for example "TanitsuUIKanriID = 7". If
                ' no entry matches, nothing is stored, but the row is still recoloured.
                Dim addRows As DataRow() = CTannitsuInfoData.C_ZaiTannitsuInfo.Select(String.Format("TanitsuUIKanriID = {0}", TanitsuID))
                If addRows.Length <> 0 Then
                    addRows(0)("SelectItem") = isCheckFlg
                    CTannitsuInfoData.AcceptChanges()
                End If
                SetSelectedColor(Row)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("選択チェックボックス変更時に例外が発生しました。", ex)
        End Try
    End Sub

    '''*************************************************************************************************
    '''　マウスホイールのスクロール処理（上方向へスクロール時も）
    '''*************************************************************************************************
    Private Sub dgdShiwakeDenpyo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdShiwakeDenpyo.MouseWheel
        Try
            ' Each wheel event moves one entry whatever the size of Delta. A negative Delta moves
            ' towards later entries, clamped to Maximum; any other value moves towards earlier
            ' ones, clamped to 0.
            If e.Delta < 0 Then
                ' マウスホイールを下にスクロールした場合
                Dim count As Integer = vsbShiwakeErrorIchiran.Value + 1

                If count <= vsbShiwakeErrorIchiran.Maximum Then
                    vsbShiwakeErrorIchiran.Value = count
                Else
                    vsbShiwakeErrorIchiran.Value = vsbShiwakeErrorIchiran.Maximum
                End If
            Else
                ' マウスホイールを上にスクロールした場合
                Dim count As Integer = vsbShiwakeErrorIchiran.Value - 1

                If 0 < count Then
                    vsbShiwakeErrorIchiran.Value = count
                Else
                    vsbShiwakeErrorIchiran.Value = 0
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub

    'メソッド
    '*************************************************************************************************
    '　初期処理
    '***********************************************************************************************
    Private Sub InitForm()

        ' シートのキャンセルバッファ内容をクリアし、イベントの発生の抑止（更新）
        dgdShiwakeDenpyo.Redraw = False
        ' データソース連携時に連動する切り替え
        dgdShiwakeDenpyo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.DataSource

        ' 単一仕訳検索処理による検索結果を単一仕訳情報に変換
        If TransitionKbn = False Then
            ' Only the False mode converts search results. The True mode keeps the entries taken
            ' from DispShiwakeDenpyo.
            Call ConverTannitsu()
        End If

        ' 単一伝票一覧を並び替える
        Call SortTannitsuData()

        ' The order of these steps is needed. SortTannitsuData replaces m_TannitsuInfoData with a
        ' new data set, so the rate defaults and the SelectItem column must be applied after it; a
        ' column added earlier would not exist on the new set.
        Call SetFumeiZeiritsuKbnDefault()

        ' 列データを追加する
        Call AddColumn()

        ' 伝票テンプレートの設定
        Call InitShiwakeDenpyoTemplate()

        ' Heights are read from the template that InitShiwakeDenpyoTemplate has just loaded.
        ' colHeadHeight sums every column-header row and mRowHeight sums every row-header row of
        ' one record. For example, header rows of 20 and 20 with three record rows of 20 give 40
        ' and 60.
        Dim startMRow As Integer
        Dim endMRow As Integer
        For startMRow = 0 To dgdShiwakeDenpyo.Template.ColumnHeaders.MaxRows - 1
            colHeadHeight = colHeadHeight + dgdShiwakeDenpyo.Template.ColumnHeaders.GetRowHeight(startMRow)
        Next

        For endMRow = 0 To dgdShiwakeDenpyo.Template.RowHeaders.MaxRows - 1
            mRowHeight += dgdShiwakeDenpyo.Template.RowHeaders(0, endMRow).Size.Height
        Next


        ' 仕訳伝票一覧の再構築　（伝票月とコンボボックスの制御を含む）
        Call ReBindShiwakeList()

        ' データの表示状態で、イベントの発生の抑止（解除）
        dgdShiwakeDenpyo.Redraw = True

        'ファンクション初期化
        InitFunctionKey()

        ' These repeat what InitFunctionKey has just set, leaving F10, SF6 and SF7 enabled with
        ' their captions.
        SetFunction(FunctionType.F10Key)
        SetFunction(FunctionType.SF6Key)
        SetFunction(FunctionType.SF7Key)
    End Sub

    '''*************************************************************************************************
    '''  単一仕訳検索処理による検索結果を単一仕訳情報に変換
    '''*************************************************************************************************
    Private Sub ConverTannitsu()

        ' Builds a fresh m_TannitsuInfoData with one entry per search result, in result order.
        ' TanitsuUIKanriID is the result's index, so it is unique within the list and is the key
        ' CellNotify uses to write ticks back.
        m_TannitsuInfoData = New CZaiTannitsuInfoData

        For i As Integer = 0 To CShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Count - 1

            Dim searchKekkaRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = CShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo(i)

            Dim newTannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CTannitsuInfoData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

            newTannitsuRow.TanitsuUIKanriID = i
            newTannitsuRow.NJimushoID = searchKekkaRow.NJimushoID
            newTannitsuRow.NNaibuID = searchKekkaRow.NNaibuID
            newTannitsuRow.NSerialNumber = searchKekkaRow.NSerialNumber

            newTannitsuRow.NDeleteKbn = searchKekkaRow.NDeleteKbn
            newTannitsuRow.NInputSortNumber = searchKekkaRow.NInputSortNumber
            newTannitsuRow.NKessanKbn = searchKekkaRow.NKessanKbn
            ' A KessanKbn of "1" or "2" gets the 決 mark. A null or any other code leaves
            ' KessanKbnName unset.
            If Not searchKekkaRow.IsKessanKbnNull Then
                If searchKekkaRow.KessanKbn.Equals(KessanTsukiKbnAriOR) OrElse searchKekkaRow.KessanKbn.Equals(KessanTsukiKbnAriAND) Then
                    newTannitsuRow.KessanKbnName = "決"
                End If
            End If
            newTannitsuRow.NDenpyoNumber = searchKekkaRow.NDenpyoNumber

            newTannitsuRow.NDenpyoDate = searchKekkaRow.NDenpyoDate
            If Not searchKekkaRow.IsDenpyoDateNull Then
                ' DenpyoMonth is the calendar month of the date, except that KessanKbn "2" forces
                ' it to 13. For example, a "2" entry dated in month 3 gets 13. When the date is
                ' null, month, day and year all stay unset.
                newTannitsuRow.DenpyoMonth = searchKekkaRow.DenpyoDate.Month
                If (searchKekkaRow.KessanKbn.Equals(KessanTsukiKbnAriAND)) Then
                    newTannitsuRow.DenpyoMonth = KessanTsuki
                End If
                newTannitsuRow.DenpyoDay = searchKekkaRow.DenpyoDate.Day
                newTannitsuRow.DenpyoYear = searchKekkaRow.DenpyoDate.Year
            End If

            newTannitsuRow.NNaibuTorihikiKbn = searchKekkaRow.NNaibuTorihikiKbn
            newTannitsuRow.NKariKamokuNaibuID = searchKekkaRow.NKariKamokuNaibuID
            newTannitsuRow.NKariKamokuCode = searchKekkaRow.NKariKamokuCode
            newTannitsuRow.NKariKamokuName = searchKekkaRow.NKariHyojiName

            newTannitsuRow.NKariHojoNaibuID = searchKekkaRow.NKariHojoNaibuID
            newTannitsuRow.NKariHojoCode = searchKekkaRow.NKariHojoCode
            newTannitsuRow.NKariHojoName = searchKekkaRow.NKariHojoHyojiName

            newTannitsuRow.NKariBumonNaibuID = searchKekkaRow.NKariBumonNaibuID
            newTannitsuRow.NKariBumonCode = searchKekkaRow.NKariBumonCode

            newTannitsuRow.NKariInputKbn = searchKekkaRow.NKariInputKbn
            newTannitsuRow.NKariInputKbnName = searchKekkaRow.NKariInputKbnName3
            newTannitsuRow.NKariZeiritsuKbn = searchKekkaRow.NKariZeiritsuKbn
            ' The rate name goes through the same two Replace calls that
            ' SetFumeiZeiritsuKbnDefault uses, so names made in both places are shortened alike.
            newTannitsuRow.NKariZeiritsuKbnName = searchKekkaRow.KariZeiritsuName.Replace("0%", "%").Replace(".0%", "%")

            newTannitsuRow.NKariKazeiKbn = searchKekkaRow.NKariKazeiKbn
            newTannitsuRow.NKariKazeiKbnName = searchKekkaRow.NKariKazeiKbnName2
            newTannitsuRow.NKariSeikyuKbn = searchKekkaRow.NKariSeikyuKbn

            newTannitsuRow.NKariSeikyuKbnCode = searchKekkaRow.NKariSeikyuKbnCode
            newTannitsuRow.NKariSeikyuKbnName = searchKekkaRow.NKariSeikyuKbnName

            newTannitsuRow.NKashiKamokuNaibuID = searchKekkaRow.NKashiKamokuNaibuID
            newTannitsuRow.NKashiKamokuCode = searchKekkaRow.NKashiKamokuCode
            newTannitsuRow.NKashiKamokuName = searchKekkaRow.NKashiHyojiName

            newTannitsuRow.NKashiHojoNaibuID = searchKekkaRow.NKashiHojoNaibuID
            newTannitsuRow.NKashiHojoCode = searchKekkaRow.NKashiHojoCode
            newTannitsuRow.NKashiHojoName = searchKekkaRow.NKashiHojoHyojiName

            newTannitsuRow.NKashiBumonNaibuID = searchKekkaRow.NKashiBumonNaibuID
            newTannitsuRow.NKashiBumonCode = searchKekkaRow.NKashiBumonCode

            newTannitsuRow.NKashiInputKbn = searchKekkaRow.NKashiInputKbn
            newTannitsuRow.NKashiInputKbnName = searchKekkaRow.NKashiInputKbnName3
            newTannitsuRow.NKashiZeiritsuKbn = searchKekkaRow.NKashiZeiritsuKbn
            newTannitsuRow.NKashiZeiritsuKbnName = searchKekkaRow.KashiZeiritsuName.Replace("0%", "%").Replace(".0%", "%")

            newTannitsuRow.NKashiKazeiKbn = searchKekkaRow.NKashiKazeiKbn
            newTannitsuRow.NKashiKazeiKbnName = searchKekkaRow.NKashiKazeiKbnName2
            newTannitsuRow.NKashiSeikyuKbn = searchKekkaRow.NKashiSeikyuKbn

            newTannitsuRow.NKashiSeikyuKbnCode = searchKekkaRow.NKashiSeikyuKbnCode
            newTannitsuRow.NKashiSeikyuKbnName = searchKekkaRow.NKashiSeikyuKbnName
            newTannitsuRow.NKingaku = searchKekkaRow.NKingaku

            newTannitsuRow.NShohizeiTorihikiKbn = searchKekkaRow.NShohizeiTorihikiKbn
            newTannitsuRow.NShohizeiKingaku = searchKekkaRow.NShohizeiKingaku
            newTannitsuRow.NTekiyo = searchKekkaRow.NTekiyo

            newTannitsuRow.NFusenColorKbn = searchKekkaRow.NFusenColorKbn
            newTannitsuRow.NFusenTitle = searchKekkaRow.NFusenTitle
            newTannitsuRow.NFusenText = searchKekkaRow.NFusenText

            newTannitsuRow.NKakuninMarkNaibuID = searchKekkaRow.NKakuninMarkNaibuID
            newTannitsuRow.NKakuninMarkName = searchKekkaRow.NKakuninMarkName

            newTannitsuRow.NKariHasseigaku = searchKekkaRow.NKariHasseigaku
            newTannitsuRow.NKariKariUkeShohizei = searchKekkaRow.NKariKariUkeShohizei
            newTannitsuRow.NKariKariBaraiShohizei = searchKekkaRow.NKariKariBaraiShohizei
            newTannitsuRow.NKashiHasseigaku = searchKekkaRow.NKashiHasseigaku
            newTannitsuRow.NKashiKariUkeShohizei = searchKekkaRow.NKashiKariUkeShohizei
            newTannitsuRow.NKashiKariBaraiShohizei = searchKekkaRow.NKashiKariBaraiShohizei
            newTannitsuRow.NTokureiName = searchKekkaRow.NTokureiName
            newTannitsuRow.NIsZeigakuOverWrite = searchKekkaRow.NIsZeigakuOverWrite
            newTannitsuRow.NIsZeigakuDenpyoOmit = searchKekkaRow.NIsZeigakuDenpyoOmit

            CTannitsuInfoData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newTannitsuRow)
        Next
    End Sub

    '''*************************************************************************************************
    '''　仕訳伝票一覧の再構築　（伝票月とコンボボックスの制御を含む）
    '''*************************************************************************************************
    Private Sub ReBindShiwakeList()
        ' 伝票一覧の再構築が無効の場合
        If Me.IsReBindEnable = False Then
            Return
        End If

        Dim i As Integer
        Dim viewEndDenpyo As Integer
        ' 画面に表示できる明細行数
        Dim dispRowCount As Integer
        Dim oldRowPos As Integer

        Dim ikazeiRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow

        ' The cursor row is remembered before the grid is cleared so that a Down-key scroll can
        ' restore it at the end.
        oldRowPos = dgdShiwakeDenpyo.ActivePosition.MRow

        dgdShiwakeDenpyo.Redraw = False
        dgdShiwakeDenpyo.Controller.ClearData()

        ' Window size in entries. Maximum is the entry count minus that size, so the last window
        ' ends on the last entry: 20 entries with 6 rows gives Maximum 14, and Value 14 shows
        ' entries 14 to 19. With 6 or fewer entries, Maximum is 0.
        dispRowCount = GetDispRowCount

        'スクロール用スクロールバーの最大値を設定する
        If dispRowCount < CTannitsuInfoData.C_ZaiTannitsuInfo.Count Then
            vsbShiwakeErrorIchiran.Maximum = CTannitsuInfoData.C_ZaiTannitsuInfo.Count - dispRowCount
        Else
            vsbShiwakeErrorIchiran.Maximum = 0
        End If

        ' With fewer entries than rows, all of them are shown; otherwise dispRowCount entries are
        ' shown from Value. With 0 entries, viewEndDenpyo is -1 and the copy loop runs no times.
        If (CTannitsuInfoData.C_ZaiTannitsuInfo.Count < dispRowCount) Then
            viewEndDenpyo = CTannitsuInfoData.C_ZaiTannitsuInfo.Count - 1
        Else
            viewEndDenpyo = vsbShiwakeErrorIchiran.Value + dispRowCount - 1
        End If

        ' ds is rebuilt on every call and given a SelectItem column before importing, so
        ' ImportRow, which copies matching columns, carries each entry's tick over. The rows are
        ' copies, so the blanking below never alters m_TannitsuInfoData.
        ds = New CZaiTannitsuInfoData

        Dim columnSelect As New DataColumn("SelectItem", GetType(Boolean), Nothing, MappingType.Element)
        ds.C_ZaiTannitsuInfo.Columns.Add(columnSelect)

        For i = vsbShiwakeErrorIchiran.Value To viewEndDenpyo
            ds.C_ZaiTannitsuInfo.ImportRow(CTannitsuInfoData.C_ZaiTannitsuInfo.Item(i))
        Next

        dgdShiwakeDenpyo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.DataSource
        dgdShiwakeDenpyo.DataSource = ds.C_ZaiTannitsuInfo

        dgdShiwakeDenpyo.Controller.InitCell()
        'ドック画面の集計以外を表示していないので不要にさせる。
        For i = 0 To dgdShiwakeDenpyo.MaxMRows - 1
            ' Rows whose Key90 or Key91 cell holds a code from BeforeTermNewTax get a disabled
            ' check box and an error text. The confirm button also skips them, and CheckDisableRow
            ' treats them as rows to jump over.
            If BeforeTermNewTax.Contains(dgdShiwakeDenpyo(i, "Key90").Text) OrElse BeforeTermNewTax.Contains(dgdShiwakeDenpyo(i, "Key91").Text) Then
                dgdShiwakeDenpyo(i, 0, 0).Enabled = False
                dgdShiwakeDenpyo(i, 0, 0).ErrorText = "施行日前の税率が設定されているため登録できません。"
            End If

            ' With the tax-exempt setting, the cells keyed Key12 to Key15, Key21 to Key24, Key26
            ' and Key27 are blanked on every shown row. SetSelectedColor is not called for these
            ' rows.
            If useShohizeiKbn = False Then
                dgdShiwakeDenpyo.Item(i, "Key12").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key13").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key14").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key15").Value = Nothing

                dgdShiwakeDenpyo.Item(i, "Key21").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key22").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key23").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key24").Value = Nothing

                dgdShiwakeDenpyo.Item(i, "Key26").Value = Nothing
                dgdShiwakeDenpyo.Item(i, "Key27").Value = Nothing
            Else
                ' Display-only clean-up for each side. An input-class text equal to 税外 is blanked,
                ' and a tax class of KazeiFukazei (0) is blanked. The billing class is blanked
                ' when the tax class has no master row or its SeikyuYukoKbn is off.
                If (InputKbnZeigaiText.Equals(dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KariInputKbn, 2).Text)) Then
                    dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KariInputKbn, 2).Value = Nothing
                End If

                '課税区分
                Dim kazeiKbn As Integer = NullReplace.NInt(dgdShiwakeDenpyo(i, ShiwakeColumn.KariKazeiKbn, 2).Value)
                If (kazeiKbn = KazeiFukazei) Then
                    dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KariKazeiKbn, 2).Value = Nothing
                End If
                '課税区分が不課税の時
                ikazeiRow = GetKazeiKbnRow(kazeiKbn)
                If ikazeiRow Is Nothing OrElse Not ikazeiRow.SeikyuYukoKbn Then
                    dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KariSeikyuKbn, 2).Value = Nothing
                End If


                If (InputKbnZeigaiText.Equals(dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KashiInputKbn, 2).Text)) Then
                    dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KashiInputKbn, 2).Value = Nothing
                End If
                '課税区分
                kazeiKbn = NullReplace.NInt(dgdShiwakeDenpyo(i, ShiwakeColumn.KashiKazeiKbn, 2).Value)
                If (kazeiKbn = KazeiFukazei) Then
                    dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KashiKazeiKbn, 2).Value = Nothing
                End If
                '課税区分が不課税の時
                ikazeiRow = GetKazeiKbnRow(kazeiKbn)
                If ikazeiRow Is Nothing OrElse Not ikazeiRow.SeikyuYukoKbn Then
                    dgdShiwakeDenpyo.Item(i, ShiwakeColumn.KashiSeikyuKbn, 2).Value = Nothing
                End If
                ' Painting row by row also reloads the billing-class list for each row's date.
                SetSelectedColor(i)
            End If
        Next


        dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CellAcceptData)

        ' After a Down-key scroll, the cursor returns to its old screen row, or to the row above
        ' if that row's check box is disabled, and IsKeyDown is turned off. When no cell was
        ' active (MRow -1), the flag stays on until a later rebind.
        If IsKeyDown Then
            If -1 < oldRowPos Then

                '最終行の場合、選択行を一つ上の行にする
                If Not dgdShiwakeDenpyo.Item(oldRowPos, 0, 0).Enabled Then
                    oldRowPos = oldRowPos - 1
                End If
                If -1 < oldRowPos Then
                    dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(oldRowPos, 0, 0)
                End If

                IsKeyDown = Not IsKeyDown
            End If
        End If
        dgdShiwakeDenpyo.Redraw = True

    End Sub

    'コントロールにデータをセットする
    Private Sub GetDataFromDataHolder()

        ' Must run before InitForm. TransitionKbn decides whether ConverTannitsu runs, and
        ' m_TannitsuInfoData starts as DispShiwakeDenpyo, which ConverTannitsu replaces in the
        ' False mode.
        With Me.myDataHolder
            TransitionKbn = .TransitionKbn
            m_ShiwakeSearchKekkaInfoData = .ShiwakeSearchKekka
            m_TannitsuInfoData = .DispShiwakeDenpyo
        End With

    End Sub

    '''*************************************************************************************************
    '''　伝票テンプレートの設定
    '''*************************************************************************************************
    Private Sub InitShiwakeDenpyoTemplate()
        ' Works on a clone of the current template. The cell at (19, 2), the FusenShi column
        ' index, gets a non-editable image combo with one item per ClipNoteImageList image, whose
        ' value and text are the index, so a cell value of "2" shows image 2.
        Dim setTemplate As GrapeCity.Win.ElTabelle.Template = DirectCast(dgdShiwakeDenpyo.Template.Clone, GrapeCity.Win.ElTabelle.Template)

        Dim imageTypeEditor As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
        imageTypeEditor.Editable = False
        imageTypeEditor.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.Image
        imageTypeEditor.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.ImageOnly
        imageTypeEditor.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Auto
        imageTypeEditor.ImageWidth = 40
        For i As Integer = 0 To ClipNoteImageList.Images.Count - 1
            Dim item As New GrapeCity.Win.ElTabelle.Editors.ComboItem()
            item.Value = i.ToString
            item.Content = i.ToString
            item.Image = ClipNoteImageList.Images.Item(i)
            imageTypeEditor.Items.Add(item)
        Next

        setTemplate.Cells(19, 2).Editor = imageTypeEditor

        ' The edited clone reaches the grid by being saved to a memory stream and loaded back with
        ' LoadTemplate.
        Dim st As New System.IO.MemoryStream()
        ' Template をMemoryStream にセーブ
        GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(st, setTemplate)

        ' LoadTemplate メソッドでテンプレートを読み込む
        dgdShiwakeDenpyo.LoadTemplate(st)
    End Sub

#Region "内部関数"
    ''' <summary>
    ''' 画面が開かれた状態を設定する
    ''' </summary>
    Public Overrides Sub FormOpend()
        ' Clears the flag that blocks vsbShiwakeErrorIchiran_ValueChanged, so scroll-bar changes
        ' rebind the list from here on.
        m_mRowSheetSizeChanged = False
    End Sub
#End Region

    '''*************************************************************************************************
    ''' Event：スクロールバーのスクロール
    '''*************************************************************************************************
    'マウスホール等の操作により、前後の伝票を表示して時に設定
    Private Sub ScrollDenpyo(ByVal value As Integer)
        ' Clamps the target to Maximum. When Value already equals it, the handler is also called
        ' directly so that this case still reaches the rebind, which keeps both of the handler's
        ' guards.
        If vsbShiwakeErrorIchiran.Maximum < value Then
            value = vsbShiwakeErrorIchiran.Maximum
        End If

        If vsbShiwakeErrorIchiran.Value = value Then
            vsbShiwakeErrorIchiran.Value = value
            vsbShiwakeErrorIchiran_ValueChanged(vsbShiwakeErrorIchiran, New System.EventArgs)
        Else
            vsbShiwakeErrorIchiran.Value = value
        End If
    End Sub

#Region "内部関数"
    '''*************************************************************************************************
    '''　現在フォームに表示されている行数が戻り値として設定される。
    '''*************************************************************************************************
    Private Function GetDispRowCount() As Integer
        ' Counts the whole records that fit below the header, using integer division. A 400-pixel
        ' grid with a 40-pixel header and 60-pixel records gives 360 \ 60 = 6. mRowHeight must
        ' have been set by InitForm first, or the division fails.
        Return (dgdShiwakeDenpyo.Size.Height - colHeadHeight) \ mRowHeight
    End Function
#End Region

#Region "ファンクションキーセッター"
    'ファンクションキー非表示時のファンクション設定
    'メソッド
    Private Sub ClearFunction(ByVal fType As FunctionType)
        ' Blanks the caption and disables one function key. InitFunctionKey calls it for F10, SF6
        ' and SF7.
        Select Case fType
            Case FunctionType.F1Key
                Me.uclBaseFunction.F1KeyText = String.Empty
                Me.uclBaseFunction.F1Enabled = False

            Case FunctionType.F2Key
                Me.uclBaseFunction.F2KeyText = String.Empty
                Me.uclBaseFunction.F2Enabled = False

            Case FunctionType.F3Key
                Me.uclBaseFunction.F3KeyText = String.Empty
                Me.uclBaseFunction.F3Enabled = False

            Case FunctionType.F4Key
                Me.uclBaseFunction.F4KeyText = String.Empty
                Me.uclBaseFunction.F4Enabled = False

            Case FunctionType.F5Key
                Me.uclBaseFunction.F5KeyText = String.Empty
                Me.uclBaseFunction.F5Enabled = False

            Case FunctionType.F6Key
                Me.uclBaseFunction.F6KeyText = String.Empty
                Me.uclBaseFunction.F6Enabled = False

            Case FunctionType.F7Key
                Me.uclBaseFunction.F7KeyText = String.Empty
                Me.uclBaseFunction.F7Enabled = False

            Case FunctionType.F8Key
                Me.uclBaseFunction.F8KeyText = String.Empty
                Me.uclBaseFunction.F8Enabled = False

            Case FunctionType.F9Key
                Me.uclBaseFunction.F9KeyText = String.Empty
                Me.uclBaseFunction.F9Enabled = False

            Case FunctionType.F10Key
                Me.uclBaseFunction.F10KeyText = String.Empty
                Me.uclBaseFunction.F10Enabled = False
            Case FunctionType.F11Key
                Me.uclBaseFunction.F11KeyText = String.Empty
                Me.uclBaseFunction.F11Enabled = False
            Case FunctionType.F12Key
                Me.uclBaseFunction.F12KeyText = String.Empty
                Me.uclBaseFunction.F12Enabled = False

            Case FunctionType.SF1Key
                Me.uclBaseFunction.SF1KeyText = String.Empty
                Me.uclBaseFunction.SF1Enabled = False
            Case FunctionType.SF2Key
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False
            Case FunctionType.SF3Key
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False
            Case FunctionType.SF4Key
                Me.uclBaseFunction.SF4KeyText = String.Empty
                Me.uclBaseFunction.SF4Enabled = False
            Case FunctionType.SF5Key
                Me.uclBaseFunction.SF5KeyText = String.Empty
                Me.uclBaseFunction.SF5Enabled = False
            Case FunctionType.SF6Key
                Me.uclBaseFunction.SF6KeyText = String.Empty
                Me.uclBaseFunction.SF6Enabled = False
            Case FunctionType.SF7Key
                Me.uclBaseFunction.SF7KeyText = String.Empty
                Me.uclBaseFunction.SF7Enabled = False
            Case FunctionType.SF8Key
                Me.uclBaseFunction.SF8KeyText = String.Empty
                Me.uclBaseFunction.SF8Enabled = False
            Case FunctionType.SF9Key
                Me.uclBaseFunction.SF9KeyText = String.Empty
                Me.uclBaseFunction.SF9Enabled = False
            Case FunctionType.SF10Key
                Me.uclBaseFunction.SF10KeyText = String.Empty
                Me.uclBaseFunction.SF10Enabled = False
            Case FunctionType.SF11Key
                Me.uclBaseFunction.SF11KeyText = String.Empty
                Me.uclBaseFunction.SF11Enabled = False
            Case FunctionType.SF12Key
                Me.uclBaseFunction.SF12KeyText = String.Empty
                Me.uclBaseFunction.SF12Enabled = False
        End Select

    End Sub

    ''' <summary>
    ''' ファンクションキー初期化
    ''' </summary>
    Private Sub InitFunctionKey()

        ' 画面特有設定
        ClearFunction(FunctionType.F10Key)
        ClearFunction(FunctionType.SF6Key)
        ClearFunction(FunctionType.SF7Key)

        SetFunction(FunctionType.F10Key)
        SetFunction(FunctionType.SF6Key)
        SetFunction(FunctionType.SF7Key)

    End Sub

    Private Sub SetFunction(ByVal fType As FunctionType, Optional ByVal dispVal As String = "")
        ' Enables one key and sets its caption from dispVal. The exceptions are F10, which always
        ' shows F10KeyDisp, and SF6 and SF7, which show SF6KeyDisp and SF7KeyDisp when dispVal is
        ' empty.
        Select Case fType
            Case FunctionType.F1Key
                Me.uclBaseFunction.F1KeyText = dispVal
                Me.uclBaseFunction.F1Enabled = True
            Case FunctionType.F2Key
                Me.uclBaseFunction.F2KeyText = dispVal
                Me.uclBaseFunction.F2Enabled = True
            Case FunctionType.F3Key
                Me.uclBaseFunction.F3KeyText = dispVal
                Me.uclBaseFunction.F3Enabled = True
            Case FunctionType.F4Key
                Me.uclBaseFunction.F4KeyText = dispVal
                Me.uclBaseFunction.F4Enabled = True
            Case FunctionType.F5Key
                Me.uclBaseFunction.F5KeyText = dispVal
                Me.uclBaseFunction.F5Enabled = True
            Case FunctionType.F6Key
                Me.uclBaseFunction.F6KeyText = dispVal
                Me.uclBaseFunction.F6Enabled = True
            Case FunctionType.F7Key
                Me.uclBaseFunction.F7KeyText = dispVal
                Me.uclBaseFunction.F7Enabled = True
            Case FunctionType.F8Key
                Me.uclBaseFunction.F8KeyText = dispVal
                Me.uclBaseFunction.F8Enabled = True
            Case FunctionType.F9Key
                Me.uclBaseFunction.F9KeyText = dispVal
                Me.uclBaseFunction.F9Enabled = True
            Case FunctionType.F10Key
                Me.uclBaseFunction.F10KeyText = F10KeyDisp
                Me.uclBaseFunction.F10Enabled = True
            Case FunctionType.F11Key
                Me.uclBaseFunction.F11KeyText = dispVal
                Me.uclBaseFunction.F11Enabled = True
            Case FunctionType.F12Key
                Me.uclBaseFunction.F12KeyText = dispVal
                Me.uclBaseFunction.F12Enabled = True
            Case FunctionType.SF1Key
                Me.uclBaseFunction.SF1KeyText = dispVal
                Me.uclBaseFunction.SF1Enabled = True
            Case FunctionType.SF2Key
                Me.uclBaseFunction.SF2KeyText = dispVal
                Me.uclBaseFunction.SF2Enabled = True
            Case FunctionType.SF3Key
                Me.uclBaseFunction.SF3KeyText = dispVal
                Me.uclBaseFunction.SF3Enabled = True
            Case FunctionType.SF4Key
                Me.uclBaseFunction.SF4KeyText = dispVal
                Me.uclBaseFunction.SF4Enabled = True
            Case FunctionType.SF5Key
                Me.uclBaseFunction.SF5KeyText = dispVal
                Me.uclBaseFunction.SF5Enabled = True
            Case FunctionType.SF6Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF6KeyText = SF6KeyDisp
                Else
                    Me.uclBaseFunction.SF6KeyText = dispVal
                End If

                Me.uclBaseFunction.SF6Enabled = True
            Case FunctionType.SF7Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF7KeyText = SF7KeyDisp
                Else
                    Me.uclBaseFunction.SF7KeyText = dispVal
                End If
                Me.uclBaseFunction.SF7Enabled = True
            Case FunctionType.SF8Key
                Me.uclBaseFunction.SF8KeyText = dispVal
                Me.uclBaseFunction.SF8Enabled = True
            Case FunctionType.SF9Key
                Me.uclBaseFunction.SF9KeyText = dispVal
                Me.uclBaseFunction.SF9Enabled = True
            Case FunctionType.SF10Key
                Me.uclBaseFunction.SF10KeyText = dispVal
                Me.uclBaseFunction.SF10Enabled = True

            Case FunctionType.SF11Key
                Me.uclBaseFunction.SF11KeyText = dispVal
                Me.uclBaseFunction.SF11Enabled = True
            Case FunctionType.SF12Key
                Me.uclBaseFunction.SF12KeyText = dispVal
                Me.uclBaseFunction.SF12Enabled = True
        End Select

    End Sub
#End Region

#Region "単一伝票一覧の初期設定"
    '''*************************************************************************************************
    '''　列データを追加する
    '''*************************************************************************************************
    Private Sub AddColumn()
        ' Adds the Boolean SelectItem column that holds the ticks for the whole list. It defaults
        ' to False, but to True in the True mode when the parent is frmZaiSwFurikaeDenpyoInput, so
        ' there every entry starts ticked.
        Dim columnSelect As New DataColumn
        With columnSelect
            .ColumnName = "SelectItem"
            .DataType = System.Type.GetType("System.Boolean")
            .DefaultValue = False
        End With

        If (TransitionKbn AndAlso myOwnerForm.FormID.Equals("frmZaiSwFurikaeDenpyoInput")) Then
            columnSelect.DefaultValue = True
        End If

        Dim column As DataColumn = columnSelect
        CTannitsuInfoData.C_ZaiTannitsuInfo.Columns.Add(column)

    End Sub

    '''*************************************************************************************************
    '''　課税区分コードから課税区分レコードを取得する
    '''*************************************************************************************************
    Private Function GetKazeiKbnRow(ByVal kazeiKbn As Integer) As ZaiKazeiKbnData.M_ZaiKazeiKbnRow
        ' Filters the tax-class master by code and returns the first match, or Nothing when there
        ' is none.
        Dim kazeiRows As ZaiKazeiKbnData.M_ZaiKazeiKbnRow() = DirectCast(KazeiKbnData.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", kazeiKbn)), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
        If kazeiRows.Length = 0 Then
            Return Nothing
        End If
        Return kazeiRows(0)
    End Function

    Private Sub SetFumeiZeiritsuKbnDefault()
        ' Loads the element identifiers for the two consumption-tax accounts and the BS and profit
        ' ranges once. It then reads the internal IDs of the KariukeShohizei and KaribaraiShohizei
        ' accounts, disposing each filtered account set after reading.
        yosoShikibetsuShohizeiKbn = ZaiFwUIUtil.GetYosoShikibestu(0, "'KariukeShohizei','KaribaraiShohizei','RangeBS','RangeShueki'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu)

        Dim kamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KariukeShohizei'", Me.m_ShiwakeInputBaseDataHolder.YosoShikibetsu,
                                                    m_ShiwakeInputBaseDataHolder.KanjoKamoku)
        If kamoku.M_ZaiKanjoKamoku.Count <> 0 Then
            kariukeShohizeiNaibuID = kamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        kamoku.Dispose()

        kamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KaribaraiShohizei'", Me.m_ShiwakeInputBaseDataHolder.YosoShikibetsu,
                                                    m_ShiwakeInputBaseDataHolder.KanjoKamoku)
        If kamoku.M_ZaiKanjoKamoku.Count <> 0 Then
            karibaraiShohizeiNaibuID = kamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        kamoku.Dispose()

        Dim shohizeiOut As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        Dim shiwakeDs As New ZaiShiwakeDenpyoData

        Dim isChange As Boolean = False

        Dim gwShohizei As New ZaiFwShohizeiKbnLogicGW
        Dim zeiritsu As New ZaiFwZeiritsuListData
        ' Only entries with rate code "9" on either side are reworked. Each one is copied into a
        ' one-row shiwake data set, cleared first because CallShohizeiKbnDefault reads row 0, and
        ' sent for the default tax setting.
        For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In m_TannitsuInfoData.C_ZaiTannitsuInfo.Rows
            If row.KariZeiritsuKbn = "9" OrElse row.KashiZeiritsuKbn = "9" Then
                shiwakeDs.Clear()
                Dim shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
                shiwakeRow = shiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                shiwakeRow.JimushoID = row.JimushoID
                shiwakeRow.NaibuID = row.NaibuID
                shiwakeRow.SerialNumber = row.SerialNumber
                shiwakeRow.KessanKbn = row.KessanKbn
                shiwakeRow.NDenpyoNumber = row.NDenpyoNumber
                shiwakeRow.DenpyoDate = row.DenpyoDate
                shiwakeRow.NNaibuTorihikiKbn = row.NNaibuTorihikiKbn
                shiwakeRow.NKariKamokuNaibuID = row.NKariKamokuNaibuID
                shiwakeRow.NKariHojoNaibuID = row.NKariHojoNaibuID
                shiwakeRow.NKashiKamokuNaibuID = row.NKashiKamokuNaibuID
                shiwakeRow.NKashiHojoNaibuID = row.NKashiHojoNaibuID
                shiwakeRow.NKariBumonNaibuID = row.NKariBumonNaibuID
                shiwakeRow.NKashiBumonNaibuID = row.NKashiBumonNaibuID
                shiwakeRow.NKariInputKbn = row.NKariInputKbn
                shiwakeRow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
                shiwakeRow.NKariKazeiKbn = row.NKariKazeiKbn
                shiwakeRow.NKariSeikyuKbn = row.NKariSeikyuKbn
                shiwakeRow.NKashiInputKbn = row.NKashiInputKbn
                shiwakeRow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
                shiwakeRow.NKashiKazeiKbn = row.NKashiKazeiKbn
                shiwakeRow.NKashiSeikyuKbn = row.NKashiSeikyuKbn
                shiwakeRow.NKingaku = row.NKingaku
                shiwakeRow.NTekiyo = row.NTekiyo
                shiwakeRow.NKakuninMarkNaibuID = row.NKakuninMarkNaibuID
                shiwakeRow.NKariHasseigaku = row.NKariHasseigaku
                shiwakeRow.NKariKariUkeShohizei = row.NKariKariUkeShohizei
                shiwakeRow.NKariKariBaraiShohizei = row.NKariKariBaraiShohizei
                shiwakeRow.NKashiHasseigaku = row.NKashiHasseigaku
                shiwakeRow.NKashiKariUkeShohizei = row.NKashiKariUkeShohizei
                shiwakeRow.NKashiKariBaraiShohizei = row.NKashiKariBaraiShohizei
                shiwakeRow.NTokureiName = row.NTokureiName
                shiwakeRow.NIsZeigakuOverWrite = row.NIsZeigakuOverWrite
                shiwakeRow.NIsZeigakuDenpyoOmit = row.NIsZeigakuDenpyoOmit
                shiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeRow)

                ' shohizeiOut holds the defaults for both sides, and isChange is reset for each
                ' entry.
                shohizeiOut = CallShohizeiKbnDefault(shiwakeDs)
                isChange = False

                ' Only a side that held "9" takes the default; a side with any other code keeps
                ' it.
                If (row.KariZeiritsuKbn = "9") Then
                    row.KariZeiritsuKbn = shohizeiOut.KariZeiritsuKbn
                    isChange = True
                End If

                If (row.KashiZeiritsuKbn = "9") Then
                    row.KashiZeiritsuKbn = shohizeiOut.KashiZeiritsuKbn
                    isChange = True
                End If

                ' When both sides end with non-zero codes that differ, both take the numerically
                ' larger one. For example, debit "3" and credit "4" both become "4".
                If row.KariZeiritsuKbn <> "0" AndAlso row.KashiZeiritsuKbn <> "0" AndAlso row.KariZeiritsuKbn <> row.KashiZeiritsuKbn Then
                    row.KariZeiritsuKbn = Math.Max(NullReplace.NInt(row.KariZeiritsuKbn), NullReplace.NInt(row.KashiZeiritsuKbn)).ToString
                    row.NKashiZeiritsuKbn = row.KariZeiritsuKbn
                    isChange = True
                End If

                If isChange Then
                    ' When a code changed, both display names are refreshed from the rate valid on
                    ' the entry's date. A returned rate code of "0" gives an empty name.
                    zeiritsu = gwShohizei.GetZeiritsu(Me.UserContext, Me.m_ShiwakeInputBaseDataHolder.Zeiritsu, Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, shiwakeRow.DenpyoDate, row.KariZeiritsuKbn)
                    If zeiritsu.ZeiritsuKbn = "0" Then
                        row.KariZeiritsuKbnName = ""
                    Else
                        row.KariZeiritsuKbnName = zeiritsu.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
                    End If
                    zeiritsu = gwShohizei.GetZeiritsu(Me.UserContext, Me.m_ShiwakeInputBaseDataHolder.Zeiritsu, Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, shiwakeRow.DenpyoDate, row.KashiZeiritsuKbn)
                    If zeiritsu.ZeiritsuKbn = "0" Then
                        row.KashiZeiritsuKbnName = ""
                    Else
                        row.KashiZeiritsuKbnName = zeiritsu.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
                    End If
                End If

            End If
        Next
        shiwakeDs.Dispose()
        gwShohizei = Nothing
    End Sub

    Private Function CallShohizeiKbnDefault(ByVal shiwakeDs As ZaiShiwakeDenpyoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' Packs the single entry in shiwakeDs with the masters from the holders and calls the
        ' DB-less default routine. Only the account, sub-account and department rows the entry
        ' refers to are passed, each looked up for the user's JimushoID and Komonsaki.NaibuID. A
        ' row not found is simply left out.
        Dim inData As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData
        inData.CShiwakeDs = shiwakeDs
        inData.KomonsakiInfoDs = m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo
        inData.KazeiKbnDs = m_KazeiKbnData
        inData.KazeiKbnSetteiDs = m_ShiwakeInputBaseDataHolder.KazeiKbnSettei
        inData.BasicInfoDs = BasicInfoData

        With shiwakeDs.M_ZaiShiwakeDenpyo(0)
            Dim kanjoDs As New ZaiKanjoKamokuData
            Dim kanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kanjoRow = Me.m_ShiwakeInputBaseDataHolder.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, .KariKamokuNaibuID)
            If Not kanjoRow Is Nothing Then
                kanjoDs.M_ZaiKanjoKamoku.ImportRow(kanjoRow)
            End If
            ' The credit-side row is added only when it differs from the debit side, so the same
            ' master row is never imported twice.
            If .KariKamokuNaibuID <> .KashiKamokuNaibuID Then
                kanjoRow = Me.m_ShiwakeInputBaseDataHolder.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, .KashiKamokuNaibuID)
                If Not kanjoRow Is Nothing Then
                    kanjoDs.M_ZaiKanjoKamoku.ImportRow(kanjoRow)
                End If
            End If

            Dim hojoDs As New ZaiHojoKamokuData
            Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
            hojoRow = Me.m_ShiwakeInputBaseDataHolder.HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, .KariKamokuNaibuID, .KariHojoNaibuID)
            If Not hojoRow Is Nothing Then
                hojoDs.M_ZaiHojoKamoku.ImportRow(hojoRow)
            End If
            ' The sub-account key has two parts, so the credit row is looked up when either the
            ' account or the sub-account differs.
            If .KariKamokuNaibuID <> .KashiKamokuNaibuID OrElse .KariHojoNaibuID <> .KashiHojoNaibuID Then
                hojoRow = Me.m_ShiwakeInputBaseDataHolder.HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, .KashiKamokuNaibuID, .KashiHojoNaibuID)
                If Not hojoRow Is Nothing Then
                    hojoDs.M_ZaiHojoKamoku.ImportRow(hojoRow)
                End If
            End If

            Dim bumonDs As New CmmZaiKomonsakiBumonInfoData
            Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
            bumonRow = Me.m_ShiwakeInputBaseDataHolder.KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, .KariBumonNaibuID)
            If Not bumonRow Is Nothing Then
                bumonDs.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonRow)
            End If
            If .KariBumonNaibuID <> .KashiBumonNaibuID Then
                bumonRow = Me.m_ShiwakeInputBaseDataHolder.KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, .KashiBumonNaibuID)
                If Not bumonRow Is Nothing Then
                    bumonDs.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonRow)
                End If
            End If

            Dim gw As New ZaiFwShohizeiKbnLogicGW
            ' The rate list here is built for the entry's own date, unlike the current-term list
            ' built in Load.
            Dim lst = gw.GetZeiritsuList(Me.UserContext, Me.m_ShiwakeInputBaseDataHolder.Zeiritsu, BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, .DenpyoDate)
            Dim gw2 As New ZaiFw2ShohizeiKbnLogicGW
            Return gw2.GetShiwakeShohizeiKbnDefaultDBLess2(Me.UserContext, inData, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, yosoShikibetsuShohizeiKbn, kanjoDs, hojoDs, bumonDs, m_ShiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo, lst)
        End With
    End Function

    ''' <summary>
    ''' 単一伝票一覧のソートを行う
    ''' 新しい単一伝票一覧は改めて作成される
    ''' </summary>
    Private Sub SortTannitsuData()
        ' Rebuilds the list in the order set by ShiwakeSortNumber in the first basic-info row by
        ' importing rows into a new data set. It then disposes the old set and stores the new one
        ' in m_TannitsuInfoData.
        Dim oldTanitsuInfo As CZaiTannitsuInfoData = CTannitsuInfoData
        Dim oldTannitsuDs As CZaiTannitsuInfoData.C_ZaiTannitsuInfoDataTable = CTannitsuInfoData.C_ZaiTannitsuInfo
        Dim sortValue As String = m_BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber


        Dim newTanitsuInfo As New CZaiTannitsuInfoData
        Dim newTanitsuInfoDs As CZaiTannitsuInfoData.C_ZaiTannitsuInfoDataTable = newTanitsuInfo.C_ZaiTannitsuInfo

        Dim rows As DataRow()
        '入力順
        Dim key As DataColumn() = newTanitsuInfoDs.PrimaryKey
        newTanitsuInfoDs.PrimaryKey = Nothing
        ' "0" orders by input order only. "1" takes the entries whose KessanKbn is not "2" by
        ' date, number and input order, then the "2" entries in the same order. "2" goes month by
        ' month as below. Any other value leaves the new table empty.
        If "0".Equals(sortValue) Then
            rows = oldTannitsuDs.Select("", "InputSortNumber ASC")
            For Each row As DataRow In rows
                newTanitsuInfoDs.ImportRow(row)
            Next
            '伝票№
        ElseIf "1".Equals(sortValue) Then
            '決算以外の伝票№順　⇒　決算伝票№順
            ' 決算区分でDataRow配列に分ける
            ' 決算以外
            rows = oldTannitsuDs.Select(String.Format("KessanKbn <> '{0}'", KessanTsukiKbnAriAND), "DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC")
            ' 決算以外
            For Each row As DataRow In rows
                newTanitsuInfoDs.ImportRow(row)
            Next

            ' 決算
            rows = oldTannitsuDs.Select(String.Format("KessanKbn = '{0}'", KessanTsukiKbnAriAND), "DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC")
            For Each row As DataRow In rows
                newTanitsuInfoDs.ImportRow(row)
            Next
        ElseIf "2".Equals(sortValue) Then
            ' 前期から当期から順で
            Dim zaiTsukisuData As CZaiTsukisuData = (New ZaiFwTsukisuCalcLogicGW).GetTsukiInfo(Me.UserContext, ZaiFwConst.InputKbn.Nyuryoku)

            ' Uses the months open for journal input, earlier term first (KiKbn DESC), then by
            ' month. Each ordinary month takes the non-"2" entries dated inside its range, and
            ' month 13 takes the "2" entries inside its range, each by number and input order.
            ' Entries outside every listed range are not copied.
            Dim TsukiRows As CZaiTsukisuData.C_ZaiTsukisuRow() = _
                DirectCast(zaiTsukisuData.C_ZaiTsukisu.Select("ShiwakeInputUmu = True", "KiKbn DESC, Tsukisu ASC"), CZaiTsukisuData.C_ZaiTsukisuRow())

            For i As Integer = 0 To TsukiRows.Length - 1
                If Not TsukiRows(i).Tsukisu = KessanTsuki Then
                    rows = oldTannitsuDs.Select(String.Format("KessanKbn <> '{0}' And '{1}' <= DenpyoDate AND DenpyoDate <= '{2}'", _
                                                                                KessanTsukiKbnAriAND, _
                                                                                TsukiRows(i).KikanFrom.ToString("yyyy/MM/dd"), _
                                                                                TsukiRows(i).KikanTo.ToString("yyyy/MM/dd")), _
                                                "DenpyoNumber ASC, InputSortNumber ASC")
                Else
                    rows = oldTannitsuDs.Select(String.Format("KessanKbn = '{0}' And '{1}' <= DenpyoDate AND DenpyoDate <= '{2}'", _
                                                                                                KessanTsukiKbnAriAND, _
                                                                                                TsukiRows(i).KikanFrom.ToString("yyyy/MM/dd"), _
                                                                                                TsukiRows(i).KikanTo.ToString("yyyy/MM/dd")), _
                                                                "DenpyoNumber ASC, InputSortNumber ASC")
                End If
                For Each row As DataRow In rows
                    newTanitsuInfoDs.ImportRow(row)
                Next
            Next
        End If
        newTanitsuInfoDs.PrimaryKey = key

        ' The old set is disposed only after every row has been imported from it.
        newTanitsuInfo.CaseSensitive = True
        '終了処理
        oldTanitsuInfo.Dispose()
        m_TannitsuInfoData = newTanitsuInfo
    End Sub
#End Region

    'データグリッドの各オブジェクトのカラー設定
    Private Sub SetSelectedColor(ByVal mrowIndex As Integer)

        ' Paints grid row mrowIndex. The whole record takes HighlightColor when ticked and white
        ' otherwise.
        Dim isSelected As Boolean = CBool(dgdShiwakeDenpyo(mrowIndex, ShiwakeColumn.SelectCheck, 0).Value)

        Dim bgColor As System.Drawing.Color
        If (isSelected) Then
            bgColor = dgdShiwakeDenpyo.HighlightColor
        Else
            bgColor = System.Drawing.Color.White

        End If
        dgdShiwakeDenpyo.GetMRow(mrowIndex).BackColor = bgColor

        'データ取得
        _SeikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, ds.C_ZaiTannitsuInfo.Item(mrowIndex).DenpyoDate, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

        ' _SeikyuKbnData has just been reloaded for this row's date and the UseKeikasochiOutSide
        ' and UseKeikasochiKimatsu flags, so GetSeikyuKbnData below answers for this date.
        Dim seikyuKbnData As ZaiFwSeikyuKbnData

        '借方請求区分
        seikyuKbnData = GetSeikyuKbnData(ds.C_ZaiTannitsuInfo.Item(mrowIndex).KariSeikyuKbn)

        ' Each billing-class cell starts from the row colour. ControlKbn "1", "2" or "3" replaces
        ' it with one of three fixed colours; any other value, or a code missing from the list,
        ' keeps the row colour.
        Dim cellBgColor As System.Drawing.Color = bgColor
        If seikyuKbnData IsNot Nothing Then
            Select Case seikyuKbnData.ControlKbn
                Case "1"
                    cellBgColor = System.Drawing.Color.FromArgb(CType(Byte.MaxValue, Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))

                Case "2"
                    cellBgColor = System.Drawing.Color.FromArgb(CType(Byte.MaxValue, Integer), CType(CType(144, Byte), Integer), CType(CType(0, Byte), Integer))

                Case "3"
                    cellBgColor = System.Drawing.Color.FromArgb(CType(Byte.MaxValue, Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))

            End Select
        End If

        dgdShiwakeDenpyo.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(mrowIndex, ShiwakeColumn.KariSeikyuKbn, 2), cellBgColor)

        '貸方請求区分
        seikyuKbnData = GetSeikyuKbnData(ds.C_ZaiTannitsuInfo.Item(mrowIndex).KashiSeikyuKbn)

        cellBgColor = bgColor
        If seikyuKbnData IsNot Nothing Then
            Select Case seikyuKbnData.ControlKbn
                Case "1"
                    cellBgColor = System.Drawing.Color.FromArgb(CType(Byte.MaxValue, Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))

                Case "2"
                    cellBgColor = System.Drawing.Color.FromArgb(CType(Byte.MaxValue, Integer), CType(CType(144, Byte), Integer), CType(CType(0, Byte), Integer))

                Case "3"
                    cellBgColor = System.Drawing.Color.FromArgb(CType(Byte.MaxValue, Integer), CType(CType(155, Byte), Integer), CType(CType(155, Byte), Integer))

            End Select
        End If

        dgdShiwakeDenpyo.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(mrowIndex, ShiwakeColumn.KashiSeikyuKbn, 2), cellBgColor)

        dgdShiwakeDenpyo.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' Returns True when every row from row onwards has a disabled check box. With isFowerd True it
    ''' walks towards row 0, otherwise towards BottomRight.MRow. If row is already past that end,
    ''' the loop runs no times and the result is True. For example, from row 3 with BottomRight 5 it
    ''' checks rows 3, 4 and 5.
    ''' </summary>
    Private Function CheckDisableRow(ByVal row As Integer, Optional ByVal isFowerd As Boolean = True) As Boolean
        Dim startRow As Integer = row
        Dim maxRow As Integer
        If isFowerd = False Then
            maxRow = dgdShiwakeDenpyo.BottomRight.MRow
        Else
            maxRow = 0
        End If

        For i As Integer = startRow To maxRow Step If(isFowerd, -1, 1)
            If dgdShiwakeDenpyo.Item(i, 0, 0).Enabled = True Then
                Return False
            End If
        Next
        Return True
    End Function
End Class
