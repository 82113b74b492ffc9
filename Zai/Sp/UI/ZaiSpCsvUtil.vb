Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' CSV入出力共通処理クラス (@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpCsvUtil

	''' <summary>
	''' This is a file dialog filter: a description, a "|" separator, then two patterns joined
	''' by ";".
	''' </summary>
	Public Const FilterString As String = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"
	''' <summary>
	''' ファイルパスの文字列検証
	''' </summary>
	''' <param name="filePath">ファイルパス</param>
	''' <returns>ファイルパスとして正しい場合、True</returns>
	Public Shared Function IsValidFilePath(ByVal filePath As String) As Boolean
		'OpenFileDialogで設定されるFileNameには、沢山のピリオドが使われるので
		Dim invalidFileNameChars() As Char = New Char() {"/"c, "*"c, "?"c}.Where(Function(c) c <> System.IO.Path.DirectorySeparatorChar).ToArray()
		' Besides the platform's invalid path characters, "/", "*" and "?" are rejected. "\"
		' and ":" stay allowed, because a full path needs them, and so does "/" where it is the
		' platform's directory separator.
		Dim invalidPathChars() As Char = System.IO.Path.InvalidPathChars
		'Checks for exception if input is nothing.
		If filePath Is Nothing Then Return False
		'Checks for any invalid Characters in FilePath. 
		If 0 <= filePath.IndexOfAny(invalidPathChars) OrElse 0 <= filePath.IndexOfAny(invalidFileNameChars) Then Return False
		Return True
	End Function

	''' <summary>
	''' ファイル名の拡張子の有効性判定
	''' </summary>
	''' <param name="fileName">ファイル名（ディレクトリを含まない)</param>
	''' <returns>拡張子が許容される場合、True</returns>
	Public Shared Function IsValidFileExtension(ByVal fileName As String) As Boolean
		If fileName Is Nothing Then Return False
		Dim extension As String = System.IO.Path.GetExtension(fileName)
		' The comparison ignores case, so "DATA.CSV" passes. A name with no extension gives ""
		' and fails.
		Return (String.Compare(extension, ".csv", True) = 0 OrElse String.Compare(extension, ".txt", True) = 0)
	End Function

	''' <summary>
	''' ファイルパスのファイル部分が有効であるか
	''' </summary>
	''' <param name="filePath">ファイルパス</param>
	''' <returns>ファイル名として有効である場合、True</returns>
	Public Shared Function IsValidFileName(ByVal filePath As String) As Boolean
		If filePath Is Nothing Then Return False
		' Path methods throw on characters from InvalidPathChars. An input that fails
		' IsValidFilePath can therefore throw here instead of returning False.
		Dim fileNameWithoutCsvEx As String = System.IO.Path.GetFileNameWithoutExtension(filePath)
		'System.IO.Path.GetFileNameWithoutExtensionはファイル名が.+拡張子のような文字列の時に空文字を返すので
		If fileNameWithoutCsvEx.Equals(String.Empty) Then Return False
		Dim fileName As String = System.IO.Path.GetFileName(filePath)
		'FileNameやPathが設定されていなかったら、NothingかEmpty
		Dim directory As String = System.IO.Path.GetDirectoryName(filePath)
		' The path is split into directory and file name and rebuilt. If the rebuilt path's
		' length differs from the input's, the path is rejected.
		If filePath.Length <> System.IO.Path.Combine(directory, fileName).Length Then Return False
		Return True
	End Function

	''' <summary>
	''' ファイル名として不要な文字が含まれているかを判定する
	''' </summary>
	''' <param name="targetFileName">判定対象</param>
	''' <returns>対象となるファイル名に不要な文字列が含まれている場合、True</returns>
	Public Shared Function IsValidCharForFileName(ByVal targetFileName As String) As Boolean
		Dim invalidFileNameChars() As Char = New Char() {"\"c, "."c, ":"c}
		'指定したフォルダには無い前提であるため"\"を開始文字列として認識せず
		'拡張子ありなしは別の関数で回答を返すため
		'ファイル名に使用不可の文字のみの判定をしていていただく
		If targetFileName Is Nothing OrElse targetFileName = String.Empty Then Return True
		If Not IsValidFilePath(targetFileName) Then Return False
		' Rejecting "\", "." and ":" stops the name from carrying a folder, a drive or its own
		' extension.
		If 0 <= targetFileName.IndexOfAny(invalidFileNameChars) Then Return False
		Return True
	End Function
End Class
