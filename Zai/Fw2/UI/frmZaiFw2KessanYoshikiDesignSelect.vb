' Lets the user pick one of six cover designs, "0" to "5", each shown as a picture box whose image
' file is read from the path returned by PathInfo.GetCrfFilePath, or from the download result when
' running in the cloud. On load, SetKeisenPattern fills the six boxes. If it fails, OK is disabled
' and preselection is skipped; otherwise SetSelectPicture marks the box that matches the Pattern
' property. The selection is kept only as border style: the chosen box is Inset and the others are
' Raised. Clicking OK or double-clicking a box writes the first Inset box back into Pattern and
' ends the dialog with OK, so a caller sets Pattern before showing the form and reads it
' afterwards.
Imports System.Drawing.Printing
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 決算書用表紙デザイン選択画面
''' </summary>
''' <remarks>
''' </remarks>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Public Class frmZaiFw2KessanYoshikiDesignSelect
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "定数"

    ''' <summary>罫線パターン０</summary>
    Private Const Pattern0 As String = "0"
    ''' <summary>罫線パターン１</summary>
    Private Const Pattern1 As String = "1"
    ''' <summary>罫線パターン２</summary>
    Private Const Pattern2 As String = "2"
    ''' <summary>罫線パターン３</summary>
    Private Const Pattern3 As String = "3"
    ''' <summary>罫線パターン４</summary>
    Private Const Pattern4 As String = "4"
    ''' <summary>罫線パターン５</summary>
    Private Const Pattern5 As String = "5"

    ''' <summary>罫線パターン画像０</summary>
    Private Const PictureName0 As String = "KsHyoshi0.jpg"
    ''' <summary>罫線パターン画像１</summary>
    Private Const PictureName1 As String = "KsHyoshi1.jpg"
    ''' <summary>罫線パターン画像２</summary>
    Private Const PictureName2 As String = "KsHyoshi2.jpg"
    ''' <summary>罫線パターン画像３</summary>
    Private Const PictureName3 As String = "KsHyoshi3.jpg"
    ''' <summary>罫線パターン画像４</summary>
    Private Const PictureName4 As String = "KsHyoshi4.jpg"
    ''' <summary>罫線パターン画像５</summary>
    Private Const PictureName5 As String = "KsHyoshi5.jpg"

#End Region

#Region "変数"

    ''' <summary>罫線パターン</summary>
    Private m_Pattern As String = String.Empty
#End Region

