''' <summary>
''' CSV決算書の出力・取込で使用できる文字の定義
''' </summary>
''' <remarks>
''' PermitChr：半角英数記号（0x20～0x7E）と JIS X 0208 の全角文字（Shift_JIS の 2 バイト文字のうち機種依存文字を除くもの）。
''' ControlChr：改行文字（CR、LF）。改行を許す項目だけで使う。
''' KanaCheckRegex：半角カナ（全角にしてから使う文字）。
''' </remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")>
Public Class ZaiKsCSVKessanPermitChrData

    ''' <summary>
    ''' Built once when the type is first used; every instance returns these same shared sets, so a
    ''' caller that adds to or removes from them changes them for all users.
    ''' </summary>
    Private Shared ReadOnly s_PermitChr As HashSet(Of Char) = CreatePermitChr()
    Private Shared ReadOnly s_ControlChr As New HashSet(Of Char) From {ControlChars.Cr, ControlChars.Lf}
    ''' <summary>
    ''' Matches only when the whole string is one or more characters in U+FF61–U+FF9F; an empty
    ''' string does not match.
    ''' </summary>
    Private Shared ReadOnly s_KanaCheckRegex As New System.Text.RegularExpressions.Regex("^[\uFF61-\uFF9F]+$")

    ''' <summary>使用できる文字</summary>
    Public ReadOnly Property PermitChr As HashSet(Of Char)
        Get
            Return s_PermitChr
        End Get
    End Property

    ''' <summary>改行文字</summary>
    Public ReadOnly Property ControlChr As HashSet(Of Char)
        Get
            Return s_ControlChr
        End Get
    End Property

    ''' <summary>半角カナに一致する正規表現</summary>
    Public ReadOnly Property KanaCheckRegex As System.Text.RegularExpressions.Regex
        Get
            Return s_KanaCheckRegex
        End Get
    End Property

    Private Shared Function CreatePermitChr() As HashSet(Of Char)
        Dim result As New HashSet(Of Char)
        ' Inclusive range, so 95 characters from space through tilde.
        For code As Integer = &H20 To &H7E
            result.Add(ChrW(code))
        Next
        ' Exception fallbacks make an undefined byte pair throw rather than decode to a
        ' replacement character that would otherwise enter the set.
        Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding(932, System.Text.EncoderFallback.ExceptionFallback, System.Text.DecoderFallback.ExceptionFallback)
        ' 第1バイト 0x81～0x84（記号・英数・かな・ギリシャ・キリル）、0x88～0x9F と 0xE0～0xEA（漢字）
        Dim leads As New List(Of Integer)
        For lead As Integer = &H81 To &H84 : leads.Add(lead) : Next
        For lead As Integer = &H88 To &H9F : leads.Add(lead) : Next
        For lead As Integer = &HE0 To &HEA : leads.Add(lead) : Next
        ' Leads 0x85–0x87 and 0xEB upward are never tried.
        For Each lead As Integer In leads
            For trail As Integer = &H40 To &HFC
                If trail = &H7F Then Continue For
                Try
                    Dim s As String = sjis.GetString(New Byte() {CByte(lead), CByte(trail)})
                    ' Only a pair that decodes to exactly one character is added.
                    If s.Length = 1 Then result.Add(s(0))
                Catch ex As System.Text.DecoderFallbackException
                    ' 未定義の位置
                End Try
            Next
        Next
        Return result
    End Function
End Class
