' Holds a row of seven buttons and picture pic1, and turns each button click into a matching
' parameterless event for the form's owner. Each click handler follows the same order: it adjusts
' z-order, highlights only the clicked button, then raises its event, so listeners run after the
' visual change. The handlers share no fields; the highlight state lives only in each button's
' BackColor2. The Disposed handler releases the buttons' ShapeImage objects when the form goes
' away.
Partial Public Class frmZaiFwKamokuGuideForm

    ''' <summary>
    ''' One event per button, each raised only by that button's click handler and carrying no
    ''' arguments, so a listener tells the choice apart by which event fired.
    ''' </summary>
    Public Event Click_All()
    Public Event Click_Shisan()
    Public Event Click_Fusai()
    Public Event Click_Junshisan()
    Public Event Click_Hiyo()
    Public Event Click_Shueki()
    Public Event Click_Seizo()

    ''' <summary>
    ''' InitializeComponent must run first, because the buttons and pic1 that the handlers use are
    ''' created there.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAll.Click
        ' The order matters: the clicked button is raised above the other buttons, then pic1 is
        ' raised above all of them. Reversing the two calls would leave the button covering pic1.
        btnAll.BringToFront()
        pic1.BringToFront()

        ' Every handler sets all seven buttons, WhiteSmoke for the clicked one and Silver for the
        ' rest, so exactly one stays highlighted whatever was chosen before. A new button must be
        ' added to every handler.
        btnAll.Appearance.BackColor2 = Color.WhiteSmoke
        btnShisan.Appearance.BackColor2 = Color.Silver
        btnFusai.Appearance.BackColor2 = Color.Silver
        btnJunshisan.Appearance.BackColor2 = Color.Silver
        btnHiyo.Appearance.BackColor2 = Color.Silver
        btnShueki.Appearance.BackColor2 = Color.Silver
        btnSeizo.Appearance.BackColor2 = Color.Silver

        ' Raised last, so a listener that reads the buttons sees the new highlight.
        RaiseEvent Click_All()
    End Sub

    ''' <summary>
    ''' Same steps as btnAll_Click, with btnShisan raised and highlighted and Click_Shisan raised.
    ''' </summary>
    Private Sub btnShisan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShisan.Click
        btnShisan.BringToFront()
        pic1.BringToFront()

        btnAll.Appearance.BackColor2 = Color.Silver
        btnShisan.Appearance.BackColor2 = Color.WhiteSmoke
        btnFusai.Appearance.BackColor2 = Color.Silver
        btnJunshisan.Appearance.BackColor2 = Color.Silver
        btnHiyo.Appearance.BackColor2 = Color.Silver
        btnShueki.Appearance.BackColor2 = Color.Silver
        btnSeizo.Appearance.BackColor2 = Color.Silver

        RaiseEvent Click_Shisan()
    End Sub

    Private Sub btnFusai_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFusai.Click
        btnFusai.BringToFront()
        pic1.BringToFront()

        btnAll.Appearance.BackColor2 = Color.Silver
        btnShisan.Appearance.BackColor2 = Color.Silver
        btnFusai.Appearance.BackColor2 = Color.WhiteSmoke
        btnJunshisan.Appearance.BackColor2 = Color.Silver
        btnHiyo.Appearance.BackColor2 = Color.Silver
        btnShueki.Appearance.BackColor2 = Color.Silver
        btnSeizo.Appearance.BackColor2 = Color.Silver

        RaiseEvent Click_Fusai()
    End Sub

    Private Sub btnJunshisan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJunshisan.Click
        btnJunshisan.BringToFront()
        pic1.BringToFront()

        btnAll.Appearance.BackColor2 = Color.Silver
        btnShisan.Appearance.BackColor2 = Color.Silver
        btnFusai.Appearance.BackColor2 = Color.Silver
        btnJunshisan.Appearance.BackColor2 = Color.WhiteSmoke
        btnHiyo.Appearance.BackColor2 = Color.Silver
        btnShueki.Appearance.BackColor2 = Color.Silver
        btnSeizo.Appearance.BackColor2 = Color.Silver

        RaiseEvent Click_Junshisan()
    End Sub

    ''' <summary>
    ''' Same steps as btnAll_Click, with btnHiyo raised and highlighted and Click_Hiyo raised.
    ''' </summary>
    Private Sub btnHiyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHiyo.Click
        btnHiyo.BringToFront()
        pic1.BringToFront()

        btnAll.Appearance.BackColor2 = Color.Silver
        btnShisan.Appearance.BackColor2 = Color.Silver
        btnFusai.Appearance.BackColor2 = Color.Silver
        btnJunshisan.Appearance.BackColor2 = Color.Silver
        btnHiyo.Appearance.BackColor2 = Color.WhiteSmoke
        btnShueki.Appearance.BackColor2 = Color.Silver
        btnSeizo.Appearance.BackColor2 = Color.Silver

        RaiseEvent Click_Hiyo()
    End Sub

    Private Sub btnShueki_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShueki.Click
        btnShueki.BringToFront()
        pic1.BringToFront()

        btnAll.Appearance.BackColor2 = Color.Silver
        btnShisan.Appearance.BackColor2 = Color.Silver
        btnFusai.Appearance.BackColor2 = Color.Silver
        btnJunshisan.Appearance.BackColor2 = Color.Silver
        btnHiyo.Appearance.BackColor2 = Color.Silver
        btnShueki.Appearance.BackColor2 = Color.WhiteSmoke
        btnSeizo.Appearance.BackColor2 = Color.Silver

        RaiseEvent Click_Shueki()
    End Sub

    ''' <summary>
    ''' Same steps as btnAll_Click, with btnSeizo raised and highlighted and Click_Seizo raised.
    ''' </summary>
    Private Sub btnSeizo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSeizo.Click
        btnSeizo.BringToFront()
        pic1.BringToFront()

        btnAll.Appearance.BackColor2 = Color.Silver
        btnShisan.Appearance.BackColor2 = Color.Silver
        btnFusai.Appearance.BackColor2 = Color.Silver
        btnJunshisan.Appearance.BackColor2 = Color.Silver
        btnHiyo.Appearance.BackColor2 = Color.Silver
        btnShueki.Appearance.BackColor2 = Color.Silver
        btnSeizo.Appearance.BackColor2 = Color.WhiteSmoke

        RaiseEvent Click_Seizo()
    End Sub


    ''' <summary>
    ''' Each button's ShapeImage is disposed and then its reference cleared, so the button no longer
    ''' holds the disposed image.
    ''' </summary>
    Private Sub frmZaiFwKamokuGuideForm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' An exception at any step ends the sequence, and the Catch discards it, so no error
        ' escapes the Disposed event.
        Try
            btnAll.ShapeImage.Dispose()
            btnAll.ShapeImage = Nothing
            btnShisan.ShapeImage.Dispose()
            btnShisan.ShapeImage = Nothing
            btnFusai.ShapeImage.Dispose()
            btnFusai.ShapeImage = Nothing
            btnJunshisan.ShapeImage.Dispose()
            btnJunshisan.ShapeImage = Nothing
            btnHiyo.ShapeImage.Dispose()
            btnHiyo.ShapeImage = Nothing
            btnShueki.ShapeImage.Dispose()
            btnShueki.ShapeImage = Nothing
            btnSeizo.ShapeImage.Dispose()
            btnSeizo.ShapeImage = Nothing
        Catch ex As Exception

        End Try

    End Sub


End Class
