Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Partial Public Class ZaiFw2KessanKojoKeisanHyoCodeDac
    Inherits ZaiDacBase

End Class
