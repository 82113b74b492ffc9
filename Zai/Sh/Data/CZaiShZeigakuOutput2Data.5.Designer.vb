Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiShZeigakuOutput2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage6C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage6C' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage6D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage6D' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriWariai6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriWariai6' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiA() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiA() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ShohizeiGokeiA' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiAColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiB() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiBColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiB() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiBColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ShohizeiGokeiB' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiBColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiC() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiC() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ShohizeiGokeiC' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiD() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ShohizeiGokeiD' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ShohizeiGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei1A' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei1B' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei1C' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei1D' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei2A' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei2B' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei2C' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei2D' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei3A' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei3B' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei3C' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei3D' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei4A' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei4B' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei4C' の値は DBNull です。")& _ 
                            ""), e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
