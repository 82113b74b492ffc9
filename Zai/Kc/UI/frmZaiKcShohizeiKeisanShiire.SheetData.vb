' Written for this build: the purchase breakdown's columns (KeisanMeisaiColumnIndex) for its lists' layout, which
' the designer's .resx data gave (see frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase.SheetData.vb).
Partial Public Class frmZaiKcShohizeiKeisanShiire

    ''' <summary>一覧を仕入の列(科目名から科目内部IDまで)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        LayOutSheets({"勘定科目", "コード", "税率", "税抜取引", "", "税込取引", "", "課税仕入高", "特定課税仕入高", "非課税仕入高", "対象外取引", "合計金額", "科目区分", "科目内部ID"},
                     {Nothing, Nothing, Nothing, "本体金額", "消費税", "税抜本体金額", "振替消費税等", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing})
        MyBase.OnLoad(e)
    End Sub

End Class
