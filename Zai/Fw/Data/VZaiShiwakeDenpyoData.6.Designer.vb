Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariInputKbnName3' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKazeiKbnName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKazeiKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKazeiKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKazeiYukoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuYukoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHojoShiyoKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSpaceHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSpaceHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSpaceHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSpaceHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSpaceHojoShiyoKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiBumonShiyoKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KashiProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiProjectShiyoKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariKashiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariKashiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiYosoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiYosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiYosoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiYosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiYosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
