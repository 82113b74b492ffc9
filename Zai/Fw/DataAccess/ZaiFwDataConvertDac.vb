Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data.Repository
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiFwDataConvertDac
    Inherits DacBase


End Class
