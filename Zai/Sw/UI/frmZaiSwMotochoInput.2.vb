Imports Zai.Sw.Data.Dao
Imports Framework.Library.Attribute
Imports Framework.Library.Extension
Imports Framework.Data.Extension
Imports Framework.UI.Util
Imports Framework.Library.Util
Imports Framework.Data.Util

Partial Public Class frmZaiSwMotochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

End Class
