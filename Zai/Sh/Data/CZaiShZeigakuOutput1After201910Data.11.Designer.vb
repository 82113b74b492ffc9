Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoNo3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo3Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoNo3() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoNo3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoShurui3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui3Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoShurui3() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoShurui3' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoTeishutsubi3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi3Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoTeishutsubi3() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoTeishutsubi3' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoKaishibi3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi3Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoKaishibi3() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoKaishibi3' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoNo4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo4Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoNo4() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoNo4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoShurui4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui4Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoShurui4() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoShurui4' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoTeishutsubi4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi4Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoTeishutsubi4() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoTeishutsubi4' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoKaishibi4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi4Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoKaishibi4() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoKaishibi4' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoNo5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo5Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoNo5() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoNo5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoShurui5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui5Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoShurui5() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoShurui5' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoTeishutsubi5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi5Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoTeishutsubi5() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoTeishutsubi5' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSankoKaishibi5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi5Column.ColumnName) = value
            End Set
        End Property

        Public Property SankoKaishibi5() As String
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoKaishibi5' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShutsuKbnG() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnGColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnGColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShutsuKbnG() As Integer
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ShutsuKbnG' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnGColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiKbnNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiKbnNameNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromKazeiKikanEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanEraColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromKazeiKikanEraNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromKazeiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanYYColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromKazeiKikanYYNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromKazeiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanMMColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromKazeiKikanMMNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFromKazeiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanDDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFromKazeiKikanDDNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToKazeiKikanEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanEraColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToKazeiKikanEraNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToKazeiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanYYColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToKazeiKikanYYNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToKazeiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanMMColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToKazeiKikanMMNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsToKazeiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanDDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetToKazeiKikanDDNull()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJisseki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJisseki1Null()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJisseki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJisseki2Null()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJisseki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJisseki3Null()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJisseki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki4Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJisseki4Null()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJisseki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki5Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJisseki5Null()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJisseki6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki6Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJisseki6Null()
            Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
