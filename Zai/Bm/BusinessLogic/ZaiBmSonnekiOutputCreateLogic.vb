' Declares the report number, two allocation calculation codes (1 and 2) and instance fields
' shared by the members of this partial class. Fields start as follows: the flags False or 0, the
' array and string fields Nothing, and the department list an empty array of ArrayLists.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports System.Data.SqlClient

''' <summary>帳票制御ロジッククラス</summary>
''' <remarks>在米機能強化対策BM(1.7.0)</remarks>
<ClassVersion("1.7.0")> _
Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits BusinessLogicBase
    '帳票番号
    Private Const ChohyoNumber As Integer = 1
    '営業配賦按分計算区分
    Private Const EigyoNinzu As Integer = 1
    '製造配賦按分計算区分
    Private Const SeizoNinzu As Integer = 2

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned; indexing it earlier
    ''' throws NullReferenceException.
    ''' </summary>
    Private sonotaFlag() As Boolean

    '前社フラグ
    Private zenshaFlag As Integer = 0

    Private chohyoOrderExDataFlg As Boolean = False
    ''' <summary>
    ''' Nothing until assigned, so calling a String method on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private kessan As String
    '利用部門情報リスト
    Private m_bumonInfoList() As System.Collections.ArrayList = New System.Collections.ArrayList() {}
    'その他情報リスト
    Private m_sonotaInfoList() As Integer
End Class
