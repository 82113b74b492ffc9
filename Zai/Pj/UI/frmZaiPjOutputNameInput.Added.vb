' Written for this build: the helper that frmZaiPjOutputNameInput calls to clear the error marks
' of its editors before it checks them again.
Partial Public Class frmZaiPjOutputNameInput

    ''' <summary>コントロールとその中のエラー表示をすべて消します</summary>
    Private Sub ClearErrorField(ByVal target As Control)
        For Each c As Control In target.Controls
            Dim errorControl As Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl = TryCast(c, Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl)
            If errorControl IsNot Nothing Then errorControl.ClearError()
            If c.HasChildren Then ClearErrorField(c)
        Next
    End Sub

End Class
