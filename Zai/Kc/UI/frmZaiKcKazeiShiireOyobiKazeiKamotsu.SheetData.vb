' Written for this build: the columns of the purchases-and-imports breakdown (KazeiMeisaiColumnIndex) for its lists'
' layout, which the designer's .resx data gave (see frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase.SheetData.vb).
' The kind column (仕入貨物区分) holds the short labels of GetShiireKamotsuKbnForDisplay; the three groups of amounts are
' named as the code's comments name them: 課税売上 (kinds 40s), 非課税売上 (50s), 課・非課 (the 課・非課 totals).
Partial Public Class frmZaiKcKazeiShiireOyobiKazeiKamotsu

    ''' <summary>一覧を課税仕入及び課税貨物の列(科目名から科目内部IDまで)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        LayOutSheets({"勘定科目", "コード", "税率", "区分", "課税売上", "", "", "非課税売上", "", "", "課・非課", "", "", "科目区分", "科目内部ID"},
                     {Nothing, Nothing, Nothing, Nothing, "税抜取引", "税込取引", "消費税", "税抜取引", "税込取引", "消費税", "税抜取引", "税込取引", "消費税", Nothing, Nothing})
        MyBase.OnLoad(e)
    End Sub

End Class
