Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class ZaiFwSwSeikyuKbnTextEditor

    ''' <summary>入力された請求区分の内部ID(画面に置かれる前・空欄・該当なしは -1)</summary>
    Public Function GetSeikyuKbnNaibuID() As Integer
        If Me.m_ParentForm Is Nothing OrElse Me.txtSeikyuKbn.Text = "" Then Return -1
        Dim row As ZaiFwSeikyuKbnData = Me.m_ParentForm.ShohizeiGuide.GetSeikyuCodeSelectRow(NullReplace.NInt(Me.txtSeikyuKbn.Text).ToString)
        Return If(row Is Nothing, -1, row.NaibuID)
    End Function

End Class
