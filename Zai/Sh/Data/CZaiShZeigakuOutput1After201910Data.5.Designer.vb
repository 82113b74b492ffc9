Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki6Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki6() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki7Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki7() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki7' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki8Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki8() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki8' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki9Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki9() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki9' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki10() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki10Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki10() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki10' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki10Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki11() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki11Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki11() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki11' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki11Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki12() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki12Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki12' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki12Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki13() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki13Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki13' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki13Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki14() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki14Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki14Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki14() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki14' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki15() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki15Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki15Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki15() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki15' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki16() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki16Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki16Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki16() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki16' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki16Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki17() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki17Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki17Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki17() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki17' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki17Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki18() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki18Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki18Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki18() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki18' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki18Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki19() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki19Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki19Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki19() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki19' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki19Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki20() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki20Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki20Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki20() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki20' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki20Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJisseki21() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki21Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki21Column.ColumnName) = value
            End Set
        End Property

        Public Property Jisseki21() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki21' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki21Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku1Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosoku1() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Yosoku1' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku2Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosoku2() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Yosoku2' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku3Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosoku3() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Yosoku3' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku4Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosoku4() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Yosoku4' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku5Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosoku5() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Yosoku5' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku6Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosoku6() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Yosoku6' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYosoku7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Yosoku7Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
