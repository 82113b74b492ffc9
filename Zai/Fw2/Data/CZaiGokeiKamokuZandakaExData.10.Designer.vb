Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaExRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku9' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku10' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku10' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku10' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka10() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka10' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku11' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku11' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku11' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka11() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka11' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku12' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku12' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku12' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka12' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku13' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku13' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku13' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka13' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem1KessanNashi() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem1KessanNashi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem2KessanNashi() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem2KessanNashi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsItem3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsItem3KessanNashi() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'IsItem3KessanNashi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.IsItem3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
