' Helpers for the slip search form: one moves focus to the department end-code control, and one
' walks a control tree to clear the error display of every nested control at any depth.
Partial Public Class frmZaiFwDetailedSlipSearch

    ''' <summary>部門コード(至)へフォーカスを移します(部門コード(自)を抜けた後に BeginInvoke で呼ばれます)</summary>
    Private Sub uclBumonCodeToFocus()
        uclBumonCodeTo.Focus()
    End Sub

    ''' <summary>コントロールとその中のエラー表示をすべて消します</summary>
    Private Sub ClearErrorField(ByVal target As Control)
        For Each c As Control In target.Controls
            Dim errorControl As Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl = TryCast(c, Jalnorex.Ixvorio.Framework.UI.IJalnorexErrorControl)
            If errorControl IsNot Nothing Then errorControl.ClearError()
            ' Containers are descended into even when they implement the interface themselves, so
            ' both their own error and their children's errors are cleared.
            If c.HasChildren Then ClearErrorField(c)
        Next
    End Sub

End Class
