Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Partial Public Class ZaiFw2KessanKojoSetteiCodeSettingDac
    Inherits ZaiDacBase

End Class
