Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeJishoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeJishoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiInputKbnName3. 
        '''</summary>
        Public Property KashiInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiInputKbnName3' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiZeiritsu. 
        '''</summary>
        Public Property KashiZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiZeiritsuName. 
        '''</summary>
        Public Property KashiZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiZeiritsuName' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuReplaceName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuReplaceNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuReplaceNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiZeiritsuReplaceName. 
        '''</summary>
        Public Property KashiZeiritsuReplaceName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuReplaceNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiZeiritsuReplaceName' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuReplaceNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiKazeiKbnName1. 
        '''</summary>
        Public Property KashiKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKazeiKbnName1' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiKazeiKbnName2. 
        '''</summary>
        Public Property KashiKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKazeiKbnName2' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiSeikyuKbnCode. 
        '''</summary>
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiSeikyuKbnCode' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiSeikyuKbnName. 
        '''</summary>
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiSeikyuKbnName' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiSeikyuKbnName2. 
        '''</summary>
        Public Property KashiSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiSeikyuKbnName2' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiSeikyuKbnName3. 
        '''</summary>
        Public Property KashiSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiSeikyuKbnName3' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KashiBumonShiyoKbn. 
        '''</summary>
        Public Property KashiBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiBumonShiyoKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set ShohizeiTorihikiKbn. 
        '''</summary>
        Public Property ShohizeiTorihikiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'ShohizeiTorihikiKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set KessanKbn. 
        '''</summary>
        Public Property KessanKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KessanKbn' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set NaibuTorihikiKbn. 
        '''</summary>
        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'NaibuTorihikiKbn' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Get or Set InputStyleKbn. 
        '''</summary>
        Public Property InputStyleKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'InputStyleKbn' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJishoIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.JishoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJishoIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJishoCodeNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.JishoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJishoCodeNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTorihikiTekiyoNameNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTorihikiTekiyoNameNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTorihikiTekiyoNameFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameFuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTorihikiTekiyoNameFuriganaNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeisaiIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.MeisaiIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeisaiIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.MeisaiIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNull()
            Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuKbnColumn.ColumnName)
        End Function
        
    End Class
    
End Class
