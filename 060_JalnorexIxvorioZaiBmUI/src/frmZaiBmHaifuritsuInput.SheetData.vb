' Written for this build: what the designer's sheet data of shtBumonHaifuritsu (the .resx entry
' "shtBumonHaifuritsu.Data", which the ElTabelle stand-in can't read) gave the sheet: no rows at first. The
' screen sets the row count itself once a department is chosen (SetDataShtBumonHaifuritsu, .vb:1340), and its
' Closing (.vb:295 "If 0 < MaxRows", then UpdateDataSet over every row's account code) relies on the empty start.
Partial Public Class frmZaiBmHaifuritsuInput

    ''' <summary>配賦率シートを行のない状態で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Me.shtBumonHaifuritsu.MaxRows = 0
        MyBase.OnHandleCreated(e)
    End Sub

End Class
