Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKsBunsekihyoData
End Class
