Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShKeisanHohoBetsuOutputData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputRow
        Inherits Global.System.Data.DataRow
        
        Public Property HonsokuIkkatsuKingaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku8' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku9' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku10' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku11' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku12' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku13() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku13' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku14() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku14' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku15() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku15' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku16() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku16' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku17() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku17' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku18() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku18' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuKingaku19() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuKingaku19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku19' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuIkkatsuUriageRate20() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuUriageRate20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuUriageRate20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuIkkatsuUriageRate20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuUriageRate20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuUriageRate20' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuUriageRate20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
