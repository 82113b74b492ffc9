Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShKamokuShukeiData
End Class
