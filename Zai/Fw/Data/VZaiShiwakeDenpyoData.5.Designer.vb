Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'IsZeigakuDenpyoOmit' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeinukiSeparation() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeinukiSeparation() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'IsZeinukiSeparation' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSearchCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSearchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSearchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSearchCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariSearchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSearchCode' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSearchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSearchCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSearchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSearchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSearchCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSearchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSearchCode' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSearchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKamokuCode' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKamokuCodeChar' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKamokuName' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariHojoShiyoKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSpaceHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSpaceHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSpaceHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KariSpaceHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSpaceHojoShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariBumonShiyoKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KariProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariProjectShiyoKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariKashiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKariKashiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKariKashiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariYosoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariYosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariYosoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariYosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariYosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariHojoHyojiName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKyotsuhiBumon() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariKyotsuhiBumonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKyotsuhiBumon() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariKyotsuhiBumonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariKyotsuhiBumon' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariKyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariInputKbnName1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariInputKbnName2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
