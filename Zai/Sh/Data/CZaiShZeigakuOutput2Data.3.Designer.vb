Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2Row
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'KazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'FromKazeiKikanEra' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanYY() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'FromKazeiKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanMM() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'FromKazeiKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanDD() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'FromKazeiKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ToKazeiKikanEra' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanYY() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ToKazeiKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanMM() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ToKazeiKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanDD() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'ToKazeiKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'JigyoName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'JigyoName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'JigyoName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'JigyoName4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'JigyoName5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'JigyoName6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.JigyoName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiA() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiA() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriageGokeiA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiAColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiB() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiBColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiB() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiBColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriageGokeiB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiBColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiC() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiC() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriageGokeiC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiD() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriageGokeiD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.UriageGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage1DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
