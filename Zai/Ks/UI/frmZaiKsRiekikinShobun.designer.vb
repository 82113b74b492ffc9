Partial Class frmZaiKsRiekikinShobun
    Inherits Framework.UI.TreePageBase2

    Friend WithEvents txtRiekiTaishokuKyufuTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiHaitoJunbiTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiAsshukuKanjoTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaikaeShisanTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKoteiShisanTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTokuShokyakuTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiBettoTsumitateTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTaishokuKyufuTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiHaitoJunbiTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiAsshukuKanjoTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaikaeShisanTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKoteiShisanTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTokuShokyakuTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaigaiToshiTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaigaiToshiTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiShobunKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTotalKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiNiniTsumitateTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTotalName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiNiniTsumitateTorikuzushiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiJikiKurikoshiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiJikiKurikoshiName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtRiekiBunshoNaiyo As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTokiMishobunRiekiName As Framework.UI.JalnorexResultTextEditor
End Class
