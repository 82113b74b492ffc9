''' <summary>
''' Requires a handler matching the Windows Forms mouse-down event signature.
''' </summary>
Public Interface IZaiUserMenuSettei

    Sub MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

End Interface