#Region "プロパティ"

    ''' <summary>罫線パターン</summary>
    Public Property Pattern As String
        Get
            ' Before OK this holds whatever the caller set. After a successful OK it holds "0" to
            ' "5" for the Inset box, or it keeps its earlier value if no box is Inset.
            Return m_Pattern
        End Get
        Set(ByVal Value As String)
            ' Only "0" to "5" preselects a specific box. Any other value, including the empty
            ' default, makes SetSelectPicture fall back to the first enabled box.
            m_Pattern = Value
        End Set
    End Property
#End Region


#Region "フォーム処理・独自処理"

    ''' <summary>
    ''' フォームロードイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiFw2KessanYoshikiDesignSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters here: the images must be loaded and the boxes enabled before
        ' SetSelectPicture checks Enabled. SetKeisenPattern returns True after any failure, having
        ' already shown its own message, and then the user can only cancel.
        Try
            '罫線パターン数のセット
            If SetKeisenPattern() = True Then
                '罫線無しの時は処理終了
                btnOK.Enabled = False
                btnCancel.Focus()
                Exit Sub
            End If

            '前回選択された罫線パターンのセット
            Call SetSelectPicture()

        Catch ex As Exception
            ' Catches errors the helpers do not handle themselves, such as one from
            ' GetCrfFilePath, which SetKeisenPattern calls before its own Try block. The form
            ' stays open in whatever state was reached.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 罫線パターン選択クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub picHyoshiDesign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picKessanshoHyoshiDesignKbn0.Click, picKessanshoHyoshiDesignKbn1.Click, picKessanshoHyoshiDesignKbn2.Click, picKessanshoHyoshiDesignKbn3.Click, picKessanshoHyoshiDesignKbn4.Click, picKessanshoHyoshiDesignKbn5.Click

        Dim targetArray As JalnorexPictureBox()
        Dim targetBox As JalnorexPictureBox

        ' Every box is reset before the sender is marked, so at most one box is Inset at a time.
        ' SetSelectHyoshiPattern relies on this to find the choice.
        Try
            '現在罫線画像をすべてデフォルトに戻す
            targetArray = New JalnorexPictureBox() {picKessanshoHyoshiDesignKbn0, picKessanshoHyoshiDesignKbn1, _
                                                    picKessanshoHyoshiDesignKbn2, picKessanshoHyoshiDesignKbn3, _
                                                    picKessanshoHyoshiDesignKbn4, picKessanshoHyoshiDesignKbn5}
            For Each targetBox In targetArray
                targetBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
            Next

            '選択された罫線画像を選択状態にする
            If TypeOf sender Is JalnorexPictureBox Then
                ' If the sender is some other type, only the reset above applies, and no box stays
                ' selected.
                targetBox = CType(sender, JalnorexPictureBox)
                targetBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("罫線パターンの選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ＯＫボタン処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, picKessanshoHyoshiDesignKbn0.DoubleClick, picKessanshoHyoshiDesignKbn1.DoubleClick, picKessanshoHyoshiDesignKbn2.DoubleClick, picKessanshoHyoshiDesignKbn3.DoubleClick, picKessanshoHyoshiDesignKbn4.DoubleClick, picKessanshoHyoshiDesignKbn5.DoubleClick
        ' A double-click on a box also raises that box's Click, which marks it Inset. With the
        ' usual Windows Forms order, Click comes before DoubleClick, so a double-click commits
        ' that design in one step.
        Try
            '選択又は設定された罫線パターンをセットする
            SetSelectHyoshiPattern()

            '処理終了
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ' When this fails, DialogResult is not set, so the dialog stays open and the earlier
            ' Pattern value is not reported as OK.
            UIUtil.ShowErrorMessage("罫線パターンの決定処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "private method"

    ''' <summary>
    ''' 罫線パターン数のセット
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Function SetKeisenPattern() As Boolean
        ' Starts as True so that every failure path reports that no patterns are available. It
        ' becomes False only after all six images are in place.
        Dim returnValue As Boolean = True
        ' Each image path is this value with the file name appended directly, with no separator
        ' added. The call sits outside the Try, so its exceptions go to the Load handler instead
        ' of the message below.
        Dim completeFilePath As String = Framework.Library.PathInfo.GetCrfFilePath(False, UserContext.SubSystemID, UserContext.SubSystemVersion, True)

        Try
            Dim string0 As String = completeFilePath + PictureName0
            Dim string1 As String = completeFilePath + PictureName1
            Dim string2 As String = completeFilePath + PictureName2
            Dim string3 As String = completeFilePath + PictureName3
            Dim string4 As String = completeFilePath + PictureName4
            Dim string5 As String = completeFilePath + PictureName5

            ' In cloud mode, each path is replaced by whatever FileDownload returns, and that
            ' returned path is what LoadImageCopy opens.
            If Framework.UI.AccessController.Instance.isCloud() Then
                Dim cloudUtil As New Framework.Library.CloudUtil
                string0 = cloudUtil.FileDownload(string0)
                string1 = cloudUtil.FileDownload(string1)
                string2 = cloudUtil.FileDownload(string2)
                string3 = cloudUtil.FileDownload(string3)
                string4 = cloudUtil.FileDownload(string4)
                string5 = cloudUtil.FileDownload(string5)
            End If

            ' Each image is copied and its file closed at once. Images load in
            ' order 0 to 5. An error stops at that image and shows a message, and the boxes after
            ' it keep the images from the form resources.
            Dim imageKbn0 As Image = LoadImageCopy(string0)
            '画像の設定
            picKessanshoHyoshiDesignKbn0.Image = imageKbn0
            '選択可にする
            picKessanshoHyoshiDesignKbn0.Enabled = True
            '背景を元に戻す
            picKessanshoHyoshiDesignKbn0.BackColor = Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))

            ' Box 1 gets the same three steps as box 0: its image, Enabled set to True, and the
            ' common background color.
            Dim imageKbn1 As Image = LoadImageCopy(string1)
            picKessanshoHyoshiDesignKbn1.Image = imageKbn1
            picKessanshoHyoshiDesignKbn1.Enabled = True
            picKessanshoHyoshiDesignKbn1.BackColor = Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))

            Dim imageKbn2 As Image = LoadImageCopy(string2)
            picKessanshoHyoshiDesignKbn2.Image = imageKbn2
            picKessanshoHyoshiDesignKbn2.Enabled = True
            picKessanshoHyoshiDesignKbn2.BackColor = Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))

            Dim imageKbn3 As Image = LoadImageCopy(string3)
            picKessanshoHyoshiDesignKbn3.Image = imageKbn3
            picKessanshoHyoshiDesignKbn3.Enabled = True
            picKessanshoHyoshiDesignKbn3.BackColor = Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))

            Dim imageKbn4 As Image = LoadImageCopy(string4)
            picKessanshoHyoshiDesignKbn4.Image = imageKbn4
            picKessanshoHyoshiDesignKbn4.Enabled = True
            picKessanshoHyoshiDesignKbn4.BackColor = Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))

            Dim imageKbn5 As Image = LoadImageCopy(string5)
            picKessanshoHyoshiDesignKbn5.Image = imageKbn5
            picKessanshoHyoshiDesignKbn5.Enabled = True
            picKessanshoHyoshiDesignKbn5.BackColor = Color.FromArgb(CType(237, Byte), CType(242, Byte), CType(242, Byte))

            ' Reached only when all six images loaded. False tells the Load handler to go on to
            ' preselection.
            returnValue = False

            Return returnValue
        Catch ex As Exception
            ' The message is shown here, so the Load handler only disables OK and does not report
            ' the error again.
            UIUtil.ShowErrorMessage("罫線パターンの画像表示処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
        ' After a caught error, returnValue is still True, and the form is left with OK disabled.
        Return returnValue
    End Function

    ''' <summary>
    ''' ファイルから画像を読み込み、ファイルを閉じた複製を返す
    ''' </summary>
    Private Function LoadImageCopy(ByVal filePath As String) As Image
        ' Image.FromFile keeps the file open for as long as the returned image lives. Copying it
        ' into a new Bitmap and disposing the original at the end of Using releases the file while
        ' the copy stays usable. A missing or unreadable file throws here, and SetKeisenPattern
        ' catches it.
        Using fileImage As Image = Image.FromFile(filePath)
            Return New Bitmap(fileImage)
        End Using
    End Function

    ''' <summary>
    ''' 前回選択された罫線パターンの選択表示
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetSelectPicture()
        '罫線パターンの設定 
        '※ 存在する罫線パターンのみセットする
        Select Case m_Pattern
            ' Each case marks its own box only if that box is enabled. For example, Pattern "3"
            ' with box 3 enabled makes box 3 Inset, while "3" with box 3 disabled falls through to
            ' the first enabled box.
            Case Pattern0
                If picKessanshoHyoshiDesignKbn0.Enabled Then
                    picKessanshoHyoshiDesignKbn0.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Else
                    '選択された罫線パターンが選択不可の場合は選択可能な罫線パターンを選択する
                    Call SetSelectPictureOthers()
                End If
            Case Pattern1
                If picKessanshoHyoshiDesignKbn1.Enabled Then
                    picKessanshoHyoshiDesignKbn1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Else
                    Call SetSelectPictureOthers()
                End If
            Case Pattern2
                If picKessanshoHyoshiDesignKbn2.Enabled Then
                    picKessanshoHyoshiDesignKbn2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Else
                    Call SetSelectPictureOthers()
                End If
            Case Pattern3
                If picKessanshoHyoshiDesignKbn3.Enabled Then
                    picKessanshoHyoshiDesignKbn3.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Else
                    Call SetSelectPictureOthers()
                End If
            Case Pattern4
                If picKessanshoHyoshiDesignKbn4.Enabled Then
                    picKessanshoHyoshiDesignKbn4.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Else
                    Call SetSelectPictureOthers()
                End If
            Case Pattern5
                If picKessanshoHyoshiDesignKbn5.Enabled Then
                    picKessanshoHyoshiDesignKbn5.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Else
                    Call SetSelectPictureOthers()
                End If
            Case Else
                ' Handles the empty default and any unknown value such as "9" the same way as a
                ' disabled choice.
                Call SetSelectPictureOthers()
        End Select
    End Sub

    ''' <summary>
    ''' 選択された罫線パターンの選択が不可またはされていなかった場合は選択可能な罫線パターンを選択する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetSelectPictureOthers()
        Dim targetArray As JalnorexPictureBox()
        Dim targetBox As JalnorexPictureBox

        ' The boxes are listed in pattern order, so the fallback prefers the lowest-numbered
        ' enabled design.
        targetArray = New JalnorexPictureBox() {picKessanshoHyoshiDesignKbn0, picKessanshoHyoshiDesignKbn1, _
                                                   picKessanshoHyoshiDesignKbn2, picKessanshoHyoshiDesignKbn3, _
                                                   picKessanshoHyoshiDesignKbn4, picKessanshoHyoshiDesignKbn5}

        ' Stops at the first enabled box. If no box is enabled, nothing becomes Inset, and a later
        ' OK leaves m_Pattern unchanged.
        For Each targetBox In targetArray
            If targetBox.Enabled Then
                targetBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' 罫線パターンの決定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetSelectHyoshiPattern()
        Dim targetArray As JalnorexPictureBox()
        Dim targetBox As JalnorexPictureBox
        Dim name As String

        ' The array order matches the patterns "0" to "5" and decides which box wins if more than
        ' one were Inset.
        targetArray = New JalnorexPictureBox() {picKessanshoHyoshiDesignKbn0, picKessanshoHyoshiDesignKbn1, _
                                                   picKessanshoHyoshiDesignKbn2, picKessanshoHyoshiDesignKbn3, _
                                                   picKessanshoHyoshiDesignKbn4, picKessanshoHyoshiDesignKbn5}

        ' Scans from box 0 to box 5 and stops at the first Inset box. For example, if box 2 is
        ' Inset, its name matches the third case and m_Pattern becomes "2".
        For Each targetBox In targetArray
            If targetBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset Then
                name = targetBox.Name
                ' Boxes are identified by comparing Name strings rather than references, so the
                ' boxes need distinct names for the mapping to hold.
                Select Case name
                    Case picKessanshoHyoshiDesignKbn0.Name
                        m_Pattern = Pattern0
                        Exit For
                    Case picKessanshoHyoshiDesignKbn1.Name
                        m_Pattern = Pattern1
                        Exit For
                    Case picKessanshoHyoshiDesignKbn2.Name
                        m_Pattern = Pattern2
                        Exit For
                    Case picKessanshoHyoshiDesignKbn3.Name
                        m_Pattern = Pattern3
                        Exit For
                    Case picKessanshoHyoshiDesignKbn4.Name
                        m_Pattern = Pattern4
                        Exit For
                    Case picKessanshoHyoshiDesignKbn5.Name
                        m_Pattern = Pattern5
                        Exit For
                    ' Any other name ends the scan without changing m_Pattern.
                    Case Else
                        Exit For
                End Select
            End If
        Next
    End Sub

#End Region

#End Region

End Class 'frmZaiFw2KessanYoshikiDesignSelect
