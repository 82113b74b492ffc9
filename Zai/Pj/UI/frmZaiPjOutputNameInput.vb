' This form edits a single row of report titles, list-column names and other words, loaded through
' the business-logic gateway and saved when the form closes. Load fetches MyFormDs with GetData,
' and SetData copies row 0 of M_ZaiProjectChohyoName into the text editors. F6 swaps in initial
' name data, which is fetched once and cached in ChohyoNameGenponDs, then redisplays it. Closing
' runs HasInputErr and then SaveData, which writes the editors into the N-prefixed columns of row
' 0 and sends the whole dataset back through the gateway. IsLoadException, set by Load and read by
' Closing, lets a form whose load failed close without validation or saving.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' 出力帳表・要素名称登録・訂正
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.7.0")> _
Public Class frmZaiPjOutputNameInput

#Region "フィールド"

    '画面用のデータセット
    Private MyFormDs As ZaiPjOutputNameInputResultData
    '初期値取得時に一時的に格納するデータセット
    Private ChohyoNameGenponDs As Fw.Data.ZaiProjectChohyoNameData
    '読み込み処理中にException処理が発生した場合にTrueとなるフラグ
    '（フォームクロージングの制御に用いる）
    Private IsLoadException As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '設計のサポートで必要。
        InitializeComponent()

    End Sub

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutputNameInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'データセットの取得
            Dim businessObj As New ServiceGateway.ZaiPjOutputNameInputBusinessLogicGW
            ' If the returned dataset has no name row, SetData fails at index 0 and the exception
            ' ends up in the Catch below.
            MyFormDs = businessObj.GetData(UserContext)

            'データのセット
            SetData()

        Catch ex As Exception
            ' Set before the form is closed so the Closing handler skips validation and saving,
            ' because MyFormDs may be Nothing or incomplete at this point.
            IsLoadException = True

            '例外処理
            UIUtil.ShowErrorMessage("画面読み込み時の処理でエラーが発生しました。", _
                                    ex, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
            CloseMe()

        End Try

    End Sub

    ''' <summary>
    ''' 画面終了時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutputNameInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' If SaveData throws, the error is shown and e.Cancel is set, so the form stays open
        ' with the edits in place.
        Try
            '読み込み処理にてExceptionが発生した場合は以後の処理は行わない
            If IsLoadException = True Then Exit Sub

            '入力エラー時の処理
            '必須入力チェック
            '- 重要項目が入力されていない、または不正な値が入力されている場合にTrueが返る
            '- フィールドオブジェクトの色の制御も行う
            If HasInputErr() = True Then
                ' Cancelling keeps the form open; IsBlank has already shown the message and moved
                ' focus to the blank field.
                e.Cancel = True
                Exit Sub
            End If

            '更新処理
            SaveData()


        Catch ex As Exception
            '例外処理
            UIUtil.ShowErrorMessage("画面終了時の処理でエラーが発生しました。", _
                                    ex, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)
            e.Cancel = True
        End Try

    End Sub

    ''' <summary>
    ''' F6キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        ' Any answer other than Yes leaves the current screen values untouched.
        Try

            '画面情報の消去確認メッセージ
            If UIUtil.ShowMessage(Me.UserContext, _
                                  "Zai_Con_BackDefaultAll", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            '初期値データ取得（データ取得回数を減らすため）
            If ChohyoNameGenponDs Is Nothing Then

                '該当データの取得処理
                Dim businessObj As New ServiceGateway.ZaiPjOutputNameInputBusinessLogicGW
                ' The initial data is fetched only on the first F6 press of this form instance,
                ' keyed by KamokuTaikeiID from row 0 of the basic-info dataset; later presses
                ' reuse the cached dataset.
                ChohyoNameGenponDs = businessObj.GetInitialData(UserContext, MyFormDs.BasicInfoDs.M_ZaiBasicInfo(0).KamokuTaikeiID)

                '該当データが取得できなかった場合
                If ChohyoNameGenponDs Is Nothing OrElse _
                    ChohyoNameGenponDs.M_ZaiProjectChohyoName.Count = 0 Then

                    ' When the gateway returns Nothing, the cache stays Nothing, so the next F6
                    ' press tries the fetch again.
                    UIUtil.ShowErrorMessage("初期値データが取得できませんでした。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Exit Sub
                End If
            End If

            ' The cached dataset object itself replaces the form's name data, so a later SaveData
            ' writes its N-prefixed columns into the cache. SetData reads only the non-N columns,
            ' so repeated F6 presses still display the initial values.
            MyFormDs.ChohyoNameDs = ChohyoNameGenponDs

            'データのセット
            SetData()

        Catch ex As Exception
            '例外処理
            UIUtil.ShowErrorMessage("F6押下時の処理でエラーが発生しました。", _
                                    ex, _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, _
                                    False)

        End Try
    End Sub

    ''' <summary>
    ''' F10押下時の処理(確認へ)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' This only moves focus to the confirm button; it neither closes the form nor saves.
        btnBaseAffirmation.Focus()
    End Sub

    ''' <summary>
    ''' F12押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Close raises the Closing event, so F12 goes through the same blank check and save as the
        ' confirm button.
        Me.Close()

    End Sub

    ''' <summary>
    ''' SF12押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        FormController.Instance.AllClose()

    End Sub

    ''' <summary>
    ''' 確認ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        ' Saving happens in the Closing handler; the button only starts that path, and a blank
        ' field cancels the close.
        Me.Close()

    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' データのセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        '帳票名称（漢字１４文字以内）
        txtChohyoNameKanri.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameKanri
        ' Every editor is filled from row 0 and from the non-N columns, while SaveData writes
        ' edits to the N-prefixed columns. Calling SetData again therefore shows the stored or
        ' initial values, not the user's edits.
        txtChohyoNameHaifusaki.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameHaifusaki
        txtChohyoNameYosan.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameYosan
        txtChohyoNameZandakaTangetsu.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameZandakaTangetsu
        txtChohyoNameDaicho.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameDaicho
        txtChohyoNameKanseiKanri.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameKanseiKanri
        txtChohyoNameGenka.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameGenka
        txtChohyoNameGenkaRengetsu.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameGenkaRengetsu
        txtChohyoNameHaifugaku.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameHaifugaku
        txtChohyoNameSonneki.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameSonneki

        '管理一覧表の項目名称（漢字８文字以内）
        txtColumnNameUriageDaka.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ColumnNameUriageDaka
        ' The editor txtColumnNameUriageGenka is paired with the column ColumnNameSeizoGenka.
        ' SaveData uses the same pairing with NColumnNameSeizoGenka, so the value round-trips
        ' through one editor.
        txtColumnNameUriageGenka.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ColumnNameSeizoGenka
        txtColumnNameUriageSoRieki.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).ColumnNameUriageSoRieki

        'その他名称（漢字５文字）
        txtWordNameKaishi.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).WordNameKaishi
        txtWordNameShuryo.DBValue = MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).WordNameShuryo

    End Sub

    ''' <summary>
    ''' データの保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveData()

        '帳票名称（漢字１４文字以内）
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameKanri = txtChohyoNameKanri.DBValue
        ' The original columns are never overwritten here, so the row sent to the gateway holds
        ' both the loaded value and the edited value for each name.
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameHaifusaki = txtChohyoNameHaifusaki.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameYosan = txtChohyoNameYosan.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameZandakaTangetsu = txtChohyoNameZandakaTangetsu.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameDaicho = txtChohyoNameDaicho.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameKanseiKanri = txtChohyoNameKanseiKanri.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameGenka = txtChohyoNameGenka.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameGenkaRengetsu = txtChohyoNameGenkaRengetsu.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameHaifugaku = txtChohyoNameHaifugaku.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NChohyoNameSonneki = txtChohyoNameSonneki.DBValue

        '管理一覧表の項目名称（漢字８文字以内）
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NColumnNameUriageDaka = txtColumnNameUriageDaka.DBValue
        ' This uses the same editor-to-column pairing as SetData, with NColumnNameSeizoGenka
        ' filled from txtColumnNameUriageGenka.
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NColumnNameSeizoGenka = txtColumnNameUriageGenka.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NColumnNameUriageSoRieki = txtColumnNameUriageSoRieki.DBValue

        'その他名称（漢字５文字）
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NWordNameKaishi = txtWordNameKaishi.DBValue
        MyFormDs.ChohyoNameDs.M_ZaiProjectChohyoName(0).NWordNameShuryo = txtWordNameShuryo.DBValue

        '更新処理
        Dim businessObj As New ServiceGateway.ZaiPjOutputNameInputBusinessLogicGW
        ' The entire MyFormDs is sent, including the basic-info dataset as well as the name row.
        ' An exception here propagates to the Closing handler, which cancels the close.
        businessObj.SetData(UserContext, MyFormDs)

    End Sub

    ''' <summary>
    ''' The fields are checked in screen order, and the check stops at the first blank one, so each
    ''' close attempt shows at most one message and marks one field. The function returns False only
    ''' when all fifteen editors are non-blank. Only emptiness is tested here, and the character
    ''' counts in the section comments play no part.
    ''' </summary>
    Private Function HasInputErr() As Boolean

        'エラーステータスの表示を初期化
        ClearErrorField(Me)

        'フォーカスを戻しておく
        btnBaseAffirmation.Focus()

        '帳票タイトル（漢字14文字以内）
        If IsBlank(txtChohyoNameKanri) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameHaifusaki) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameYosan) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameZandakaTangetsu) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameDaicho) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameKanseiKanri) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameGenka) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameGenkaRengetsu) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameHaifugaku) = True Then
            Return True
        End If
        If IsBlank(txtChohyoNameSonneki) = True Then
            Return True
        End If

        '管理一覧表項目名称（漢字8文字以内）
        If IsBlank(txtColumnNameUriageDaka) = True Then
            Return True
        End If
        If IsBlank(txtColumnNameUriageGenka) = True Then
            Return True
        End If
        If IsBlank(txtColumnNameUriageSoRieki) = True Then
            Return True
        End If

        'その他名称（漢字5文字）
        If IsBlank(txtWordNameKaishi) = True Then
            Return True
        End If
        If IsBlank(txtWordNameShuryo) = True Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 未入力チェック
    ''' </summary>
    ''' <param name="targetControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlank(ByVal targetControl As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor) As Boolean

        ' A field counts as blank when Strings.RemoveSpace turns its text into an empty string.
        If Strings.RemoveSpace(targetControl.Text) = "" Then

            ' The error mark set here stays until the next HasInputErr call clears every mark with
            ' ClearErrorField.
            targetControl.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_EntryBlank", "", "", "", "", "", "")
            ' Focus moves here after the message closes, overriding the earlier focus on the
            ' confirm button, so the cursor lands on the field that needs input.
            targetControl.Focus()
            Return True

        End If

        ' A non-blank field is left unmarked, because any earlier mark was already cleared at the
        ' start of HasInputErr.
        Return False

    End Function

#End Region

End Class
