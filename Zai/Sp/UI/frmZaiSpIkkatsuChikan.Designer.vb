Partial Class frmZaiSpIkkatsuChikan
    Inherits Framework.UI.FormBase
    Implements Zai.Fw.UI.IZaiFwBaseDataInterface

    Friend WithEvents uclToKamokuHojoCode As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclFromKamokuHojoCode As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclKessanKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKessanKbnRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblTsujoDenpyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblGetsujiKessanDenpyo As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromKessanKbn As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToKessanKbn As Framework.UI.JalnorexNumericEditor
End Class
