' Part of a form that lets the user register an entry into one of three targets, Renso, Key or
' Code, each with its own panel of text, reading and tax controls. Load casts the owner to the
' journal-entry form and reads customer, basic and account data through it. It fetches the input
' result data from the service gateway and fills all three panels from the Friend properties the
' caller sets beforehand. It then checks the radio button chosen by TekiyoEntrySaki. The shared
' CheckedChanged handler carries entered values between panels through the common* fields: the
' button losing its check saves its panel, and the button gaining it restores them. FormClosed
' drops the fetched data and the owner reference, so the wrapper properties that reach into them
' only work between Load and close.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwTekiyoInput
    Inherits FormBase

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要入力結果データ</summary>
    ''' <value></value>
    ''' <returns>摘要入力結果データ</returns>
    ''' <remarks>摘要入力結果データのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Private Property TekiyoInputResultData() As ZaiSwTekiyoInputResultData
        Get
            ' Backing field assigned in Load from the gateway and set to Nothing in FormClosed;
            ' the Renso, Key, KeyMeisai and Code properties below all read through it.
            Return m_TekiyoInputResultData
        End Get
        Set(ByVal value As ZaiSwTekiyoInputResultData)
            m_TekiyoInputResultData = value
        End Set
    End Property

    Private ReadOnly Property KomonsakiInfoData As CmmKomonsakiInfoData
        Get
            ' Read live from the owner form cached in shiwakeForm by Load, never copied here; once
            ' FormClosed sets shiwakeForm to Nothing, reading this throws NullReferenceException.
            Return shiwakeForm.KomonsakiInfoData
        End Get
    End Property
    Private ReadOnly Property KomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
        Get
            ' Like KomonsakiInfoData, taken from the owner form on every read, so it reflects
            ' whatever the owner holds at that moment.
            Return shiwakeForm.KomonsakiEarlyShohizeiInfo
        End Get
    End Property

    Private ReadOnly Property BasicInfoData As ZaiBasicInfoData
        Get
            ' Load reads row 0 of m_ZaiBasicInfo for MenzeiShohizeiCalcKbn in each panel, so the
            ' owner must supply at least one row.
            Return shiwakeForm.BasicInfoData
        End Get
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要連想データ</summary>
    ''' <value></value>
    ''' <returns>摘要連想データ</returns>
    ''' <remarks>摘要連想データのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Private Property TekiyoRensoData() As ZaiTekiyoRensoData
        Get
            ' Get and Set go straight to the ZaiTekiyoRenso member of the result data, so
            ' assigning here replaces the object held inside m_TekiyoInputResultData rather than a
            ' separate field.
            Return m_TekiyoInputResultData.ZaiTekiyoRenso
        End Get
        Set(ByVal value As ZaiTekiyoRensoData)
            m_TekiyoInputResultData.ZaiTekiyoRenso = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要キーデータ</summary>
    ''' <value></value>
    ''' <returns>摘要キーデータ</returns>
    ''' <remarks>摘要キーデータのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Private Property TekiyoKeyData() As ZaiTekiyoKeyData
        Get
            ' Pass-through to the ZaiTekiyoKey member of the result data; fails with
            ' NullReferenceException before Load or after close.
            Return m_TekiyoInputResultData.ZaiTekiyoKey
        End Get
        Set(ByVal value As ZaiTekiyoKeyData)
            m_TekiyoInputResultData.ZaiTekiyoKey = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要キー明細データ</summary>
    ''' <value></value>
    ''' <returns>摘要キー明細データ</returns>
    ''' <remarks>摘要キー明細データのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Private Property TekiyoKeyMeisaiData() As ZaiTekiyoKeyMeisaiData
        Get
            ' Load scans this member's M_ZaiTekiyoKeyMeisai table for the tax-rate categories
            ' offered in the rate combos.
            Return m_TekiyoInputResultData.ZaiTekiyoKeyMeisai
        End Get
        Set(ByVal value As ZaiTekiyoKeyMeisaiData)
            m_TekiyoInputResultData.ZaiTekiyoKeyMeisai = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要コードデータ</summary>
    ''' <value></value>
    ''' <returns>摘要コードデータ</returns>
    ''' <remarks>摘要コードデータのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Private Property TekiyoCodeData() As ZaiTekiyoCodeData
        Get
            ' Load scans this member's M_ZaiTekiyoCode table for the same tax-rate categories as
            ' the Renso and key detail tables.
            Return m_TekiyoInputResultData.ZaiTekiyoCode
        End Get
        Set(ByVal value As ZaiTekiyoCodeData)
            m_TekiyoInputResultData.ZaiTekiyoCode = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要コードガイドデータ</summary>
    ''' <value></value>
    ''' <returns>摘要コードガイドデータ</returns>
    ''' <remarks>摘要コードガイドデータのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Private Property TekiyoCodeGuideData() As DataSet
        Get
            ' Stored separately from the result data and also set to Nothing in FormClosed.
            Return m_TekiyoCodeGuideData
        End Get
        Set(ByVal value As DataSet)
            m_TekiyoCodeGuideData = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     呼び出し元ウィンドウ区分：起動方法</summary>
    ''' <value></value>
    ''' <returns>呼び出し元ウィンドウ区分</returns>
    ''' <remarks>呼び出し元ウィンドウ区分のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property InputWindowKbn() As Integer
        Get
            ' Set by the caller before the form is shown; Load tests only for the value 1, which
            ' disables the Renso account selector together with its panel.
            Return m_InputWindowKbn
        End Get
        Set(ByVal value As Integer)
            m_InputWindowKbn = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要登録先</summary>
    ''' <value></value>
    ''' <returns>摘要登録先</returns>
    ''' <remarks>摘要登録先のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property TekiyoEntrySaki() As Integer
        Get
            ' Read once at the end of Load: 0, 1 and 2 check optTekiyoEntrySaki0, 1 and 2, and any
            ' other value leaves optTekiyoEntrySaki2 checked from the Code panel initialisation.
            Return m_TekiyoEntrySaki
        End Get
        Set(ByVal value As Integer)
            m_TekiyoEntrySaki = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     科目内部ID１</summary>
    ''' <value></value>
    ''' <returns>科目内部ID１</returns>
    ''' <remarks>科目内部ID１のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property KamokuNaibuID1() As Integer
        Get
            ' Load looks up KariKamokuRow in the owner's account table with this ID plus the
            ' user's JimushoID and the customer's NaibuID.
            Return m_KamokuNaibuID1
        End Get
        Set(ByVal value As Integer)
            m_KamokuNaibuID1 = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     科目内部ID２</summary>
    ''' <value></value>
    ''' <returns>科目内部ID２</returns>
    ''' <remarks>科目内部ID２のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property KamokuNaibuID2() As Integer
        Get
            ' Used the same way to look up KashiKamokuRow.
            Return m_KamokuNaibuID2
        End Get
        Set(ByVal value As Integer)
            m_KamokuNaibuID2 = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要キー名</summary>
    ''' <value></value>
    ''' <returns>摘要キー名</returns>
    ''' <remarks>摘要キー名のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property KeyTekiyoKey() As String
        Get
            ' Copied into txtTekiyoKey only; the Renso and Code panels do not read it.
            Return m_KeyTekiyoKey
        End Get
        Set(ByVal value As String)
            m_KeyTekiyoKey = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要名称</summary>
    ''' <value></value>
    ''' <returns>摘要名称</returns>
    ''' <remarks>摘要名称のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property Tekiyo() As String
        Get
            ' Load keeps only the first element StringDivide returns for widths 1 and 36 in each
            ' panel, and removes CRLF beforehand only for the Renso panel; the caller must set it,
            ' because calling Replace on Nothing throws.
            Return m_Tekiyo
        End Get
        Set(ByVal value As String)
            m_Tekiyo = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     摘要名称フリガナ</summary>
    ''' <value></value>
    ''' <returns>摘要名称フリガナ</returns>
    ''' <remarks>摘要名称フリガナのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property Furigana() As String
        Get
            ' Copied unchanged into the reading box of all three panels.
            Return m_Furigana
        End Get
        Set(ByVal value As String)
            m_Furigana = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     仮受消費税額用内部ID</summary>
    ''' <value></value>
    ''' <returns>仮受消費税額用内部ID</returns>
    ''' <remarks>仮受消費税額用内部IDのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property KariukeShohizeiNaibuID() As Integer
        Get
            Return m_KariukeShohizeiNaibuID
        End Get
        Set(ByVal value As Integer)
            m_KariukeShohizeiNaibuID = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     仮払消費税額用内部ID</summary>
    ''' <value></value>
    ''' <returns>仮払消費税額用内部ID</returns>
    ''' <remarks>仮払消費税額用内部IDのプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Friend Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return m_KaribaraiShohizeiNaibuID
        End Get
        Set(ByVal value As Integer)
            m_KaribaraiShohizeiNaibuID = value
        End Set
    End Property

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     更新対象識別子</summary>
    ''' <value></value>
    ''' <returns>摘要区分</returns>
    ''' <remarks>摘要区分のプロパティです。</remarks>
    '''--------------------------------------------------------------------------------
    Public Property UpdatetekiyoType As TekiyoKbn

#Region " フォームイベント "

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     ロード時の処理</summary>
    ''' <param name="sender">処理中のオブジェクト</param>
    ''' <param name="e">イベント発生元を格納している変数</param>
    ''' <remarks>ロード時の処理を実装します。</remarks>
    '''--------------------------------------------------------------------------------
    Private Sub frmZaiSwTekiyoInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure during setup is reported and the form is closed through CloseMe instead of
        ' staying open half-filled.
        Try
            ' The form must be shown with a frmZaiSwShiwakeInputBase as Owner; otherwise this cast
            ' throws, and the customer, basic-info and account properties all depend on this
            ' reference.
            shiwakeForm = CType(Me.Owner, frmZaiSwShiwakeInputBase)

            ' ビジネスロジックのインスタンス化
            Dim bl As ServiceGateway.ZaiSwTekiyoInputBusinessLogicGW = New ServiceGateway.ZaiSwTekiyoInputBusinessLogicGW()
            ' データの取得
            TekiyoInputResultData = bl.GetData(UserContext)
            ' 請求区分マスタデータ
            Me.m_seikyuKbnMasterData = (New Zai.Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW()).GetSeikyuKbnGenpon(UserContext)


            ' Date computed for KiKbn.Toki and handed to each of the three ZeiRitsuKbn combos as
            ' ValidDate.
            Dim currentDt As Date = Fw.UI.ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, Fw.Data.ZaiFwConst.KiKbn.Toki)

            '税率プルダウン設定
            ' コンボボックスの設定
            Me.SetCmbTokurei()


            '効力のある課税コードコンボで選択できない税率区分を取得
            Dim fktNotExitsZeiritsuKbnList As New List(Of String)

            ' The three loops gather every distinct ZeiRituKbn value from the Renso, key detail
            ' and Code tables into one list. ToTable(True, ...) removes repeats within a table and
            ' Contains removes repeats across tables, so Renso holding 1 and 2 and Code holding 2
            ' and 3 yields 1, 2, 3.
            Dim dv As DataView = New DataView(Me.TekiyoRensoData.M_ZaiTekiyoRenso)
            Dim zeiritsuRenso As String = Nothing

            ' フォームに表示する税率リストに摘要連想に設定されているが、現在の税率区分では存在しない区分を追加
            For Each row As DataRow In dv.ToTable(True, "ZeiRituKbn").Rows
                ' Converted with NullReplace.NStr because the list holds Strings and is compared
                ' by string value.
                zeiritsuRenso = NullReplace.NStr(row("ZeiRituKbn"))

                If Not fktNotExitsZeiritsuKbnList.Contains(zeiritsuRenso) Then
                    fktNotExitsZeiritsuKbnList.Add(zeiritsuRenso) '仕様変更
                End If
            Next

            ' The key detail rows are appended to the same list.
            dv = New DataView(Me.TekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai)
            Dim zeiritsuKey As String = Nothing
            For Each row As DataRow In dv.ToTable(True, "ZeiRituKbn").Rows
                zeiritsuKey = NullReplace.NStr(row("ZeiRituKbn"))

                If Not fktNotExitsZeiritsuKbnList.Contains(zeiritsuKey) Then
                    fktNotExitsZeiritsuKbnList.Add(zeiritsuKey) '仕様変更
                End If
            Next

            ' The Code rows are appended last; the finished list then goes to all three
            ' rate-category combos.
            dv = New DataView(Me.TekiyoCodeData.M_ZaiTekiyoCode)
            Dim zeiritsuKbn As String = Nothing
            For Each row As DataRow In dv.ToTable(True, "ZeiRituKbn").Rows
                zeiritsuKbn = NullReplace.NStr(row("ZeiRituKbn"))

                If Not fktNotExitsZeiritsuKbnList.Contains(zeiritsuKbn) Then
                    fktNotExitsZeiritsuKbnList.Add(zeiritsuKbn) '仕様変更
                End If
            Next

            If Me.InputWindowKbn = 1 Then
                ' Only the Renso panel has an account selector to lock; the Key and Code panels
                ' are unaffected by InputWindowKbn.
                Me.uclTekiyoRensoEntryKamoku.Enabled = False
                Me.pnlTekiyoRensoEntryKamoku.Enabled = False
            End If

            ' 借方勘定科目行の取得
            Me.KariKamokuRow = shiwakeForm.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Me.KamokuNaibuID1)

            ' 貸方勘定科目行の取得
            Me.KashiKamokuRow = shiwakeForm.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Me.KamokuNaibuID2)

            ' 摘要
            Me.txtTekiyoRensoTekiyo.Text = StringDivide(Me.Tekiyo.Replace(vbCrLf, String.Empty), 1, 36)(0) ' DTEKNO-3082 復活
            ' フリガナ
            Me.txtTekiyoRensoFurigana.Text = Me.Furigana

            '課税区分の初期値設定
            Me.uclTekiyoRensoKazeiKbn.KazeiType = Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).KazeiKbn
            ' KazeiType and JigyoBunnruiType come from row 0 of the customer info, so that table
            ' must hold at least one row.
            Me.uclTekiyoRensoKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' The same list instance is shared by the Renso, Key and Code rate-category combos, so
            ' changing it in one place affects all three.
            Me.uclTekiyoRensoZeiRitsuKbn.ForcedUseZeiritsuKbn = fktNotExitsZeiritsuKbnList
            Me.uclTekiyoRensoZeiRitsuKbn.ValidDate = currentDt

            ' 摘要入力結果データ直挿し分は非活性
            If Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).KazeiKbn = "0" AndAlso Me.BasicInfoData.m_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
                ' Reached when the customer's KazeiKbn is "0" and MenzeiShohizeiCalcKbn is False;
                ' the whole tax group is disabled, and the blank-category test below is skipped.
                Me.gpbTekiyoRensoShohizeiKbn.Enabled = False
            ElseIf Me.uclTekiyoRensoKazeiKbn.DBValue Is DBNull.Value Then
                ' Reached when the tax-category combo holds DBNull; in the Renso panel the billing
                ' controls are disabled as well, which the Key and Code panels do not do.
                Me.uclTekiyoRensoInput.Enabled = False
                Me.uclTekiyoRensoInputKbn.Enabled = False
                Me.uclTekiyoRensoZeiRitsu.Enabled = False
                Me.uclTekiyoRensoZeiRitsuKbn.Enabled = False
                Me.uclTekiyoRensoSeikyu.Enabled = False
                Me.uclTekiyoRensoSeikyuKbn.Enabled = False
            End If
            ' コンボボックスの値が直挿し（NULL）の場合は制御を解除する


            ' 摘要キー初期設定
            Me.optTekiyoEntrySaki1.Checked = True
            ' 摘要キー名への設定値
            Me.txtTekiyoKey.Text = Me.KeyTekiyoKey
            ' 摘要
            Me.txtTekiyoKeyTekiyo.Text = StringDivide(Me.Tekiyo, 1, 36)(0)
            ' フリガナ
            Me.txtTekiyoKeyFurigana.Text = Me.Furigana
            ' 課税区分の初期値設定
            Me.uclTekiyoKeyKazeiKbn.KazeiType = Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).KazeiKbn
            ' Same initial setup as the Renso panel, applied to the Key panel's tax controls.
            Me.uclTekiyoKeyKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).JigyobunruiKbn
            Me.uclTekiyoKeyZeiRitsuKbn.ForcedUseZeiritsuKbn = fktNotExitsZeiritsuKbnList
            Me.uclTekiyoKeyZeiRitsuKbn.ValidDate = currentDt

            ' 摘要入力結果データ直挿し分は非活性
            If Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).KazeiKbn = "0" AndAlso Me.BasicInfoData.m_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
                ' Same condition as the Renso panel, applied to the Key panel's group.
                Me.gpbTekiyoKeyShohizeiKbn.Enabled = False
            ElseIf Me.uclTekiyoKeyKazeiKbn.DBValue Is DBNull.Value Then
                ' For a blank category the Key panel disables only the input, input-category, rate
                ' and rate-category controls; its billing combo stays enabled.
                Me.uclTekiyoKeyInput.Enabled = False
                Me.uclTekiyoKeyInputKbn.Enabled = False
                Me.uclTekiyoKeyZeiRitsu.Enabled = False
                Me.uclTekiyoKeyZeiRitsuKbn.Enabled = False
            End If

            ' 摘要コード初期設定
            Me.optTekiyoEntrySaki2.Checked = True

            ' 摘要連想摘要コードガイド名への設定値
            Dim tekiyoCodeID As String = InitTekiyoCodeGuide()
            ' InitTekiyoCodeGuide supplies the ID shown in txtCodeTekiyoID before the Code panel's
            ' text fields are filled.
            Me.txtCodeTekiyoID.Text = tekiyoCodeID
            ' 摘要
            Me.txtTekiyoCodeTekiyo.Text = StringDivide(Me.Tekiyo, 1, 36)(0)
            ' フリガナ
            Me.txtTekiyoCodeFurigana.Text = Me.Furigana
            '課税区分の初期値設定
            Me.uclTekiyoCodeKazeiKbn.KazeiType = Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).KazeiKbn
            ' Same initial setup again, for the Code panel's tax controls.
            Me.uclTekiyoCodeKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).JigyobunruiKbn
            Me.uclTekiyoCodeZeiRitsuKbn.ForcedUseZeiritsuKbn = fktNotExitsZeiritsuKbnList
            Me.uclTekiyoCodeZeiRitsuKbn.ValidDate = currentDt

            ' 摘要入力結果データ直挿し分は非活性
            If Me.KomonsakiInfoData.m_CmmKomonsakiInfo(0).KazeiKbn = "0" AndAlso Me.BasicInfoData.m_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
                ' Same condition as the other panels, applied to the Code panel's group.
                Me.gpbTekiyoCodeShohizeiKbn.Enabled = False
            ElseIf Me.uclTekiyoCodeKazeiKbn.DBValue Is DBNull.Value Then
                ' As in the Key panel, billing controls are left enabled here.
                Me.uclTekiyoCodeInput.Enabled = False
                Me.uclTekiyoCodeInputKbn.Enabled = False
                Me.uclTekiyoCodeZeiRitsu.Enabled = False
                Me.uclTekiyoCodeZeiRitsuKbn.Enabled = False
            End If

            ' Each Checked assignment runs optTekiyoEntrySaki_CheckedChanged, which switches the
            ' visible panel and copies the common* fields. The earlier assignments to
            ' optTekiyoEntrySaki1 and 2 also went through it before their panels' fields were set
            ' explicitly. This final choice decides which panel the user sees first.
            Select Case Me.TekiyoEntrySaki
                Case 0
                    Me.optTekiyoEntrySaki0.Checked = True
                Case 1
                    Me.optTekiyoEntrySaki1.Checked = True
                Case 2
                    Me.optTekiyoEntrySaki2.Checked = True
            End Select

            ' キーイベントの補足を行うために必要
            Me.KeyPreview = True

            ' Ctrl + Space はTwinBridgeで使用するコマンドであり、
            ' TextBoxにフォーカスがある状態でCtrl + Space が入力されると
            ' IMEイベントが発生するためそれを防ぐ
            rensoTekiyoFurigana.SetCausesImeEvent(txtTekiyoRensoTekiyo, True)
            ' The Key and Code panels get the same IME event handling as the Renso box.
            keyTekiyoFurigana.SetCausesImeEvent(txtTekiyoKeyTekiyo, True)
            codeTekiyoFurigana.SetCausesImeEvent(txtTekiyoCodeTekiyo, True)

            ' IMEモードを設定
            Me.rensoTekiyoFurigana.SetImeSentenceMode(txtTekiyoRensoTekiyo, CType(3, GrapeCity.Win.Input.ImeSentenceMode))
            ' Each panel's text box gets the same sentence mode, passed as an integer cast to
            ' ImeSentenceMode.
            Me.keyTekiyoFurigana.SetImeSentenceMode(txtTekiyoKeyTekiyo, CType(3, GrapeCity.Win.Input.ImeSentenceMode))
            Me.codeTekiyoFurigana.SetImeSentenceMode(txtTekiyoCodeTekiyo, CType(3, GrapeCity.Win.Input.ImeSentenceMode))

        Catch ex As Exception
            ' Load errors are shown without being rethrown, and the form then closes itself.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()
        End Try

    End Sub

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームクローズ時の処理</summary>
    ''' <param name="sender">処理中のオブジェクト</param>
    ''' <param name="e">イベント発生元を格納している変数</param>
    ''' <remarks>フォームクローズ時の処理を実装します。</remarks>
    '''--------------------------------------------------------------------------------
    Private Sub frmZaiSwTekiyoInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The empty Catch swallows any exception here, so releasing references cannot stop the
        ' close.
        Try

            ' After this, TekiyoRensoData, TekiyoKeyData, TekiyoKeyMeisaiData and TekiyoCodeData
            ' throw if they are read.
            Me.m_TekiyoInputResultData = Nothing
            Me.m_TekiyoCodeGuideData = Nothing

            '請求区分マスタ情報解放
            Me.m_seikyuKbnMasterData = Nothing

            ' Both account rows looked up in Load are released along with the other data.
            Me.KariKamokuRow = Nothing
            Me.KashiKamokuRow = Nothing
            ' Dropping the owner makes KomonsakiInfoData, KomonsakiEarlyShohizeiInfoData and
            ' BasicInfoData unusable after close.
            Me.shiwakeForm = Nothing

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " 摘要連想 "
    '''--------------------------------------------------------------------------------
    ''' <summary>
    ''' 摘要登録先が「連想キー別」にチェックを付け直した時の処理</summary>
    ''' <param name="sender">処理中のオブジェクト</param>
    ''' <param name="e">イベント発生元を格納している変数</param>
    ''' <remarks>「連想キー別」オプションボタンのチェックが外れたと同時に戻す</remarks>
    '''--------------------------------------------------------------------------------
    Private Sub optTekiyoEntrySaki_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                  Handles optTekiyoEntrySaki0.CheckedChanged, _
                                                          optTekiyoEntrySaki1.CheckedChanged, _
                                                          optTekiyoEntrySaki2.CheckedChanged
        ' One handler serves all three buttons and runs for both sides of a switch. For the button
        ' losing its check it saves that panel into the common* fields; for the button gaining it,
        ' it shows only that panel and loads those fields into it. Values reach the new panel only
        ' if the unchecking event arrives before the checking one.
        Try
            ' Buttons are told apart by Name rather than by reference, so each button needs a
            ' distinct Name.
            Dim bt As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

            If bt.Checked = False Then

                '------------------------------------------------------------------
                '摘要連想
                '------------------------------------------------------------------
                If Me.optTekiyoEntrySaki0.Name.Equals(bt.Name) Then
                    ' Saves the outgoing Renso panel's text and reading so the incoming panel
                    ' shows the same input.
                    Me.commonTekiyo = Me.txtTekiyoRensoTekiyo.Text
                    Me.commonFrigana = Me.txtTekiyoRensoFurigana.Text

                    '軽減税率対応：CRedmine#16047
                    Me.commonKazeiKbn = Me.uclTekiyoRensoKazeiKbn.DBValue
                    ' A blank input category is saved as DBNull.Value; otherwise the ID is kept as
                    ' a String so the restore step can search for it with FindObject.
                    If Me.uclTekiyoRensoInputKbn.DBValue Is DBNull.Value Then
                        Me.commonInputKbn = DBNull.Value
                    Else
                        Me.commonInputKbn = CStr(Me.uclTekiyoRensoInputKbn.GetInputKbnID)
                    End If

                    If Me.uclTekiyoRensoZeiRitsuKbn.DBValue Is DBNull.Value Then
                        Me.commonZeiritsuKbn = DBNull.Value
                    Else
                        ' The rate category is saved from the selected item's Value, not from
                        ' DBValue, and is guarded separately for blank.
                        Me.commonZeiritsuKbn = CStr(Me.uclTekiyoRensoZeiRitsuKbn.SelectedItem.Value)
                    End If

                    If Me.uclTekiyoRensoSeikyuKbn.DBValue Is DBNull.Value Then
                        Me.commonSeikyuKbn = DBNull.Value
                    Else
                        ' The billing category comes from GetSeikyuKbn, or DBNull when the combo
                        ' is blank.
                        Me.commonSeikyuKbn = Me.uclTekiyoRensoSeikyuKbn.GetSeikyuKbn
                    End If
                    ' Tokurei is copied as the raw DBValue, DBNull included, with no conversion.
                    Me.commonTokurei = Me.cmbRensoTokurei.DBValue

                    '------------------------------------------------------------------
                    '摘要キー
                    '------------------------------------------------------------------
                ElseIf Me.optTekiyoEntrySaki1.Name.Equals(bt.Name) Then
                    ' Same capture from the outgoing Key panel.
                    Me.commonTekiyo = Me.txtTekiyoKeyTekiyo.Text
                    Me.commonFrigana = Me.txtTekiyoKeyFurigana.Text

                    '軽減税率対応：CRedmine#16047
                    Me.commonKazeiKbn = Me.uclTekiyoKeyKazeiKbn.DBValue
                    If Me.uclTekiyoKeyInputKbn.DBValue Is DBNull.Value Then
                        Me.commonInputKbn = DBNull.Value
                    Else
                        Me.commonInputKbn = CStr(Me.uclTekiyoKeyInputKbn.GetInputKbnID)
                    End If

                    If Me.uclTekiyoKeyZeiRitsuKbn.DBValue Is DBNull.Value Then
                        Me.commonZeiritsuKbn = DBNull.Value
                    Else
                        Me.commonZeiritsuKbn = CStr(Me.uclTekiyoKeyZeiRitsuKbn.SelectedItem.Value)
                    End If

                    If Me.uclTekiyoKeySeikyuKbn.DBValue Is DBNull.Value Then
                        Me.commonSeikyuKbn = DBNull.Value
                    Else
                        Me.commonSeikyuKbn = Me.uclTekiyoKeySeikyuKbn.GetSeikyuKbn
                    End If
                    ' Key panel's Tokurei combo, copied raw like the Renso one.
                    Me.commonTokurei = Me.cmbKeyTokurei.DBValue


                    '------------------------------------------------------------------
                    '摘要コード
                    '------------------------------------------------------------------
                ElseIf Me.optTekiyoEntrySaki2.Name.Equals(bt.Name) Then
                    ' Same capture from the outgoing Code panel.
                    Me.commonTekiyo = Me.txtTekiyoCodeTekiyo.Text
                    Me.commonFrigana = Me.txtTekiyoCodeFurigana.Text

                    '軽減税率対応：CRedmine#16047
                    Me.commonKazeiKbn = Me.uclTekiyoCodeKazeiKbn.DBValue
                    If Me.uclTekiyoCodeInputKbn.DBValue Is DBNull.Value Then
                        Me.commonInputKbn = DBNull.Value
                    Else
                        Me.commonInputKbn = CStr(Me.uclTekiyoCodeInputKbn.GetInputKbnID)
                    End If

                    If Me.uclTekiyoCodeZeiRitsuKbn.DBValue Is DBNull.Value Then
                        Me.commonZeiritsuKbn = DBNull.Value
                    Else
                        Me.commonZeiritsuKbn = CStr(Me.uclTekiyoCodeZeiRitsuKbn.SelectedItem.Value)
                    End If

                    If Me.uclTekiyoCodeSeikyuKbn.DBValue Is DBNull.Value Then
                        Me.commonSeikyuKbn = DBNull.Value
                    Else
                        Me.commonSeikyuKbn = Me.uclTekiyoCodeSeikyuKbn.GetSeikyuKbn
                    End If
                    Me.commonTokurei = Me.cmbCodeTokurei.DBValue
                End If
            Else
                ' A button with an empty Name is skipped, since the name comparisons below are the
                ' only way a panel is chosen.
                If Not bt.Name.Equals(String.Empty) Then
                    '------------------------------------------------------------------
                    '摘要連想
                    '------------------------------------------------------------------
                    If Me.optTekiyoEntrySaki0.Name.Equals(bt.Name) Then
                        ' Exactly one of the three panels is left visible.
                        Me.pnlTekiyoRenso.Visible = True
                        Me.pnlTekiyoKey.Visible = False
                        Me.pnlTekiyoCode.Visible = False

                        Me.txtTekiyoRensoTekiyo.Text = Me.commonTekiyo
                        Me.txtTekiyoRensoFurigana.Text = Me.commonFrigana
                        '軽減税率対応：CRedmine#16047
                        Me.uclTekiyoRensoKazeiKbn.DBValue = Me.commonKazeiKbn
                        ' Called after the tax category is restored and before the input, rate and
                        ' billing selections, so those restored selections are applied after
                        ' whatever this call sets.
                        Call Me.SetKazeiKbnBetsuShohizeiKbnDefault()
                        ' FindObject searches the saved ID, and the index it returns becomes the
                        ' selection; the input category is searched even when the saved value is
                        ' DBNull.
                        Me.uclTekiyoRensoInputKbn.SelectedIndex = Me.uclTekiyoRensoInputKbn.FindObject(Me.commonInputKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        '20190927 請求区分を税率で検索 start
                        If Me.commonZeiritsuKbn Is DBNull.Value Then
                            ' A blank saved rate category is written as DBNull directly instead of
                            ' being searched for.
                            Me.uclTekiyoRensoZeiRitsuKbn.DBValue = DBNull.Value
                        Else
                            Me.uclTekiyoRensoZeiRitsuKbn.SelectedIndex = Me.uclTekiyoRensoZeiRitsuKbn.FindObject(Me.commonZeiritsuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        End If
                        ' The billing category is searched with the saved value just as the input
                        ' category is.
                        Me.uclTekiyoRensoSeikyuKbn.SelectedIndex = Me.uclTekiyoRensoSeikyuKbn.FindObject(Me.commonSeikyuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        '20190927 請求区分を税率で検索 end
                        Me.cmbRensoTokurei.DBValue = Me.commonTokurei
                        '------------------------------------------------------------------
                        '摘要キー
                        '------------------------------------------------------------------
                    ElseIf Me.optTekiyoEntrySaki1.Name.Equals(bt.Name) Then
                        ' Same restore sequence into the Key panel.
                        Me.pnlTekiyoRenso.Visible = False
                        Me.pnlTekiyoKey.Visible = True
                        Me.pnlTekiyoCode.Visible = False

                        Me.txtTekiyoKeyTekiyo.Text = Me.commonTekiyo
                        Me.txtTekiyoKeyFurigana.Text = Me.commonFrigana
                        '軽減税率対応：CRedmine#16047
                        Me.uclTekiyoKeyKazeiKbn.DBValue = Me.commonKazeiKbn
                        ' Same ordering as the Renso branch: the call comes before the remaining
                        ' selections are restored.
                        Call Me.SetKazeiKbnBetsuShohizeiKbnDefault()
                        Me.uclTekiyoKeyInputKbn.SelectedIndex = Me.uclTekiyoKeyInputKbn.FindObject(Me.commonInputKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        '20190927 請求区分を税率で検索 start
                        If Me.commonZeiritsuKbn Is DBNull.Value Then
                            Me.uclTekiyoKeyZeiRitsuKbn.DBValue = DBNull.Value
                        Else
                            Me.uclTekiyoKeyZeiRitsuKbn.SelectedIndex = Me.uclTekiyoKeyZeiRitsuKbn.FindObject(Me.commonZeiritsuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        End If
                        Me.uclTekiyoKeySeikyuKbn.SelectedIndex = Me.uclTekiyoKeySeikyuKbn.FindObject(Me.commonSeikyuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        '20190927 請求区分を税率で検索 end
                        Me.cmbKeyTokurei.DBValue = Me.commonTokurei
                        '------------------------------------------------------------------
                        '摘要コード
                        '------------------------------------------------------------------
                    ElseIf Me.optTekiyoEntrySaki2.Name.Equals(bt.Name) Then
                        ' Same restore sequence into the Code panel.
                        Me.pnlTekiyoRenso.Visible = False
                        Me.pnlTekiyoKey.Visible = False
                        Me.pnlTekiyoCode.Visible = True

                        Me.txtTekiyoCodeTekiyo.Text = Me.commonTekiyo
                        Me.txtTekiyoCodeFurigana.Text = Me.commonFrigana
                        '軽減税率対応：CRedmine#16047
                        Me.uclTekiyoCodeKazeiKbn.DBValue = Me.commonKazeiKbn
                        ' Same ordering as in the other branches.
                        Call Me.SetKazeiKbnBetsuShohizeiKbnDefault()
                        Me.uclTekiyoCodeInputKbn.SelectedIndex = Me.uclTekiyoCodeInputKbn.FindObject(Me.commonInputKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        '20190927 請求区分を税率で検索 start
                        If Me.commonZeiritsuKbn Is DBNull.Value Then
                            Me.uclTekiyoCodeZeiRitsuKbn.DBValue = DBNull.Value
                        Else
                            Me.uclTekiyoCodeZeiRitsuKbn.SelectedIndex = Me.uclTekiyoCodeZeiRitsuKbn.FindObject(Me.commonZeiritsuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        End If
                        Me.uclTekiyoCodeSeikyuKbn.SelectedIndex = Me.uclTekiyoCodeSeikyuKbn.FindObject(Me.commonSeikyuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))
                        '20190927 請求区分を税率で検索 end
                        Me.cmbCodeTokurei.DBValue = Me.commonTokurei
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors while switching are reported, but unlike Load the form stays open.
            UIUtil.ShowErrorMessage("摘要登録先が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
