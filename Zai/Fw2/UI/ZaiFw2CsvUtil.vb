Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' CSVファイル関連のUtilを扱うクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.9.80")> _
Public Class ZaiFw2CsvUtil

    ''' <summary>ダイアログフィルター文字列</summary>
    Public Const FilterString As String = "CSV(*.csv)|*.csv"

    ''' <summary>
    ''' ファイルパスの妥当性チェックを行う
    ''' </summary>
    ''' <param name="filePath">ファイルパス</param>
    ''' <returns>妥当性チェック結果</returns>
    ''' <remarks></remarks>
    Public Shared Function IsValidFilePath(ByVal filePath As String) As Boolean
        ' A forward slash, asterisk or question mark is rejected on top of the platform's
        ' invalid path characters. Backslash and colon stay allowed, so a full path with drive
        ' and folders can pass, and so does "/" where it is the platform's directory separator.
        Const INVALID_FILE_PATH_DEF As String = "/*?"
        Dim invalidChars As Char() = INVALID_FILE_PATH_DEF.Where(Function(c) c <> System.IO.Path.DirectorySeparatorChar).ToArray()
        Dim invalidPathChars As Char() = System.IO.Path.InvalidPathChars

        ' An empty string contains no rejected character and so returns True.
        If filePath Is Nothing Then
            Return False
        End If

        If (filePath.IndexOfAny(invalidPathChars) >= 0) OrElse (filePath.IndexOfAny(invalidChars) >= 0) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 拡張子の妥当性チェックを行う
    ''' </summary>
    ''' <param name="fileName">ファイルパス</param>
    ''' <returns>妥当性チェック結果</returns>
    ''' <remarks></remarks>
    Public Shared Function IsValidFileExtension(ByVal fileName As String) As Boolean
        Dim extension As String

        If fileName Is Nothing Then
            Return False
        End If

        extension = System.IO.Path.GetExtension(fileName)
        ' The comparison ignores case, so ".CSV" passes. A name with no extension gives an
        ' empty extension and fails, and "a.csv.bak" fails on ".bak".
        If (String.Compare(extension, ".csv", True) <> 0) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' ファイル名の妥当性チェックを行う
    ''' </summary>
    ''' <param name="filePath">ファイルパス</param>
    ''' <returns>妥当性チェック結果</returns>
    ''' <remarks></remarks>
    Public Shared Function IsValidFileName(ByVal filePath As String) As Boolean
        Dim fileName As String
        Dim directoryName As String
        Dim resultFilePath As String

        If filePath Is Nothing Then
            Return False
        End If

        ' A name that is only ".csv", or a path ending in a separator, has an empty base name
        ' and is rejected. Path methods throw on invalid path characters, so run
        ' IsValidFilePath first.
        fileName = System.IO.Path.GetFileNameWithoutExtension(filePath)
        If (fileName.Equals(String.Empty)) Then
            Return False
        End If

        fileName = System.IO.Path.GetFileName(filePath)
        directoryName = System.IO.Path.GetDirectoryName(filePath)

        resultFilePath = System.IO.Path.Combine(directoryName, fileName)
        ' Only the lengths are compared. If GetDirectoryName rewrites part of the path, the
        ' rebuilt path changes length and the check fails. For a bare "a.csv" the directory is
        ' empty and the rebuilt path matches the input.
        If filePath.Length <> resultFilePath.Length Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' ファイル名に利用できない文字が利用されていないかチェックを行う
    ''' </summary>
    ''' <param name="targetFileName">対象ファイル名</param>
    ''' <returns>妥当性チェック結果</returns>
    ''' <remarks></remarks>
    Public Shared Function IsValidCharForFileName(ByVal targetFileName As String) As Boolean
        ' A bare name also must not contain a backslash, period or colon, so no folder, drive
        ' or extension can be typed into it.
        Const INVALID_FILE_NAME_DEF As String = "\.:"
        Dim invalidChars As Char() = INVALID_FILE_NAME_DEF.ToArray()

        ' Unlike the other checks, Nothing or empty counts as valid here, so callers must
        ' check for a missing name themselves.
        If (targetFileName Is Nothing) OrElse (targetFileName = String.Empty) Then
            Return True
        End If

        If IsValidFilePath(targetFileName) = False Then
            Return False
        End If

        If targetFileName.IndexOfAny(invalidChars) >= 0 Then
            Return False
        End If

        Return True
    End Function

End Class
