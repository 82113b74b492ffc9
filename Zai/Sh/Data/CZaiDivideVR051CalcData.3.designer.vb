Option Strict Off
Option Explicit On

Partial Public Class CZaiDivideVR051CalcData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiDivideVR051CalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku10B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku10C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku12A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku16A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku16B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku16C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku19C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku19C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku20C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku20C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku10E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku12D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku12E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku16D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku16E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku16E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku16E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku16EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku19D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku19D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku19D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
