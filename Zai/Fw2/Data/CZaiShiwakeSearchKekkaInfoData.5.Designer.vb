Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShiwakeSearchKekkaInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeSearchKekkaInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariKazeiKbnName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKazeiKbnName3' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiYukoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKazeiYukoKbn' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSeikyuYukoKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSeikyuKbnCode' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSeikyuKbnName' の値は DBN" & _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSeikyuKbnName2' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSeikyuKbnName3' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariJodanInputKazeiKbnName' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariGedanZeiritsuKbnName' の値" & _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKamokuCode' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKamokuName' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHyojiName' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHojoShiyoKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHojoCode' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHojoName' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHojoHyojiName' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiBumonCode' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiBumonName' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiInputKbnName1' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiInputKbnName2' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiInputKbnName3' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
