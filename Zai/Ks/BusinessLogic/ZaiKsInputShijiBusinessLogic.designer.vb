Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Util
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

''' <summary>
''' 訂正を登録指示画面　ビジネスロジックコンポーネントの機能を提供するモジュール
''' </summary>
<ClassVersion("1.0.0")>
Partial Public Class ZaiKsInputShijiBusinessLogic
   Inherits BusinessLogicBase

End Class
