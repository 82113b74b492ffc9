' Defines M_ZaiZeiritsuRow, the row type that M_ZaiZeiritsuDataTable creates. It caches its owning
' table in the constructor and reads and writes each column by the ColumnName of that table's
' cached DataColumn. Every column has an N-prefixed Object accessor and a typed accessor. The
' typed getters convert with NStr, NDec or NBool from the imported NullReplace module, or with
' CDate and a CType to Byte(). The four key columns are read without exception wrapping, while the
' getters of the other ten columns turn an InvalidCastException into StrongTypingException. Each
' of those ten columns also has an Is...Null check and a Set...Null method that writes DBNull.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class ZaiZeiritsuData

    ''' <summary>
    ''' Typed row. Each column has two accessors. The N-prefixed one passes the raw stored value
    ''' through, DBNull included; the plain one converts to the column type.
    ''' </summary>
    Public Class M_ZaiZeiritsuRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, captured once. Every accessor resolves its column name through it.
        ''' </summary>
        Private tableM_ZaiZeiritsu As M_ZaiZeiritsuDataTable

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor ties the row to the table that built it, which is why Me.Table
            ' is already set on the next line.
            MyBase.New(rb)
            ' Rows are created only through NewRowFromBuilder of M_ZaiZeiritsuDataTable, so this
            ' cast holds.
            Me.tableM_ZaiZeiritsu = CType(Me.Table, M_ZaiZeiritsuDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJimushoID() As Object
            Get
                ' On a detached row whose key is not set yet, this returns DBNull.Value.
                Return Me(Me.tableM_ZaiZeiritsu.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any value. The row converts it to the column type, or throws
                ' ArgumentException when it cannot. DBNull.Value is rejected for key columns once
                ' the row is in the table.
                Me(Me.tableM_ZaiZeiritsu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Key column, so there is no DBNull wrapping: while the row is in the table the column
        ''' cannot hold DBNull.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' Each access looks the column up by name in the table's Columns collection, since
                ' only ColumnName is taken from the cached DataColumn.
                Return NStr(Me(Me.tableM_ZaiZeiritsu.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' Changing a key value of a row in the table re-checks the primary key. A value
                ' that makes all four key columns equal to another row's throws
                ' ConstraintException, at EndEdit if the change is made inside BeginEdit.
                Me(Me.tableM_ZaiZeiritsu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeiritsuTekiyoKikanFrom() As Object
            Get
                ' Unlike the typed getter below, this returns the value without a CDate
                ' conversion, so it does not throw when the column is empty.
                Return Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanFromColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanFromColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiritsuTekiyoKikanFrom() As Date
            Get
                ' CDate throws InvalidCastException on DBNull. It is left unwrapped because a key
                ' column holds DBNull only on a detached row.
                Return CDate(Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanFromColumn.ColumnName))
            End Get
            Set(ByVal value As Date)
                ' The whole Date is stored, time of day included, and becomes part of the key.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanFromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeiritsuTekiyoKikanTo() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanToColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanToColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiritsuTekiyoKikanTo() As Date
            Get
                ' Read the same way as ZeiritsuTekiyoKikanFrom, without StrongTypingException
                ' wrapping, so DBNull here surfaces as a plain InvalidCastException.
                Return CDate(Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanToColumn.ColumnName))
            End Get
            Set(ByVal value As Date)
                ' Nothing in the row ties this value to ZeiritsuTekiyoKikanFrom; a To earlier than
                ' From is stored and keyed as given.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuTekiyoKikanToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeiritsuKbn() As Object
            Get
                ' Returns the raw ZeiritsuKbn value without NStr, so the result may be
                ' DBNull.Value rather than a String.
                Return Me(Me.tableM_ZaiZeiritsu.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Key column. Reading it on a detached row before it is set hands DBNull to NStr.
        ''' </summary>
        Public Property ZeiritsuKbn() As String
            Get
                ' Read through NStr with no try block, so whatever NStr raises reaches the caller
                ' unchanged.
                Return NStr(Me(Me.tableM_ZaiZeiritsu.ZeiritsuKbnColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' Same key re-check as JimushoID: a change that duplicates another row's four key
                ' values throws ConstraintException.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeiritsu() As Object
            Get
                ' Returns DBNull.Value for an empty column rather than throwing, so a caller can
                ' test it with IsDBNull or compare it to DBNull.Value.
                Return Me(Me.tableM_ZaiZeiritsu.ZeiritsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Also accepts DBNull.Value, which has the same effect as SetZeiritsuNull.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Only an InvalidCastException from the conversion becomes StrongTypingException, with the
        ''' original as inner exception. Call IsZeiritsuNull first when the column may be empty.
        ''' </summary>
        Public Property Zeiritsu() As Decimal
            Get
                Try
                    ' Any exception from NDec other than InvalidCastException passes through
                    ' unwrapped.
                    Return NDec(Me(Me.tableM_ZaiZeiritsu.ZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names the table M_ZaiZeiritsu and the column Zeiritsu.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'Zeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal cannot carry DBNull; use SetZeiritsuNull to clear the column.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The N-prefixed accessors have no try block, so they neither convert values nor wrap
        ''' exceptions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeiritsuName() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.ZeiritsuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiritsuName() As String
            Get
                Try
                    ' Uses the same pattern as Zeiritsu, with NStr converting the stored value.
                    Return NStr(Me(Me.tableM_ZaiZeiritsu.ZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'ZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Storing a String, including an empty one, leaves the column non-null;
                ' SetZeiritsuNameNull is the way to store DBNull.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NIsReducedTax() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.IsReducedTaxColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A text such as "True" is converted to Boolean by the column; text it cannot
                ' convert throws ArgumentException.
                Me(Me.tableM_ZaiZeiritsu.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsReducedTax() As Boolean
            Get
                Try
                    ' Same wrapping as Zeiritsu. Check IsIsReducedTaxNull when the flag may be
                    ' unset.
                    Return NBool(Me(Me.tableM_ZaiZeiritsu.IsReducedTaxColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'IsReducedTax' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' False is stored as a value, distinct from DBNull, so IsIsReducedTaxNull returns
                ' False after this setter runs with False.
                Me(Me.tableM_ZaiZeiritsu.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NNationalTexRate() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.NationalTexRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property NationalTexRate() As Decimal
            Get
                Try
                    ' Read through NDec like Zeiritsu but independently; nothing in the row keeps
                    ' the two Decimal columns in step.
                    Return NDec(Me(Me.tableM_ZaiZeiritsu.NationalTexRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'NationalTexRate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored as given, scale included; this setter does no rounding.
                Me(Me.tableM_ZaiZeiritsu.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NZeiritsuInputNo() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.ZeiritsuInputNoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuInputNoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiritsuInputNo() As String
            Get
                Try
                    ' Whatever NStr returns for DBNull is what this getter returns. Check
                    ' IsZeiritsuInputNoNull first when an empty column must be told apart from a
                    ' text value.
                    Return NStr(Me(Me.tableM_ZaiZeiritsu.ZeiritsuInputNoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'ZeiritsuInputNo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The column is a String, so the value is stored as text: "007" is kept as "007",
                ' not as the number 7.
                Me(Me.tableM_ZaiZeiritsu.ZeiritsuInputNoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NDisplayKbn() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.DisplayKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.DisplayKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DisplayKbn() As Boolean
            Get
                Try
                    ' Read through NBool with the same wrapping as IsReducedTax.
                    Return NBool(Me(Me.tableM_ZaiZeiritsu.DisplayKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'DisplayKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' DBNull is a third state beside True and False, and this setter can only store
                ' one of those two values.
                Me(Me.tableM_ZaiZeiritsu.DisplayKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NSelectDisplayKbn() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.SelectDisplayKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.SelectDisplayKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SelectDisplayKbn() As Boolean
            Get
                Try
                    ' SelectDisplayKbn and DisplayKbn are separate columns; reading one never
                    ' consults the other.
                    Return NBool(Me(Me.tableM_ZaiZeiritsu.SelectDisplayKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'SelectDisplayKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' As with DisplayKbn, only SetSelectDisplayKbnNull returns the column to DBNull
                ' once a value has been stored.
                Me(Me.tableM_ZaiZeiritsu.SelectDisplayKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NRowVersion() As Object
            Get
                ' Returns the stored Byte() or DBNull.Value without a cast, so this accessor does
                ' not throw when RowVersion is empty.
                Return Me(Me.tableM_ZaiZeiritsu.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value other than a Byte() or DBNull throws ArgumentException from the column.
                Me(Me.tableM_ZaiZeiritsu.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    ' DBNull cannot be cast to Byte(), so an empty RowVersion surfaces as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableM_ZaiZeiritsu.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                ' Only a Byte() can be passed here; use SetRowVersionNull to clear the column.
                Me(Me.tableM_ZaiZeiritsu.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiZeiritsu.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' Same NStr conversion and wrapping as ZeiritsuName.
                    Return NStr(Me(Me.tableM_ZaiZeiritsu.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stored as given. This row does not set LastUpdateUserID or LastUpdateTime on its
                ' own when other columns change.
                Me(Me.tableM_ZaiZeiritsu.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NLastUpdateTime() As Object
            Get
                ' Returns the Date as an Object, or DBNull.Value, without the CDate conversion
                ' that LastUpdateTime applies.
                Return Me(Me.tableM_ZaiZeiritsu.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiZeiritsu.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' CDate on DBNull throws InvalidCastException, which is turned into
                    ' StrongTypingException here.
                    Return CDate(Me(Me.tableM_ZaiZeiritsu.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiZeiritsu' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' The setter stores the full Date, time of day included.
                Me(Me.tableM_ZaiZeiritsu.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Null checks exist only for non-key columns; the four key columns cannot be DBNull in the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsZeiritsuNull() As Boolean
            ' Only DBNull counts as null: a Zeiritsu of 0 is a value, so this returns False for
            ' it.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.ZeiritsuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetZeiritsuNull()
            ' Writing DBNull raises the same column and row change events as any other assignment.
            Me(Me.tableM_ZaiZeiritsu.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsZeiritsuNameNull() As Boolean
            ' An empty string in ZeiritsuName is a value, so this returns False for it.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.ZeiritsuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetZeiritsuNameNull()
            ' Afterwards NZeiritsuName returns DBNull.Value and IsZeiritsuNameNull returns True.
            Me(Me.tableM_ZaiZeiritsu.ZeiritsuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsIsReducedTaxNull() As Boolean
            ' Test this before reading IsReducedTax when the flag may never have been set.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.IsReducedTaxColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetIsReducedTaxNull()
            ' After this, reading IsReducedTax hands DBNull to NBool, and the outcome depends on
            ' NBool and the catch around it.
            Me(Me.tableM_ZaiZeiritsu.IsReducedTaxColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsNationalTexRateNull() As Boolean
            ' Independent of IsZeiritsuNull; each Decimal column must be checked on its own.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.NationalTexRateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetNationalTexRateNull()
            ' After this, only NNationalTexRate reads the column without going through NDec.
            Me(Me.tableM_ZaiZeiritsu.NationalTexRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsZeiritsuInputNoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.ZeiritsuInputNoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetZeiritsuInputNoNull()
            ' Afterwards NZeiritsuInputNo returns DBNull.Value.
            Me(Me.tableM_ZaiZeiritsu.ZeiritsuInputNoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsDisplayKbnNull() As Boolean
            ' True only for DBNull; a stored False gives False here.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.DisplayKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetDisplayKbnNull()
            ' Leaves the other flag, SelectDisplayKbn, as it is.
            Me(Me.tableM_ZaiZeiritsu.DisplayKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsSelectDisplayKbnNull() As Boolean
            ' Checks SelectDisplayKbn alone. DisplayKbn may hold a value while this column is
            ' null, and the reverse.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.SelectDisplayKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetSelectDisplayKbnNull()
            ' Clears SelectDisplayKbn to DBNull; its setter can only put back True or False.
            Me(Me.tableM_ZaiZeiritsu.SelectDisplayKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsRowVersionNull() As Boolean
            ' Check this before reading RowVersion, or read NRowVersion and compare it with
            ' DBNull.Value.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetRowVersionNull()
            ' After this the RowVersion getter throws StrongTypingException until a Byte() is
            ' stored again.
            Me(Me.tableM_ZaiZeiritsu.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLastUpdateUserIDNull() As Boolean
            ' An empty string counts as a value here, as it does for ZeiritsuName.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLastUpdateUserIDNull()
            ' Writing DBNull needs no type conversion, but like any assignment it throws on a row
            ' in the Deleted state.
            Me(Me.tableM_ZaiZeiritsu.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsLastUpdateTimeNull() As Boolean
            ' True means the next read of LastUpdateTime would throw StrongTypingException.
            Return Me.IsNull(Me.tableM_ZaiZeiritsu.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetLastUpdateTimeNull()
            ' After this the LastUpdateTime getter throws StrongTypingException until a Date is
            ' assigned, since CDate cannot convert DBNull.
            Me(Me.tableM_ZaiZeiritsu.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
