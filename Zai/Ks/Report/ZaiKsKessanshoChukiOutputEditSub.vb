' Fills a section report that prints the notes of a financial statement, driven entirely by the
' report engine's events. ReportStart reads the customize data into m_CustomInfo and decides
' whether the office-name footer is shown. The header and footer Format handlers then fill their
' text from that object's output-style flags, so ReportStart must run before them. For each row,
' FetchData stores the major-item name and rewraps the RTF note text at 80 Shift_JIS bytes per
' line before handing it to the Chuki control. GroupHeader2_Format then uses the stored name to
' move the item line.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class ZaiKsKessanshoChukiOutputEditSub
    Inherits ZaiFwAREditBase

    Private m_CustomInfo As ZaiKsKessanshoResultData
    Private m_DaiKomokuName As String
    ''' <summary>
    ''' Design-time start X of KomokuLine, kept so that each group header offsets from the original
    ''' position instead of adding to the previous shift.
    ''' </summary>
    Private m_KomokuLineX1 As Single

    Public Sub New()

        InitializeComponent()

        '太線の出力可能
        BoldOutputPermit = False

    End Sub

    Private Sub ZaiKsKessanshoChukiOutputEditSub_ReportStart(ByVal sender As Object, _
                                              ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Try
            ' A Customize object of another type makes this cast throw, and the exception is
            ' rethrown so drawing stops.
            m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiKsKessanshoResultData)
            m_KomokuLineX1 = Me.KomokuLine.X1

            '会計事務所名称行(グループフッダー１)を改ページ（ページフッダー前）に表示
            '会計事務所名称出力区分と会計事務所名称が空白の場合、会計事務所名称行を非表示
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanKaikeiJimushoNameKbn = False _
                OrElse (RemoveSpace(m_CustomInfo.JimushoName).Equals(String.Empty) = True) Then
                Me.GroupFooter1.Visible = False
            End If

        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Sub ZaiKsKessanshoChukiOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        Try
            ' Grouping on DaiKomokuID starts a new GroupHeader2 each time that value changes
            ' between rows.
            Me.GroupHeader2.DataField = "DaiKomokuID"
            Me.Daikomoku.DataField = "DaiKomokuName"
            Me.Midashi.DataField = "Numbering"
            Me.Shokomoku.DataField = "ShoKomokuName"
        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        Try
            '自至年度のセット
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanJigyoNendoKbn = True Then
                ' ChangeGannen turns a first-year text such as "X 1年" into "X元年".
                Me.FromJigyoNendo.Value = "自 " + ChangeGannen(m_CustomInfo.FromNendo)
                Me.ToJigyoNendo.Value = "至 " + ChangeGannen(m_CustomInfo.ToNendo)
            Else
                Me.FromJigyoNendo.Value = ""
                Me.ToJigyoNendo.Value = ""
            End If

            '顧問先名称のセット
            If (m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanKomonsakiNameKbn = True) Then
                Me.KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            Else
                Me.KomonsakiName.Value = ""
            End If

        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Try
            Me.HeaderKomoku.Value = m_CustomInfo.Chuki
        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format

        Dim slen As Single


        Try

            slen = 0

            ' Each Shift_JIS byte of the name is treated as Width/74 wide. With a width of 7.4 and
            ' a 20-byte name, the line start moves right by 2.0. The name comes from the latest
            ' FetchData call.
            slen = Me.Daikomoku.Width / 74 * System.Text.ASCIIEncoding.GetEncoding("Shift_JIS").GetByteCount(m_DaiKomokuName)


            Me.KomokuLine.X1 = m_KomokuLineX1 + slen

        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Sub ZaiKsKessanshoChukiOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Try
            m_DaiKomokuName = NStr(Me.Fields("DaiKomokuName").Value)

            ' The RichTextBox is used only to edit the RTF text by character offsets, and it is
            ' disposed when the block ends.
            Using r As New System.Windows.Forms.RichTextBox()
            r.Rtf = NStr(Me.Fields("ChukiNaiyo").Value)

            Dim i As Integer
            Dim line As String
            Dim alllen As Integer
            Dim slen As Integer
            Dim slen1 As Integer
            Dim pos As Integer
            Dim posLine As Integer
            Dim space As Integer
            If r.Lines.Length > 0 Then
                i = 0
                Do
                    line = r.Lines(i)
                    ' Only lines longer than 80 bytes are split. The remainder becomes the next
                    ' line, which a later pass checks again.
                    If ASCIIEncoding.GetEncoding("Shift_JIS").GetByteCount(line) > 80 Then
                        slen = 0
                        pos = 0
                        ' Walks the line adding each character's byte count. It stops on the
                        ' character that reaches exactly 80 bytes, or steps back one when a 2-byte
                        ' character would cross 80. Example: 79 bytes followed by a 2-byte
                        ' character leaves pos on the last character that fits.
                        Do While True
                            slen1 = ASCIIEncoding.GetEncoding("Shift_JIS").GetByteCount(line.Substring(pos, 1))
                            If (slen + slen1) = 80 Then
                                Exit Do
                            ElseIf (slen + slen1) > 80 Then
                                pos = pos - 1
                                Exit Do
                            Else
                                slen = slen + slen1
                                pos = pos + 1
                            End If
                        Loop
                        alllen = 0
                        ' Converts the line index to an offset in Text by counting one separator
                        ' character after each earlier line.
                        For n As Integer = 0 To i - 1
                            alllen = alllen + (r.Lines(n).Length + 1)
                        Next
                        r.SelectionStart = alllen + pos
                        r.SelectionLength = 1
                        ' Replaces the character at pos with itself plus a line feed, so the break
                        ' falls right after it and Lines grows by one.
                        r.SelectedText = r.SelectedText + "" + vbLf

                        '半角空白が戻る対応
                        posLine = r.Lines(i + 1).Length
                        space = r.Lines(i + 1).TrimStart(" ").Length

                        If posLine > space Then
                            alllen = 0
                            For n As Integer = 0 To i
                                alllen = alllen + (r.Lines(n).Length + 1)
                            Next
                            r.SelectionStart = alllen
                            r.SelectionLength = posLine - space
                            r.SelectedText = ""
                        End If

                    End If

                    i = i + 1
                Loop While r.Lines.Length > i
            End If

            ' The text is copied as RTF so that its formatting is kept.
            Me.Chuki.Rtf = r.Rtf

            End Using

        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        Try
            '会計事務所名称のセット
            If (m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanKaikeiJimushoNameKbn = True) Then
                Me.JimushoName.Value = m_CustomInfo.JimushoName
            Else
                Me.JimushoName.Value = ""
            End If

        Catch ex As Exception
            'シートへの描画を中止します
            Throw
        End Try
    End Sub

    Private Function ChangeGannen(ByVal [text] As String) As String
        [text] = [text].Replace(" 1年", "元年")
        Return [text]
    End Function

End Class
