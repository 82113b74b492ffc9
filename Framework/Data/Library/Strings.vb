' Provides string helpers for fixed-width Japanese text, where width is counted in Shift_JIS
' bytes, along with SQL literal escaping and string encryption. The byte-aware methods measure
' each character through the shared SJis encoding. MidB delegates to MidB2, StringDivide calls
' MidB repeatedly to cut leading pieces, and EqualizeText strips spaces with RemoveSpace before
' counting bytes. HasCheckFullFront works on an already encoded byte array and relies on
' IsLeadByte. Apart from that read-only encoding, the module keeps no state.
Imports System.Security.Cryptography
Imports System.Text

Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' 文字列処理。バイト数は Shift_JIS（全角 2 バイト、半角 1 バイト）で数える。
    ''' Framework.Library を Imports したファイルでは Microsoft.VisualBasic.Strings より優先されるため、
    ''' そこで使われる Right も同じ動作で持つ。モジュールなので、そのファイルでは EscapeQ 等を修飾なしでも呼べる。
    ''' </summary>
    Public Module Strings

        ''' <summary>
        ''' Counting one character at a time gives 1 for a half-width character and 2 for a
        ''' full-width one, so "aあ" counts as 3 bytes.
        ''' </summary>
        Private ReadOnly SJis As Encoding = Encoding.GetEncoding("shift_jis")

        ''' <summary>MidB2 の結果</summary>
        Public Class MidBResult
            ''' <summary>切り出した文字列</summary>
            Public Property Value As String
            ''' <summary>指定の長さで切り詰めたとき True</summary>
            Public Property IsCut As Boolean
        End Class

        ''' <summary>
        ''' 数値を書式化して指定の長さに右詰めする。長すぎるときは右側を残す。
        ''' 例: RSetFormat(3, "##", 2) は " 3"、RSetFormat(-1234, "#,##0", 8, True) は "  △1,234"。
        ''' </summary>
        ''' <param name="value">数値</param>
        ''' <param name="formatString">書式</param>
        ''' <param name="length">文字数</param>
        ''' <param name="minusReplacement">True なら "-" を "△" に置き換える</param>
        Public Function RSetFormat(ByVal value As Object, ByVal formatString As String, ByVal length As Integer, Optional ByVal minusReplacement As Boolean = False) As String
            ' 数値の文字列は数値として書式化し、値のないもの・数値でない文字列はそのまま（Windows の Format と同じ。Mono の Format は文字列には書式自体を返す）
            Dim number As Object = If(TypeOf value Is String AndAlso IsNumeric(value), CDec(value), value)
            ' Nothing, DBNull and non-numeric strings become text without formatting, while
            ' numbers, including numeric strings converted to Decimal above, go through Format.
            ' For example, RSetFormat("12", "000", 5) formats 12 as "012" and pads it to "  012".
            Dim result As String = If(number Is Nothing OrElse IsDBNull(number) OrElse TypeOf number Is String, Convert.ToString(number), Microsoft.VisualBasic.Format(number, formatString))
            If minusReplacement Then result = result.Replace("-", "△")
            If length <= 0 Then Return String.Empty
            ' Right keeps the last length characters, so an over-long value loses its left side,
            ' and RSet then pads on the left with spaces: RSetFormat(12345, "0", 3) gives "345".
            Return Microsoft.VisualBasic.RSet(Microsoft.VisualBasic.Right(result, length), length)
        End Function

        ''' <summary>半角・全角の空白をすべて取り除く（Nothing は空文字）</summary>
        <System.Runtime.CompilerServices.Extension()>
        Public Function RemoveSpace(ByVal value As String) As String
            If value Is Nothing Then Return String.Empty
            ' Only the half-width space and the full-width space are removed; tabs and line breaks
            ' stay.
            Return value.Replace(" ", String.Empty).Replace("　", String.Empty)
        End Function

        ''' <summary>右端から指定文字数を返す（Microsoft.VisualBasic.Strings.Right と同じ）</summary>
        Public Function Right(ByVal value As String, ByVal length As Integer) As String
            Return Microsoft.VisualBasic.Right(value, length)
        End Function

        ''' <summary>
        ''' SQL・フィルタの文字列リテラル用に単引用符を二重にする。
        ''' forLike が True なら LIKE のワイルドカード文字も [ ] で囲んで文字そのものにする。
        ''' </summary>
        Public Function EscapeQ(ByVal value As String, Optional ByVal forLike As Boolean = False) As String
            If value Is Nothing Then Return String.Empty
            ' Without forLike, only quotes are doubled, so it's becomes it''s.
            If Not forLike Then Return value.Replace("'", "''")
            Dim sb As New StringBuilder
            For Each c As Char In value
                Select Case c
                    Case "'"c
                        sb.Append("''")
                    ' Each LIKE special character is wrapped in brackets so that it matches
                    ' itself: "50%_off" becomes "50[%][_]off".
                    Case "["c, "]"c, "%"c, "*"c, "_"c
                        sb.Append("["c).Append(c).Append("]"c)
                    Case Else
                        sb.Append(c)
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' バイト位置で部分文字列を返す（開始は 1 から）。全角文字の途中で切れる分は含めない。
        ''' </summary>
        ''' <param name="value">文字列</param>
        ''' <param name="start">開始バイト位置（1 から）</param>
        ''' <param name="length">バイト数（省略時は末尾まで）</param>
        Public Function MidB(ByVal value As String, ByVal start As Integer, Optional ByVal length As Integer = -1) As String
            Return MidB2(value, start, length).Value
        End Function

        ''' <summary>MidB と同じ切り出しを行い、切り詰めたかどうかも返す</summary>
        Public Function MidB2(ByVal value As String, ByVal start As Integer, Optional ByVal length As Integer = -1) As MidBResult
            Dim result As New MidBResult With {.Value = String.Empty}
            If String.IsNullOrEmpty(value) Then Return result
            If start < 1 Then start = 1
            Dim sb As New StringBuilder
            Dim pos As Integer = 1
            Dim taken As Integer = 0
            For Each c As Char In value
                Dim w As Integer = SJis.GetByteCount(c.ToString())
                ' pos is the 1-based byte at which c begins. A full-width character that begins
                ' before start is skipped even when its second byte is at start: for "あい" with
                ' start 2, あ begins at 1 and is skipped, and い begins at 3 and is taken.
                If pos >= start Then
                    ' A negative length means no limit. Taking stops at the first character that
                    ' would go past length, so MidB2("aあb", 1, 2) returns "a" with IsCut True,
                    ' because あ would need bytes 2 and 3.
                    If length >= 0 AndAlso taken + w > length Then
                        result.IsCut = True
                        Exit For
                    End If
                    sb.Append(c)
                    taken += w
                End If
                pos += w
            Next
            result.Value = sb.ToString()
            Return result
        End Function

        ''' <summary>
        ''' 文字列を count 個に分ける。最後以外は maxBytes バイトまで、最後の要素に残りすべてを入れる。
        ''' 足りない要素は空文字。
        ''' </summary>
        Public Function StringDivide(ByVal value As String, ByVal count As Integer, ByVal maxBytes As Integer) As String()
            ' A count below 1 still gives one element holding the whole value.
            Dim result(System.Math.Max(count, 1) - 1) As String
            Dim rest As String = If(value, String.Empty)
            For i As Integer = 0 To result.Length - 1
                If i = result.Length - 1 Then
                    result(i) = rest
                Else
                    ' Each piece holds at most maxBytes bytes without splitting a full-width
                    ' character, and rest drops that piece by its character count. For "あいう" with
                    ' count 2 and maxBytes 3, the result is {"あ", "いう"}.
                    result(i) = MidB(rest, 1, maxBytes)
                    rest = rest.Substring(result(i).Length)
                End If
            Next
            Return result
        End Function

        ''' <summary>
        ''' 空白を除いた文字の間に半角空白を均等に入れて totalBytes バイトにそろえる（均等割付）。
        ''' すでに totalBytes 以上なら空白を除いただけで返す。
        ''' </summary>
        Public Function EqualizeText(ByVal value As String, ByVal totalBytes As Integer) As String
            Dim text As String = RemoveSpace(value)
            Dim spaces As Integer = totalBytes - SJis.GetByteCount(text)
            If spaces <= 0 OrElse text.Length = 0 Then Return text
            ' A single character gets all the spaces after it, so "A" padded to 4 bytes is "A   ".
            If text.Length = 1 Then Return text & New String(" "c, spaces)
            Dim gaps As Integer = text.Length - 1
            Dim sb As New StringBuilder
            For i As Integer = 0 To text.Length - 1
                sb.Append(text(i))
                ' The gaps share the spaces equally, and the remainder goes one each to the first
                ' gaps: "ABC" padded to 8 bytes has 5 spaces over 2 gaps, giving "A   B  C".
                If i < gaps Then sb.Append(New String(" "c, spaces \ gaps + If(i < spaces Mod gaps, 1, 0)))
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Shift_JIS のバイト列で、position バイト目（1 から）が全角文字の 2 バイト目なら True
        ''' （そこで切ると全角文字が前後に分かれる）。
        ''' </summary>
        Public Function HasCheckFullFront(ByVal bytes As Byte(), ByVal position As Integer) As Boolean
            Dim i As Integer = 0
            ' The walk starts at the first byte and steps two at a lead byte and one otherwise, so
            ' a second byte that falls in the lead range is never taken for a lead byte.
            Do While i < bytes.Length AndAlso i < position - 1
                If IsLeadByte(bytes(i)) Then
                    ' The lead byte sits just before position, so the byte at position is its
                    ' second byte; a position of 1 or less never gets here and gives False.
                    If i + 1 = position - 1 Then Return True
                    i += 2
                Else
                    i += 1
                End If
            Loop
            Return False
        End Function

        ''' <summary>
        ''' 文字列を暗号化して Base64 で返す（AES、鍵は key の SHA-256、先頭 16 バイトが IV）
        ''' </summary>
        Public Function EncryptString(ByVal value As String, ByVal key As String) As String
            Using aes As Aes = Aes.Create()
                Using sha As SHA256 = SHA256.Create()
                    ' The key is the 32-byte SHA-256 hash of the UTF-8 key text, so a key string
                    ' of any length gives a 256-bit AES key.
                    aes.Key = sha.ComputeHash(Encoding.UTF8.GetBytes(key))
                End Using
                ' A fresh random IV on each call makes the output differ for the same input, and
                ' storing it in front lets a decryptor read it back from the first 16 bytes.
                aes.GenerateIV()
                Using enc As ICryptoTransform = aes.CreateEncryptor()
                    Dim plain As Byte() = Encoding.UTF8.GetBytes(If(value, String.Empty))
                    ' Aes.Create defaults to CBC with PKCS7 padding, so the ciphertext fills whole
                    ' 16-byte blocks, and a 16-byte input gives 32 bytes.
                    Dim cipher As Byte() = enc.TransformFinalBlock(plain, 0, plain.Length)
                    Dim all(aes.IV.Length + cipher.Length - 1) As Byte
                    Buffer.BlockCopy(aes.IV, 0, all, 0, aes.IV.Length)
                    Buffer.BlockCopy(cipher, 0, all, aes.IV.Length, cipher.Length)
                    Return Convert.ToBase64String(all)
                End Using
            End Using
        End Function

        ''' <summary>Shift_JIS の 2 バイト文字の 1 バイト目か</summary>
        Private Function IsLeadByte(ByVal b As Byte) As Boolean
            Return (b >= &H81 AndAlso b <= &H9F) OrElse (b >= &HE0 AndAlso b <= &HFC)
        End Function

    End Module

End Namespace
