' Exposes each column of the C_ZaiMotochoResult table through a pair of properties on its typed
' row class, which inherits DataRow inside a partial DataSet. The N-prefixed member of a pair
' reads and writes the raw Object stored in the row, so DBNull.Value passes through unchanged. The
' unprefixed member of the same column sends the stored value through a NullReplace helper picked
' by the property's type (NInt, NStr, NBool or NDec) and writes a typed value back. Both members
' find their column by ColumnName through the row's tableC_ZaiMotochoResult field, so that field
' must already refer to the table, or any access throws NullReferenceException. Option Strict Off
' lets these members return and assign values with implicit narrowing and late-bound conversions.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiMotochoResultData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiMotochoResultRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Raw accessor for the AiteBumonNaibuID column. DebuggerNonUserCode makes the debugger
        ''' step over it, and the getter hands back the stored Object as it is, so a null column
        ''' arrives as DBNull.Value rather than as a number. Read this form and compare it with
        ''' DBNull.Value when a null must be told apart from a real value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteBumonNaibuID() As Object
            Get
                ' The string indexer looks the column up by name in the row's table on every call.
                ' If the name is not in the table, DataRow raises an ArgumentException instead of
                ' returning a value.
                Return Me(Me.tableC_ZaiMotochoResult.AiteBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is how a caller clears the column. DataRow converts
                ' any other Object to the column's DataType, and the assignment throws if that
                ' conversion fails.
                Me(Me.tableC_ZaiMotochoResult.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed accessor for the same column that NAiteBumonNaibuID exposes raw. It has no
        ''' debugger attributes, so stepping enters it, and it gets its value from NullReplace
        ''' rather than from a direct cast.
        ''' </summary>
        Public Property AiteBumonNaibuID() As Integer
            Get
                Try
                    ' The raw value, which may be DBNull.Value, is passed to NullReplace.NInt, and
                    ' whatever Integer that helper yields is returned. What a null column turns
                    ' into is decided by NullReplace, not by this class.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.AiteBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException raised while reading or converting is rethrown as
                    ' StrongTypingException, with the original kept as the inner exception. The
                    ' Japanese message names this table and column and reports the value as
                    ' DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed and stored; for example, assigning 42 makes
                ' NAiteBumonNaibuID return a boxed 42 when the column is an integer column. This
                ' setter cannot store DBNull.Value, so clearing the column must go through
                ' NAiteBumonNaibuID.
                Me(Me.tableC_ZaiMotochoResult.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of the AiteBumonCode column, for callers that must see or write
        ''' DBNull.Value; it does the same name lookup as the other N members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing through this setter skips NullReplace entirely, so whatever Object is
                ' given is the value the row keeps, after DataRow's conversion to the column type.
                Me(Me.tableC_ZaiMotochoResult.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of the code column. Reads go through NullReplace.NStr, and writes store the
        ''' String that was given, without any trimming or padding in this class.
        ''' </summary>
        Public Property AiteBumonCode() As String
            Get
                Try
                    ' NStr receives whatever the row holds, DBNull.Value included, so the shape of
                    ' the returned text for a null column depends on that helper.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The catch only wraps InvalidCastException. An ArgumentException from a
                    ' column name that does not resolve passes through unwrapped.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the AiteBumonName column; a freshly added row with no value set returns the
        ''' column's default here, which for a column without one is DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteBumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.AiteBumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for the name column. It follows the same read-through-NStr,
        ''' write-as-given pattern as AiteBumonCode, so the two stay consistent for display.
        ''' </summary>
        Public Property AiteBumonName() As String
            Get
                Try
                    ' Because the conversion happens in NullReplace, code that needs to know
                    ' whether the name was really absent must read NAiteBumonName instead.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.AiteBumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the AiteHojoShiyoKbn column, the only way here to put DBNull.Value back into
        ''' this Boolean column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteHojoShiyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.AiteHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean accessor for the same column. Its getter maps the stored Object through
        ''' NullReplace.NBool, and its setter stores True or False directly.
        ''' </summary>
        Public Property AiteHojoShiyoKbn() As Boolean
            Get
                Try
                    ' The Boolean that NBool yields is returned as it is; a stored True reads back
                    ' as True, while the result for DBNull.Value comes from NullReplace.
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.AiteHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' A Boolean assigned here is boxed before storage; if the column's DataType is not
                ' Boolean, DataRow converts it or throws.
                Me(Me.tableC_ZaiMotochoResult.AiteHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotoKariKingaku amount column. Use it to test for DBNull.Value before
        ''' summing, since the typed getter hides that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotoKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotoKariKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotoKariKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for the same amount. Reads go through NullReplace.NDec and writes store
        ''' the Decimal as given; for example, setting 1500.50 makes NMotoKariKingaku return a boxed
        ''' 1500.50 when the column is Decimal.
        ''' </summary>
        Public Property MotoKariKingaku() As Decimal
            Get
                Try
                    ' NDec receives the raw Object, so an integer or string stored in the column
                    ' is handed to NullReplace to turn into a Decimal, not cast here.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.MotoKariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotoKariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal keeps the exact value, so 0.1 plus 0.2 stored as separate amounts sums
                ' to exactly 0.3 when read back.
                Me(Me.tableC_ZaiMotochoResult.MotoKariKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotoKashiKingaku amount column, the counterpart of NMotoKariKingaku on
        ''' the other side of the entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotoKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotoKashiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotoKashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for MotoKashiKingaku. It follows the same NDec read path and
        ''' direct-store write path as MotoKariKingaku.
        ''' </summary>
        Public Property MotoKashiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.MotoKashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotoKashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotochoResult.MotoKashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotoKariShohizeiKingaku column; writing DBNull.Value here leaves the tax
        ''' amount empty rather than zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotoKariShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotoKariShohizeiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotoKariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for MotoKariShohizeiKingaku. A stored value that cannot be turned into
        ''' a Decimal surfaces as StrongTypingException if the failure is an InvalidCastException.
        ''' </summary>
        Public Property MotoKariShohizeiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.MotoKariShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotoKariShohizeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotochoResult.MotoKariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotoKashiShohizeiKingaku column, the counterpart of
        ''' NMotoKariShohizeiKingaku.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotoKashiShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotoKashiShohizeiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotoKashiShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for MotoKashiShohizeiKingaku. Assigning -200 stores -200; this class
        ''' places no sign or range limit on amounts.
        ''' </summary>
        Public Property MotoKashiShohizeiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.MotoKashiShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotoKashiShohizeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotochoResult.MotoKashiShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the KessanTsukiKbn column, for callers that must keep a null category apart
        ''' from an empty one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKessanTsukiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.KessanTsukiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KessanTsukiKbn. The value is passed through NStr on read and stored
        ''' unchanged on write, with no check against a list of allowed codes.
        ''' </summary>
        Public Property KessanTsukiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.KessanTsukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'KessanTsukiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the FusenColorKbn column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.FusenColorKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for FusenColorKbn. Nothing here keeps it in step with FusenColorKbnName,
        ''' so a caller that changes one must set the other itself.
        ''' </summary>
        Public Property FusenColorKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'FusenColorKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the FusenColorKbnName column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusenColorKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for FusenColorKbnName, read through NStr and written as given.
        ''' </summary>
        Public Property FusenColorKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.FusenColorKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'FusenColorKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the FusenTitle column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.FusenTitleColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.FusenTitleColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for FusenTitle. Text of any length is handed to DataRow, which throws if
        ''' it exceeds a MaxLength set on the column.
        ''' </summary>
        Public Property FusenTitle() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'FusenTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.FusenTitleColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the Zandaka column; it is the only member here that shows whether the
        ''' balance is DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.ZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for Zandaka. This class does not derive the balance from the debit and
        ''' credit amounts; it only stores and returns what callers put in.
        ''' </summary>
        Public Property Zandaka() As Decimal
            Get
                Try
                    ' As with the other Decimal getters, the conversion and the handling of a null
                    ' balance both belong to NullReplace.NDec.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.ZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'Zandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiMotochoResult.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the Syubetsu column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSyubetsu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.SyubetsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.SyubetsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for Syubetsu. Any Integer is stored without a range check, so values
        ''' are only as valid as the code that assigns them.
        ''' </summary>
        Public Property Syubetsu() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.SyubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'Syubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotochoResult.SyubetsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the Tsukisuu column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsukisuu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.TsukisuuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.TsukisuuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for Tsukisuu. For example, assigning 12 stores 12, and NTsukisuu then
        ''' returns a boxed 12 when the column holds integers.
        ''' </summary>
        Public Property Tsukisuu() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.TsukisuuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'Tsukisuu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotochoResult.TsukisuuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotoYY column, kept apart from MotoMMDD, which stores the rest of the
        ''' date as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotoYY() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotoYYColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotoYYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for MotoYY, read through NInt and written as given.
        ''' </summary>
        Public Property MotoYY() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.MotoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotochoResult.MotoYYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotoMMDD column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotoMMDD() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotoMMDDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for MotoMMDD. The text is stored as given, so no check or padding is
        ''' applied to a value such as "0401".
        ''' </summary>
        Public Property MotoMMDD() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.MotoMMDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotoMMDD' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the ColorFlg column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NColorFlg() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.ColorFlgColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.ColorFlgColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean accessor for ColorFlg. It follows the same NBool read path and direct-store
        ''' write path as AiteHojoShiyoKbn.
        ''' </summary>
        Public Property ColorFlg() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.ColorFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'ColorFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiMotochoResult.ColorFlgColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the AnMatchKbn column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAnMatchKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AnMatchKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for AnMatchKbn, read through NStr and written as given.
        ''' </summary>
        Public Property AnMatchKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AnMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AnMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the Page column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPage() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.PageColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.PageColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for Page. Assigning 0 or a negative number is accepted, because the
        ''' class sets no lower bound.
        ''' </summary>
        Public Property Page() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.PageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'Page' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotochoResult.PageColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the MotochoSortKey column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMotochoSortKey() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.MotochoSortKeyColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.MotochoSortKeyColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for MotochoSortKey. Changing it does not re-sort anything by itself;
        ''' any ordering by this key happens where the rows are read.
        ''' </summary>
        Public Property MotochoSortKey() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.MotochoSortKeyColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'MotochoSortKey' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotochoResult.MotochoSortKeyColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the TekiyoMotochoNo column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoMotochoNo() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.TekiyoMotochoNoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.TekiyoMotochoNoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for TekiyoMotochoNo, read through NInt and written as given.
        ''' </summary>
        Public Property TekiyoMotochoNo() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.TekiyoMotochoNoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'TekiyoMotochoNo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiMotochoResult.TekiyoMotochoNoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the JiKamokuCodeChar column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for JiKamokuCodeChar. The code is kept as text, so a value like "0100"
        ''' keeps its leading zero when stored.
        ''' </summary>
        Public Property JiKamokuCodeChar() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of the AiteKamokuCodeChar column, the counterpart of NJiKamokuCodeChar.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteKamokuCodeChar() As Object
            Get
                ' Because the getter returns Object, a caller comparing the result with a String
                ' under Option Strict Off gets a late-bound comparison, and DBNull.Value does not
                ' equal an empty String there.
                Return Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Setting this column raises the usual DataRow column-change events, and DataRow
                ' converts the value to the column's DataType before storing it.
                Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
