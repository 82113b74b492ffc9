Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class V_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow

        Public Property KariSeikyuKbn() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiHojoNaibuID() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiBumonNaibuID() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKingaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKingakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiHasseigaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHasseigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiHasseigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHasseigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKariUkeShohizei() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariUkeShohizeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKariUkeShohizei() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariUkeShohizeiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKariUkeShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKariBaraiShohizei() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariBaraiShohizeiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKariBaraiShohizei' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiInputKbn() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiZeiritsuKbn() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKazeiKbn() As Integer
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiSeikyuKbn() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Kingaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KingakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableV_ZaiShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.TekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tekiyo() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.TekiyoColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KakuninMarkNaibuID() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KakuninMarkNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.InputStyleKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property InputStyleKbn() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.InputStyleKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'InputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.ModeKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ModeKbn() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.ModeKbnColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'ModeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableV_ZaiShiwakeDenpyo.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableV_ZaiShiwakeDenpyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableV_ZaiShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.TokureiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokureiName() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.TokureiNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableV_ZaiShiwakeDenpyo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'IsZeigakuOverWrite' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableV_ZaiShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
