Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiKessanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKessanshoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiShihanki2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiShihanki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiShihanki2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiShihanki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiShihanki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiShihanki3() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiShihanki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiShihanki3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiShihanki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiShihanki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiShihanki4() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiShihanki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiShihanki4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiShihanki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiShihanki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiShihanki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshiKisuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshiKisuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiKisuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshiKisuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiKessansho.HyoshiKisuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshiKisuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiKisuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshiKisu() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshiKisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiKisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshiKisu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.HyoshiKisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshiKisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiKisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshikomonsakiNameKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshikomonsakiNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshikomonsakiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshikomonsakiName() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshikomonsakiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshikomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshikomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshiAddressKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshiAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiKessansho.HyoshiAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshiAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshiAddress1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshiAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyoshiAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshiAddress1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshiAddress2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshiAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyoshiAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshiAddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinText1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinText1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinText1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinText1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.YakuinText1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinText1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinText1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinText2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinText2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinText2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinText2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.YakuinText2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinText2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinText2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinText3() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinText3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinText3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinText3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.YakuinText3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinText3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinText3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGengoKbn1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.GengoKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.GengoKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GengoKbn1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.GengoKbn1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'GengoKbn1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.GengoKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinKessanYear1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinKessanYear1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanYear1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinKessanYear1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.YakuinKessanYear1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinKessanYear1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanYear1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinKessanMonth1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinKessanMonth1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanMonth1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinKessanMonth1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.YakuinKessanMonth1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinKessanMonth1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanMonth1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinKessanDay1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinKessanDay1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanDay1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinKessanDay1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.YakuinKessanDay1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinKessanDay1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanDay1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinkomonsakiNameKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinkomonsakiNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinkomonsakiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinkomonsakiName() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinkomonsakiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinkomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinkomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGengoKbn2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.GengoKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.GengoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GengoKbn2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKessansho.GengoKbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'GengoKbn2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.GengoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinKessanYear2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinKessanYear2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanYear2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinKessanYear2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.YakuinKessanYear2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinKessanYear2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanYear2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinKessanMonth2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinKessanMonth2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanMonth2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinKessanMonth2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.YakuinKessanMonth2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinKessanMonth2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanMonth2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYakuinKessanDay2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.YakuinKessanDay2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanDay2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YakuinKessanDay2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiKessansho.YakuinKessanDay2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'YakuinKessanDay2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.YakuinKessanDay2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKabunushiShihontoHendoKeisanshoTitle() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KabunushiShihontoHendoKeisanshoTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihontoHendoKeisanshoTitleColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
