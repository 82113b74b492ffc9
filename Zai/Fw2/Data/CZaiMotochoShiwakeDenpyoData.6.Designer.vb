Partial Public Class CZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property MotoYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoMMDD() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoMMDD() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotoMMDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorFlg() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColorFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'ColorFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAnMatchKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AnMatchKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AnMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPage() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Page() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'Page' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotochoSortKey() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotochoSortKeyColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotochoSortKeyColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotochoSortKey() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotochoSortKeyColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotochoSortKey' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotochoSortKeyColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoMotochoNo() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoMotochoNoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoMotochoNoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoMotochoNo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoMotochoNoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'TekiyoMotochoNo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoMotochoNoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuCodeChar' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuCodeChar' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsMenzei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsMenzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsMenzei() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsMenzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'IsMenzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInvoceAddName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInvoceAddNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiInvoceAddName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInvoceAddNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiInvoceAddName' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKazeiKbnName2' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKazeiKbnName2' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonShiyoKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiProjectShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonShiyoKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteProjectShiyoKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KakuninMarkName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuTorihikiKbnNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputSortNumberNull()
            Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
