' Edits the data of the associated page for one KamokuTaikeiNaibuID inside a tree-navigated form.
' On load it takes a system-level exclusion lock and reads GeneralData from the data holder (item
' 0 is the KamokuTaikeiNaibuID; items 1 and 4 form the header). It then loads ResultData through
' the gateway, fetches the SeikyuKbn master and the two shohizei account IDs, and builds the tree
' and its pages. F9 and closing both validate the current page and save ResultData through SetData
' when UpdateKamokuNaibuID has entries; F9 then opens the output dialog, and closing releases the
' lock. hasErrorExclusion links load and closing: a form that never got the lock neither saves nor
' releases.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class frmZaiMsTekiyoGenponInput
    Inherits Framework.UI.TreeInputBase2

#Region "　変数定義　"

    'メンバ変数定義
    Private m_myExclusionInfo As ExclusionResultData.ExclusionParameters
    Private m_dataHolder As GeneralDataHolder
    ''' <summary> 	 
    ''' データ取得用メソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiMsTekiyoGenponInputData As ZaiMsTekiyoGenponInputResultData
    ''' <summary>
    ''' Set only when SetExclusion fails in MyLoad; MyClosing then returns at once, skipping the
    ''' checks, the save and the lock release.
    ''' </summary>
    Private hasErrorExclusion As Boolean = False
    '仮受・仮払消費税科目の内部ID用の変数
    Private m_KariukeShohizeiNaibuID As Integer
    Private m_KaribaraiShohizeiNaibuID As Integer
    
    ''請求区分ID'
    Private _SeikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 排他処理用情報戻り値
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>排他処理用情報戻り値を取得するプロパティ</remarks>
    ''' <history>
    ''' </history>
    Protected ReadOnly Property MyExclusionInfo() As ExclusionResultData.ExclusionParameters
        Get
            ' DetailesFuncID is the last field set below, so it marks whether the fields are
            ' filled. A String compared with = Nothing is True for Nothing or "". Later reads
            ' return the stored values unchanged, keeping the GUID stable between register and
            ' release.
            If m_myExclusionInfo.DetailesFuncID = Nothing Then
                '排他情報を設定
                '自身で採番したIDをセット
                m_myExclusionInfo.ExclusionGuid = System.Guid.NewGuid.ToString()
                m_myExclusionInfo.JimushoID = Me.UserContext.JimushoID
                m_myExclusionInfo.UserID = Me.UserContext.User.UserID
                m_myExclusionInfo.NaibuID = Me.UserContext.Komonsaki.NaibuID
                m_myExclusionInfo.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
                m_myExclusionInfo.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
                m_myExclusionInfo.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
                m_myExclusionInfo.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
                m_myExclusionInfo.SubSystemID = Me.UserContext.SubSystemID
                m_myExclusionInfo.DetailesFuncID = "ZaiG"
            End If
            Return m_myExclusionInfo
        End Get
    End Property


    Private Property MyDataHolder() As GeneralDataHolder
        Set(value As GeneralDataHolder)
            m_dataHolder = value
        End Set
        Get
            Return m_dataHolder
        End Get
    End Property

    Friend Property ResultData() As ZaiMsTekiyoGenponInputResultData
        Get
            Return m_ZaiMsTekiyoGenponInputData
        End Get
        Set(ByVal value As ZaiMsTekiyoGenponInputResultData)
            m_ZaiMsTekiyoGenponInputData = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend ReadOnly Property KariukeShohizeiNaibuID As Integer
        Get
            Return m_KariukeShohizeiNaibuID
        End Get
    End Property

    Friend ReadOnly Property KaribaraiShohizeiNaibuID As Integer
        Get
            Return m_KaribaraiShohizeiNaibuID
        End Get
    End Property


    ''' <summary>
    ''' 請求区分情報(Plusにてセットされる情報)
    ''' </summary>
    Public Property SeikyuKbnData() As System.Collections.ObjectModel.ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)
        Get
            Return Me._SeikyuKbnData
        End Get
        Set(ByVal value As System.Collections.ObjectModel.ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData))
            Me._SeikyuKbnData = value
        End Set
    End Property


#End Region


#Region "  イベント  "

#Region " フォームロード "
    ''' <summary>
    ''' The lock is taken before any data is read. If it fails, the form is minimized, hidden and
    ''' closed, and nothing else loads.
    ''' </summary>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            '排他処理
            If SetExclusion() = False Then
                hasErrorExclusion = True
                '排他エラーのメッセージを出力
                UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Exit Sub
            End If

            ' From here on, GeneralData item 0 must parse as an Integer; CInt throws otherwise,
            ' and the catch below closes the form.
            MyDataHolder = DirectCast(Me.DataHolder, GeneralDataHolder)

            ' For example, items "A" and "B" give the header "A B".
            MyBase.uclBaseHeader.GyomuName = String.Format("{0} {1}", MyDataHolder.GeneralData.Item(1), MyDataHolder.GeneralData.Item(4))

            ResultData = New ZaiMsTekiyoGenponInputResultData()
            Dim m_ZaiMsTekiyoGenponInputLogicGW As New ZaiMsTekiyoGenponInputBusinessLogicGW()

            ' GetData returns a new object, so KamokuTaikeiNaibuID is set on the returned instance
            ' right after. Setting it on the one created above would be lost.
            ResultData = m_ZaiMsTekiyoGenponInputLogicGW.GetData(Me.UserContext, CInt(MyDataHolder.GeneralData.Item(0)))
            '科目内部ID保持
            ResultData.KamokuTaikeiNaibuID = CInt(MyDataHolder.GeneralData.Item(0))

            m_ZaiMsTekiyoGenponInputLogicGW = Nothing

            ' 請求区分のマスタを取得する
            Me.SeikyuKbnData = (New Zai.Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW()).GetSeikyuKbnGenpon(Me.UserContext)

            '科目内部IDのデータを取得するための準備
            Dim ZaiKanjoKamokuGenponBusinessLogicGW As New Zai.Fw.UI.ServiceGateway.ZaiFwGenponKanjoKamokuLogicGW()
            ' Both lookups use the same KamokuTaikeiNaibuID and keep only the first row's
            ' KamokuNaibuID. Any further rows are ignored.
            Dim kariukeData As Zai.Fw.Data.ZaiKanjoKamokuGenponData = ZaiKanjoKamokuGenponBusinessLogicGW.GetGenponKamokuDataByYosoShikibetsuID(Me.UserContext, ResultData.KamokuTaikeiNaibuID, "KariukeShohizei")
            If kariukeData IsNot Nothing AndAlso kariukeData.M_ZaiKanjoKamokuGenpon.Count > 0 Then
                m_KariukeShohizeiNaibuID = kariukeData.M_ZaiKanjoKamokuGenpon.Item(0).KamokuNaibuID
            End If

            Dim data As Zai.Fw.Data.ZaiKanjoKamokuGenponData = ZaiKanjoKamokuGenponBusinessLogicGW.GetGenponKamokuDataByYosoShikibetsuID(Me.UserContext, ResultData.KamokuTaikeiNaibuID, "KaribaraiShohizei")
            If data IsNot Nothing AndAlso data.M_ZaiKanjoKamokuGenpon.Count > 0 Then
                m_KaribaraiShohizeiNaibuID = data.M_ZaiKanjoKamokuGenpon.Item(0).KamokuNaibuID
            End If

            'ツリーの要素設定
            SetNode()
            'インスタンスの作成
            CreateInstance()

        Catch ex As Exception
            ' Any exception during load, including one from the data lookups after the lock was
            ' taken, shows the message and closes the form.
            UIUtil.ShowErrorMessage("画面を起動するときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
       End Try

    End Sub
#End Region

#Region " フォームクロージング "

    ''' <summary>
    ''' フォームクロージング
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    ''' </history>
    Private Sub MyClosing(ByVal sender As Object, _
                          ByVal e As System.ComponentModel.CancelEventArgs) _
                          Handles Me.Closing
        Try

            ' No lock was taken, so there is nothing to validate, save or release.
            If hasErrorExclusion = True Then
                Return
            End If

            '消費税区分のチェック
            If CurrentPage.Name.Equals(GetType(frmZaiMsRensoTekiyoGenponInput).Name) Then
                If CType(CurrentPage, frmZaiMsRensoTekiyoGenponInput).isKazeiKbnError Then
                    e.Cancel = True
                    Return
                End If
            End If


            'ページチェック
            If IsCurrentPageCheckSave() = True Then
                'エラーならキャンセル
                e.Cancel = True
                Return
            End If

            '更新データが存在する場合に、確認メッセージ
            If IsSaveCheck() = True Then
                '更新処理
                Dim m_ZaiMsTekiyoGenponInputLogicGW As New ZaiMsTekiyoGenponInputBusinessLogicGW()
                ' Cancel is True while SetData runs. If SetData throws, the catch sees Cancel
                ' still True, skips ReleaseExclusion and keeps the form open with its lock. Cancel
                ' returns to False only after a successful save.
                e.Cancel = True
                ' The ID is reassigned from the data holder before each save, as in F9.
                ResultData.KamokuTaikeiNaibuID = CInt(MyDataHolder.GeneralData(0))
                m_ZaiMsTekiyoGenponInputLogicGW.SetData(Me.UserContext, ResultData)
                e.Cancel = False
                m_ZaiMsTekiyoGenponInputLogicGW = Nothing

            End If

            '排他処理解放
            ReleaseExclusion()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面クローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '閉じる場合は排他処理解放
            If Not e.Cancel Then ReleaseExclusion()
        End Try
    End Sub
