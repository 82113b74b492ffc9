Partial Public Class CZaiShKeisanHohoBetsuOutputData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputRow
        Inherits Global.System.Data.DataRow
        
        Public Property HonsokuZengakuKingaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku8' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku9' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku12' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku13() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku13' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku14() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku14' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku15() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku15' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku16() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku16' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku17() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku17' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku18() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku18' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku19() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku19' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuUriageRate20() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuUriageRate20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuUriageRate20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuUriageRate20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuUriageRate20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuUriageRate20' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuUriageRate20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku1' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku2' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku3' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku4' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku5' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku6' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuKobetsuKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku7' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuKobetsuKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku8Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
