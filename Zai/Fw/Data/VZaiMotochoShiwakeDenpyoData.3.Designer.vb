Option Strict Off
Option Explicit On

Partial Public Class VZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class V_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow

        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property SerialNumber() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DeleteKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KessanKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'NaibuTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property InputSortNumber() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'InputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoNumber() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariKamokuNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariHojoNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariBumonNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariKingaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property KariInputKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariZeiritsuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariKazeiKbn() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariSeikyuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiHojoNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiBumonNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKingaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property KashiInputKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiZeiritsuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
