Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property ZeikomiTorihikiHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiHiKazeiKojo80' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiHiKazeiKojo80' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHiKaazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHiKaazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHiKaaze"& _ 
                            "iKojo80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHiKazeiK"& _ 
                            "ojo80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHiKazeiKojo80'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiKojo80'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuHiKazeiKojo80'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuKazeiHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHiKazeiKo"& _ 
                            "jo80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiKojo80' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazeiKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiKojo80' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKaKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKaKojo80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKaKojo80"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHenkan"& _ 
                            "80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHenkan"& _ 
                            "80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHenkan80' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiHiKaazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiHiKaazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiHiKaazeiHenka"& _ 
                            "n80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiHiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiHiKazeiHenkan"& _ 
                            "80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiHiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiHiKazeiHenkan80' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHiKaazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHiKaazeiHenkan80() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHiKaaze"& _ 
                            "iHenkan80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
