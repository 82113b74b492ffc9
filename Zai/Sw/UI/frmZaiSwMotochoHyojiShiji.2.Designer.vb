Partial Class frmZaiSwMotochoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "Windows フォーム デザイナで必要です。"

    Friend WithEvents txtToSearchMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFromSearchDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblToSearchMonth As Framework.UI.JalnorexLabel
    Friend WithEvents txtToSearchDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblToSearchDay As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromSearchDenpyoNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFromSearchDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToSearchDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents txtToSearchDenpyoNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblToSearchDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToSearchDate As Framework.UI.JalnorexLabel
    Friend WithEvents uclShoriSettei As Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents uclFromMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclToMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclToSearchBumonCode As Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromSearchBumonCode As Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromSearchKamokuHojoCode As Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclToSearchKamokuHojoCode As Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKamokuHojo As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuHojoCode As Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclBumon As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclBumonCode As Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblKazeiKbnHyojiName As Framework.UI.JalnorexLabel
#End Region
End Class
