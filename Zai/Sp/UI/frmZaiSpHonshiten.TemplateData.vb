' Written for this build: the template of dgdCmmKomonsakiInfo (合併する顧問先) is the designer's .resx entry
' "dgdCmmKomonsakiInfo.Data", which frmZaiSpHonshiten.resx doesn't hold. This gives the plainest template the screen's
' code reads and writes: one row of three cells over the clients it binds (SetKomonsakiList: M_CmmKomonsakiInfo),
' the client's code and name (the columns the client-select dialog shows) and the fiscal year that SetJigyoNendo writes
' into column 2, headed with the words of the dialog's list.
Partial Public Class frmZaiSpHonshiten

    ''' <summary>合併する顧問先一覧のテンプレート(コード・顧問先名・事業年度)を始めてから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New GrapeCity.Win.ElTabelle.Template()
        Dim columns As String()() = {New String() {"コード", "80", "KomonsakiID"},
                                     New String() {"顧問先名", "260", "HyojiName"},
                                     New String() {"事業年度", "170", ""}}
        For c As Integer = 0 To columns.Length - 1
            layout.ColumnHeaders(c, 0).Text = columns(c)(0)
            layout.Cells.SetColumnWidth(c, CInt(columns(c)(1)))
            layout.Cells(c, 0).DataField = columns(c)(2)
        Next
        Me.dgdCmmKomonsakiInfo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
