Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1Row
        Inherits Global.System.Data.DataRow
        
        Public Property ZenJisseki10() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki11() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki11() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki12() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki12() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki13() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki13() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki14() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki14Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki14() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki15() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki15() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki16() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki16Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki16() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki17() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki17Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki17() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki18() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki18Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki18() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki19() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki19() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki20() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki20() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki21() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki21Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki21() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki1() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki2() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki3() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki4() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki5() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki6() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki7() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki8() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki9() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki10() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki10() As Decimal
            Get
                Try 
                        Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki11() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki11Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
