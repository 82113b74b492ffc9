Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku4' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku5' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku6' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku7' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku7' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku8' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku8' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
