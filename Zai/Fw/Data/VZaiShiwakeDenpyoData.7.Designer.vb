Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'FusenColorKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbnName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'FusenColorKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KakuninMarkName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiTorihikiKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiTorihikiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'ShohizeiTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'ZeikomiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'ShohizeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKariKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKariKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'OutputKariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKashiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKashiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'OutputKashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKariShohizeigaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKariShohizeigaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariShohizeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'OutputKariShohizeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKariShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKashiShohizeigaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKashiShohizeigaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiShohizeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'OutputKashiShohizeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.OutputKashiShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsMenzei() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.IsMenzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsMenzei() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.IsMenzeiColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'IsMenzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariTotalSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotalSeifuKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariTotalSeifuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariTotalSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiTotalSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiTotalSeifuKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiTotalSeifuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiTotalSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShirekojoAnbunKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.ShirekojoAnbunKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ShirekojoAnbunKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShirekojoAnbunKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.ShirekojoAnbunKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'ShirekojoAnbunKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.ShirekojoAnbunKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuControlKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuControlKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuControlKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuControlKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuControlKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuControlKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuControlKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuControlKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuControlKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuControlKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuControlKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuControlKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuControlKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuControlKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.SerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.DeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuTorihikiKbnNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.InputSortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputSortNumberNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.InputSortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.DenpyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDNull()
            Me(Me.tableV_ZaiShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableV_ZaiShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName)
        End Function
        
    End Class
    
End Class
