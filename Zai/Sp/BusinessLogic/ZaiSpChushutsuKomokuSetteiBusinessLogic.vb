Imports Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 表示科目設定 ビジネスロジッククラス
''' </summary>
''' <remarks>
''' ―履歴 ---------------------------------------------------------------
'''     2013/10/17　RISM-8368 	抽出科目設定
''' -----------------------------------------------------------------------
''' </remarks>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.0")>
Public Class ZaiSpChushutsuKomokuSetteiBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

End Class
