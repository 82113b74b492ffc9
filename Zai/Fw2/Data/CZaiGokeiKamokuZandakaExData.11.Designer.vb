Option Strict Off
Option Explicit On

Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiGokeiKamokuZandakaExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem4KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem4KessanNashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem5KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem5KessanNashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem6KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem6KessanNashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem7KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem7KessanNashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem8KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem8KessanNashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem9KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem9KessanNashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem10KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem10KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem11KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem11KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem12KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem12KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem13KessanNashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem13KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem1() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem1() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem1' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem2() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem2() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem2' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem3() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem3() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem3' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem4() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem4' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem5() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem5' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem6() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem6' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem7() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem7' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem8() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem8' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem9() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem9' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem10() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem10' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem11() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem11' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem12() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem12' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem12Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
