' Written for this build: what the designer's sheet data of shtProjectList (the .resx entry
' "shtProjectList.Data", which the ElTabelle stand-in can't read) gave the list: no rows at first. The
' screen sets the row count itself once the projects are read (frmZaiPjInput.4.vb:296,338), and its
' ModeHantei/SelectData (.4.vb:352-356) and shtProjectList_EnteredCell rely on the empty start.
Partial Public Class frmZaiPjInput

    ''' <summary>一覧シートを行のない状態で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtProjectList.MaxRows = 0
        MyBase.OnHandleCreated(e)
    End Sub

End Class
