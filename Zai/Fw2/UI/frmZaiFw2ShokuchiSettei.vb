''' <summary>
''' A settings dialog for one setting, MotoAiteShokuchiKbn, on the first entry of M_ZaiOutputStyle
''' in the ZaiOutputStyle object. The caller sets ZaiOutputStyle before the form loads. On load, the
''' radio button that matches the stored code "0" or "1" is checked. OK writes the checked choice
''' back into that same object and closes, while Cancel closes without writing.
''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Public Class frmZaiFw2ShokuchiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    ''' <summary>
    ''' Load and OK both compare against these two codes, so the codes must stay in step with the
    ''' two radio buttons.
    ''' </summary>
    Private Const MotoAiteShokuchiKbnShokuchi As String = "0"

    Private Const MotoAiteShokuchiKbnFukusu As String = "1"

    Private m_ZaiOutputStyle As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    Friend Property ZaiOutputStyle() As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return m_ZaiOutputStyle
        End Get
        Set(ByVal value As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            m_ZaiOutputStyle = value
        End Set
    End Property

    Private Sub frmZaiFw2ShokuchiSettei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' If the stored code matches neither constant, no button is set here. If
            ' ZaiOutputStyle is unset or has no entry 0, the catch shows an error instead.
            If (ZaiOutputStyle.M_ZaiOutputStyle(0).MotoAiteShokuchiKbn.Equals(MotoAiteShokuchiKbnShokuchi)) Then
                optMotoAiteShokuchiKbn0.Checked = True
            ElseIf (ZaiOutputStyle.M_ZaiOutputStyle(0).MotoAiteShokuchiKbn.Equals(MotoAiteShokuchiKbnFukusu)) Then
                optMotoAiteShokuchiKbn1.Checked = True
            End If
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Try
            ' If neither button is checked, the stored code is left as it was.
            If (optMotoAiteShokuchiKbn0.Checked) Then
                ZaiOutputStyle.M_ZaiOutputStyle(0).MotoAiteShokuchiKbn = MotoAiteShokuchiKbnShokuchi
            ElseIf (optMotoAiteShokuchiKbn1.Checked) Then
                ZaiOutputStyle.M_ZaiOutputStyle(0).MotoAiteShokuchiKbn = MotoAiteShokuchiKbnFukusu
            End If

            ' CloseMe is reached only after the write succeeds. A failure above shows the error
            ' and leaves the dialog open.
            Me.CloseMe()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("ＯＫボタンクリック時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Try
            ' Nothing is written, so the data keeps the value it had when the form loaded.
            Me.CloseMe()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("キャンセルボタンクリック時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
