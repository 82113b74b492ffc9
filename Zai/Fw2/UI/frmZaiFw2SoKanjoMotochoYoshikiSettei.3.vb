' Sets the enabled and visible states of the panels under the original tax-category output options
' from the checked radio buttons, and fills a read-only label from the first basic-info record.
' Neither routine keeps state of its own; both read only form controls and members.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiFw2SoKanjoMotochoYoshikiSettei
    Inherits TreePageBase2

#Region "変数定義"

#Region "インスタンス"

#End Region

#End Region

#Region "出力形式設定"

    ''' <summary>
    ''' 消費税区分の区分による表示切替処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbnEnabled()

        ' Visibility depends on this option alone, whatever the license, so exactly one of the two
        ' sub-panels is shown.
        If Me.optMotoKazeiKbnOutputKbn0.Checked Then
            Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Visible = True
            Me.pnlMotoKazeiKbnFukazeiOutputKbn.Visible = False
        Else
            Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Visible = False
            Me.pnlMotoKazeiKbnFukazeiOutputKbn.Visible = True
        End If

        ' Without the license flag, the Enabled states are left as they were and only visibility
        ' changes.
        If IsLicenseAri = True Then

            '元消費税区分出力する
            If Me.optMotoShohizeiOutputKbn0.Checked Then
                Me.pnlMotoKazeiKbnOutputKbn.Enabled = True
                If Me.optMotoKazeiKbnOutputKbn0.Checked Then
                    '略式する（デフォルト）
                    Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Enabled = True
                    Me.pnlMotoKazeiKbnFukazeiOutputKbn.Enabled = False
                Else
                    '課税する
                    Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Enabled = False
                    Me.pnlMotoKazeiKbnFukazeiOutputKbn.Enabled = True
                End If
            Else
                ' Turning the outer option off also disables both sub-panels, so nothing under it
                ' stays editable.
                Me.pnlMotoKazeiKbnOutputKbn.Enabled = False
                Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Enabled = False
                Me.pnlMotoKazeiKbnFukazeiOutputKbn.Enabled = False
            End If
        End If

    End Sub

#End Region

#Region "画面設定"

#Region "税額計算基本区分"
    Private Sub SetZeigakuGedanBasicSetting()
        ' Only the first record is read, so the collection must hold at least one row or indexing
        ' throws.
        If Me.basicInfo.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn Then
            Me.lblZeigakuGedanBasicKbn.Text = "出力する"
        Else
            Me.lblZeigakuGedanBasicKbn.Text = "出力しない"
        End If
    End Sub
#End Region

#End Region

End Class
