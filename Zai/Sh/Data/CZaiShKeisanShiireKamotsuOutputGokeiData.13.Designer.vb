Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits DataSet

    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiRow
        Inherits DataRow

        Public Property ZeikomiKingakuHiKazeiKojo70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuHiKazeiKojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiKingakuKazeiHiKazeiKojo70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiKingakuKazeiHiKazeiKojo70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHiKazeiKojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeigakuKazeiKojo70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeigakuKazeiKojo70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiKojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeigakuHiKazeiKojo70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeigakuHiKazeiKojo70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiKojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeigakuKazeiHiKaKojo70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeigakuKazeiHiKaKojo70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKaKojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeinukiTorihikiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeinukiTorihikiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHenkan70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiTorihikiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiTorihikiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHenkan70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHenkan70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeinukiTorihikiHiKaazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeinukiTorihikiHiKaazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiHiKaazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiTorihikiHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiTorihikiHiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiHiKazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeiHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeiHiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiHiKazeiHenkan70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeinukiTorihikiKazeiHiKaazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeinukiTorihikiKazeiHiKaazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHiKaazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiTorihikiKazeiHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiTorihikiKazeiHiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHiKazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeiKazeiHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeiKazeiHiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHiKazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiKingakuKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiKingakuKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiKingakuHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiKingakuHiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuHiKazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeikomiKingakuKazeiHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ZeikomiKingakuKazeiHiKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHiKazeiHenkan70' の値は DBNull です。",
                                                    e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeigakuKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeigakuKazeiHenkan70 As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan70Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHenkan70' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeigakuHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan70Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
