' Written for this build: the sales breakdown's columns (KeisanMeisaiColumnIndex) for its lists' layout, which
' the designer's .resx data gave (see frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase.SheetData.vb).
Partial Public Class frmZaiKcShohizeiKeisanUriage

    ''' <summary>一覧を売上の列(科目名から科目内部IDまで)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        LayOutSheets({"勘定科目", "コード", "税率", "税抜取引", "", "税込取引", "", "課税売上高", "輸出売上高", "非課税輸出", "非課税売上高", "対象外取引", "合計金額", "科目区分", "科目内部ID"},
                     {Nothing, Nothing, Nothing, "本体金額", "消費税", "税抜本体金額", "振替消費税等", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        MyBase.OnLoad(e)
    End Sub

End Class
