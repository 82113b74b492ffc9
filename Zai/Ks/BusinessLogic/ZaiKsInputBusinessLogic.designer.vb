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
''' 有報記載入力画面　ビジネスロジックコンポーネントの機能を提供するモジュール
''' </summary>
<ClassVersion("1.8.61")>
Partial Public Class ZaiKsInputBusinessLogic
    Inherits BusinessLogicBase

End Class