#End Region

#Region " ファンクションキー "

    ''' <summary>
    ''' F9押下処理
    ''' </summary>
    ''' <history>
    ''' </history>
    Private Sub MyF9KeyDown() _
                Handles Me.F9KeyDown
        Try

            ' Validate runs first so the associated page's pending edit is committed before
            ' isKazeiKbnError is read.
            If CurrentPage.Name.Equals(GetType(frmZaiMsRensoTekiyoGenponInput).Name) Then

                Dim rensoTekiyoGenponInput As frmZaiMsRensoTekiyoGenponInput

                rensoTekiyoGenponInput = DirectCast(CurrentPage, frmZaiMsRensoTekiyoGenponInput)

                rensoTekiyoGenponInput.Validate()


                '消費税区分のチェック
                If rensoTekiyoGenponInput.isKazeiKbnError Then
                    Return
                End If

            End If

            'チェック
            If IsCurrentPageCheckSave() = True Then
                ' A failed page check stops F9 before saving and before the output dialog opens.
                Return
            End If

            '更新データが存在する場合に、確認メッセージ
            If IsSaveCheck() = True Then
                '更新処理
                Dim m_ZaiMsTekiyoGenponInputLogicGW As New ZaiMsTekiyoGenponInputBusinessLogicGW()
                ResultData.KamokuTaikeiNaibuID = CInt(MyDataHolder.GeneralData(0))
                m_ZaiMsTekiyoGenponInputLogicGW.SetData(Me.UserContext, ResultData)
                m_ZaiMsTekiyoGenponInputLogicGW = Nothing
            End If


            ' The output form gets the same data holder and is disposed by Using once the dialog
            ' returns.
            Using frm As New frmZaiMsTekiyoGenponOutput
                FormController.Instance.ShowDialog(frm, Me, MyDataHolder)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    Private Sub MyF10KeyDown() _
             Handles Me.F10KeyDown
        Try
            Dim btnAffirmation As JalnorexButton

            '確定ボタンにフォーカスの設定
            btnAffirmation = CType(UIUtil.FindControl(CurrentPage, "btnAffirmation"), JalnorexButton)

            If btnAffirmation IsNot Nothing Then
                btnAffirmation.Focus()
            End If

            btnAffirmation = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12押下処理
    ''' </summary>
    ''' <history>
    ''' </history>
    Private Sub MyF12KeyDown() _
            Handles Me.F12KeyDown
        Try
            ' F12 closes only this form, while SF12 asks FormController to close all forms.
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12押下処理
    ''' </summary>
    ''' <history>
    ''' </history>
    Private Sub MySF12KeyDown() _
            Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


#Region "排他処理を行う"
    ''' <summary>
    ''' 排他処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetExclusion() As Boolean

        Dim controller As New FrameWork.UI.ExclusionController
        Dim exclusionResult As ExclusionResultData
        ' The lock is registered at SystemLevel with the lazily built parameters. A False
        ' CheckResult means another holder has it, and MyLoad then closes the form.
        exclusionResult = controller.ExclusionRegister(UserContext, MyExclusionInfo, ExclusionResultData.ExclusionLevel.SystemLevel, False)
        If exclusionResult.CheckResult = False Then
            SetExclusion = False
            Exit Function
        End If
        Return True
    End Function

    ''' <summary>
    ''' ExclusionControllerクラス：排他情報解放（排他情報 任意複数同時解除可）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()
        Dim controller As ExclusionController
        Try
            controller = New ExclusionController
            ' Passing MyExclusionInfo again supplies the same ExclusionGuid and scope used at
            ' registration.
            controller.ExclusionRelease(UserContext, MyExclusionInfo, True)
        Finally
            ' インスタンスを破棄
            controller = Nothing
        End Try
    End Sub
#End Region

#Region " ノード構成設定 "
    ''' <summary>
    ''' ノード構成設定
    ''' </summary>
    ''' <history>
    ''' </history>
    Private Sub SetNode()
        ' 摘要　登録訂正　     （親）
        NodeAdd("TekiyoGenponInput", "摘要登録・訂正", Nothing, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
        ' 連想摘要 登録訂正　     （子）
        NodeAdd("frmZaiMsRensoTekiyoGenponInput", "連想摘要登録・訂正", "frmZaiMsRensoTekiyoGenponInput", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "TekiyoGenponInput", True)


    End Sub
#End Region

#End Region

#Region "　内部処理　"


#Region " チェック処理 "

    ''' <summary>
    ''' チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Function IsCurrentPageCheckSave() As Boolean

        ' True means an error: callers then cancel the close or stop F9. When any other page is
        ' current, the result stays False, so those pages always pass.
        IsCurrentPageCheckSave = False

        'チェック処理
        If CurrentPage.Name.Equals(GetType(frmZaiMsRensoTekiyoGenponInput).Name) Then

            Dim rensoTekiyoGenponInput As frmZaiMsRensoTekiyoGenponInput
            rensoTekiyoGenponInput = DirectCast(CurrentPage, frmZaiMsRensoTekiyoGenponInput)
            ' The active cell's error is checked only while the grid has focus, and a failure
            ' returns before GetData copies the page into the data.
            If rensoTekiyoGenponInput.dgdRensoTekiyo.Focused Then
                If rensoTekiyoGenponInput.dgdRensoTekiyo.Controller.IsCellError(rensoTekiyoGenponInput.dgdRensoTekiyo.ActivePosition) Then
                    Return True
                End If
            End If

            ' 【データを反映】
            rensoTekiyoGenponInput.GetData()


            ' After GetData has copied the page into the data, IsAllCheck validates the whole
            ' page, and True blocks the save.
            If rensoTekiyoGenponInput.IsAllCheck() Then
                Return True
            End If
        End If

    End Function
    ''' <summary>
    ''' 　更新チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsSaveCheck() As Boolean
        ' Any entry in UpdateKamokuNaibuID counts as a pending change, and an empty collection
        ' means there is nothing to save.
        If ResultData.UpdateKamokuNaibuID.Count <> 0 Then
            Return True
        End If
        Return False
    End Function
#End Region

#End Region

End Class
