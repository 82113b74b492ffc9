Partial Public Class CZaiDivideVR051CalcData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiDivideVR051CalcRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku19E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku19E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku19E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku19EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku20D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku20D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku20D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku20E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku20E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_1Kingaku20E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_1Kingaku20EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku1A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku1A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku1B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku1B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku1C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku1C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku1_1A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku1_1A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku1_1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku1_1B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku1_1B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku1_1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku1_1C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku1_1C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku1_1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2A_Add() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2A_AddColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2A_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2A_Add() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2A_AddColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2A_Add' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2A_AddColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2B_Add() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2B_AddColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2B_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2B_Add() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2B_AddColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2B_Add' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2B_AddColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2C_95Over() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2C_95Over() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95OverColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2C_95Over' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2C_95Over_Add() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Over_AddColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Over_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2C_95Over_Add() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Over_AddColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2C_95Over_Add' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Over_AddColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2C_95Under() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2C_95Under() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95UnderColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2C_95Under' の値は DBN" & _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_2Kingaku2C_95Under_Add() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Under_AddColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Under_AddColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_2Kingaku2C_95Under_Add() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Under_AddColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_2Kingaku2C_95Under_Add' の値は D" & _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_2Kingaku2C_95Under_AddColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo1_1Kingaku1_1D' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo1_1Kingaku1_1EColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
