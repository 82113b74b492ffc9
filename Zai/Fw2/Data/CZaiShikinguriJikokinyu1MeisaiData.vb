Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


Partial Public Class CZaiShikinguriJikokinyu1MeisaiData

End Class
