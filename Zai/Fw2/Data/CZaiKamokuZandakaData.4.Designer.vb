Option Strict Off
Option Explicit On

Partial Public Class CZaiKamokuZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku1KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku1KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku1KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka1KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka1KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku2KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku2KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku2KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka2KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku3KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku3KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku3KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka3KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku4KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku4KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku4KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka4KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku5KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku5KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku5KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka5KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku6KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
