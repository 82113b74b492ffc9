' Written for this build: the NullReplace.NInt conversion in the extension form frmZaiPjInput.4.vb calls on
' a String (`row.ToString().NInt()`). Framework/Data's NullReplace keeps no extension form (one on
' Object or String there broke the bare NDec/NInt calls inside typed DataSet rows of other parts), so
' it stands here for this part, on String only.
Imports System.Runtime.CompilerServices

Friend Module NullReplaceExtension

    ''' <summary>NullReplace.NInt の拡張メソッド形式</summary>
    <Extension()>
    Friend Function NInt(ByVal value As String) As Integer
        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(value)
    End Function

End Module
