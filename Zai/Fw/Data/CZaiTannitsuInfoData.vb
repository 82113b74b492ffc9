' Gives typed and untyped access to the columns of one C_ZaiTannitsuInfo row in a typed DataSet.
' Most columns have a pair of properties: an N-prefixed Object property that reads and writes the
' raw cell, and a typed property. The typed property passes the cell through NInt, NBool or NStr
' from the imported NullReplace module, or through CType for DenpyoDate, and rewraps an
' InvalidCastException as StrongTypingException. Every accessor goes through the row's string
' indexer, using the column name held by the table's column objects. All of them therefore share
' the row's stored values and edit state. No property updates another column, so callers must keep
' related columns consistent.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class CZaiTannitsuInfoData
    Inherits DataSet

    Partial Public Class C_ZaiTannitsuInfoRow
        Inherits DataRow

        ''' <summary>
        ''' SerialNumber has only this typed accessor; there is no NSerialNumber. This class
        ''' therefore shows a DBNull in this cell only through what NInt returns for it. Code that
        ''' must tell an unset serial number from a real one has to read the row indexer directly,
        ''' or call the row's IsNull with this column.
        ''' </summary>
        Public Property SerialNumber() As Integer
            Get
                Try
                    ' Only an InvalidCastException from the conversion is turned into
                    ' StrongTypingException. Any other exception from NInt or from the column
                    ' lookup passes through as is. The same holds for every typed getter below.
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.SerialNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original exception is kept as the inner exception, so the underlying
                    ' conversion failure stays visible to callers that catch
                    ' StrongTypingException.
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'SerialNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the value to the column's DataType and throws
                ' ArgumentException when it cannot. A bad value therefore fails at assignment, not
                ' later.
                Me(Me.tableC_ZaiTannitsuInfo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these raw accessors under Just My Code.
        ''' The typed accessors carry no such attribute and can still be stepped into.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                ' Returns the cell exactly as stored, DBNull included, so callers can tell an
                ' unset value from one read through the typed property. Compare with DBNull.Value
                ' before casting the result.
                Return Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnColumn.ColumnName)
            End Get
            Set
                ' Use this setter to put DBNull.Value into the column; the typed DeleteKbn setter
                ' only accepts a Boolean.
                Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the same cell as NDeleteKbn. The getter hands NBool the cell boxed in
        ''' the column's DataType, so the Boolean returned depends on both that type and NBool. The
        ''' setter stores True or False after the indexer converts it to the column's type.
        ''' </summary>
        Public Property DeleteKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The table and column names in this message are literal text, not taken from
                    ' DeleteKbnColumn, so renaming the column leaves the message naming the old
                    ' one. The same holds for each message in this class.
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assignment through the indexer raises the table's ColumnChanging event before
                ' the store and ColumnChanged after it. Handlers attached to the table therefore
                ' see this write and can reject it by throwing.
                Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of DeleteKbnName. Use it to see the exact stored cell, including DBNull,
        ''' rather than the String that NStr makes of it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbnName() As Object
            Get
                ' Without a DataRowVersion argument the indexer reads the Default version: the
                ' proposed value while the row is inside BeginEdit, otherwise the current one. On
                ' a row whose state is Deleted it throws DeletedRowInaccessibleException, which
                ' every getter in this class lets through unchanged because only
                ' InvalidCastException is caught.
                Return Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnNameColumn.ColumnName)
            End Get
            Set
                ' Whether DBNull.Value is accepted here depends on the column's AllowDBNull
                ' setting, which nothing in this class changes. A column that disallows nulls
                ' rejects it with NoNullAllowedException.
                Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' DeleteKbnName is stored in its own column and is not derived from DeleteKbn here.
        ''' Setting the flag leaves the name unchanged, and the reverse.
        ''' </summary>
        Public Property DeleteKbnName() As String
            Get
                Try
                    ' The String returned is NStr applied to the stored cell, so for a DBNull cell
                    ' the result is whatever NStr gives for DBNull. Read NDeleteKbnName when an
                    ' unset name must be told apart from a stored one.
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DeleteKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The String is stored after the indexer converts it to the column's DataType.
                ' Nothing here trims, pads or checks its length, so any limit comes from the
                ' column itself; for example, a MaxLength rejects a longer string with
                ' ArgumentException.
                Me(Me.tableC_ZaiTannitsuInfo.DeleteKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of KessanKbn, returning the stored object without passing it through
        ''' NStr.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KessanKbn is typed as String, while DeleteKbn and NaibuTorihikiKbn are Boolean, so it is
        ''' compared as text rather than tested as a flag.
        ''' </summary>
        Public Property KessanKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KessanKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' On a row that was Unchanged, this write moves RowState to Modified and keeps the
                ' previous value as the Original version until AcceptChanges. RejectChanges
                ' restores that previous value.
                Me(Me.tableC_ZaiTannitsuInfo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of KessanKbnName. It reads and writes the same cell without NStr, so
        ''' DBNull stays visible.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KessanKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KessanKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KessanKbnName is a separate column and is not derived from KessanKbn here. Code that
        ''' changes one must set the other itself.
        ''' </summary>
        Public Property KessanKbnName() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KessanKbnNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KessanKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' As with every setter here, an assignment on a row whose state is Deleted throws
                ' DeletedRowInaccessibleException before anything is stored.
                Me(Me.tableC_ZaiTannitsuInfo.KessanKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of NaibuTorihikiKbn. Assigning DBNull.Value here is the only way in this
        ''' class to clear the flag's cell, since the typed setter takes a Boolean.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike DeleteKbn, this flag has no paired name column in this class, so nothing here
        ''' gives a text label for it. Reading goes through NBool in the same way as DeleteKbn.
        ''' </summary>
        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableC_ZaiTannitsuInfo.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'NaibuTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing False stores False; it does not clear the cell. After the write,
                ' NNaibuTorihikiKbn returns the converted False, not DBNull.
                Me(Me.tableC_ZaiTannitsuInfo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading this before any value was set returns the column's DefaultValue, or DBNull when
        ''' the column has none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.InputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' InputSortNumber is its own Integer column. Setting it does not renumber SerialNumber or
        ''' DenpyoNumber, and those setters do not touch it.
        ''' </summary>
        Public Property InputSortNumber() As Integer
            Get
                Try
                    ' Ordering by this number happens only where a caller sorts on the column, for
                    ' example in a DataView or a Select sort expression. The table's Rows
                    ' collection stays in insertion order regardless of it.
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.InputSortNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'InputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit this write goes to the Proposed version and becomes Current
                ' only at EndEdit; CancelEdit discards it.
                Me(Me.tableC_ZaiTannitsuInfo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of DenpyoNumber, giving the boxed stored value or DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoNumber() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.DenpyoNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' If the column's DataType is narrower than Integer, the indexer's conversion
                ' rejects out-of-range values with ArgumentException, for example 40000 for a
                ' 16-bit column. For an Integer column every value fits.
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' No range check happens here: 0, 13 or -1 are stored as given unless the column or a
        ''' handler on the table rejects them.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.TsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Together with NDenpyoMonth, NDenpyoDay and NDenpyoDate, this shows which of the four
        ''' date-related cells are actually set. The typed getters hide DBNull behind NInt or an
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoYear() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.DenpyoYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoYearColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' DenpyoYear, DenpyoMonth and DenpyoDay are plain Integer columns. Nothing here checks
        ''' that together they form a valid date or that they match DenpyoDate.
        ''' </summary>
        Public Property DenpyoYear() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.DenpyoYearColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DenpyoYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoYearColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoMonth() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.DenpyoMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoMonthColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoMonth() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.DenpyoMonthColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DenpyoMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Month and day are written one at a time, so between two sets the row can hold a
                ' combination such as month 2 with day 30. Nothing here checks it, and
                ' ColumnChanged handlers on the table see that partial state.
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoMonthColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDay() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.DenpyoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoDayColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoDay() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.DenpyoDayColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DenpyoDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoDayColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored value boxed, with whatever time part it carries. The typed DenpyoDate
        ''' getter returns the same value converted to Date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoDate() As Date
            Get
                ' CType from Object uses the Visual Basic runtime conversion. A boxed Date is
                ' unboxed as is, while a String cell, if the column held text, would be parsed
                ' with the current culture. Text that does not parse raises InvalidCastException,
                ' which the catch below turns into StrongTypingException.
                Try
                    ' Unlike the other typed getters, this one converts with CType instead of a
                    ' NullReplace helper. A DBNull cell therefore raises InvalidCastException
                    ' here, and the caller receives it as StrongTypingException. Check NDenpyoDate
                    ' for DBNull before reading this property.
                    Return CType(Me(Me.tableC_ZaiTannitsuInfo.DenpyoDateColumn.ColumnName),  _
                                Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' This writes only the DenpyoDate column. DenpyoYear, DenpyoMonth and DenpyoDay
                ' are separate columns and are not updated from it, so code that sets one form
                ' must set the others to keep them in step.
                Me(Me.tableC_ZaiTannitsuInfo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of KariKamokuNaibuID, exposing DBNull that NInt would otherwise hide.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The NaibuID and Code properties for the debit account, sub-account and department are
        ''' separate columns. Setting KariKamokuNaibuID leaves KariKamokuCode untouched, and the
        ''' same applies to the Hojo and Bumon pairs.
        ''' </summary>
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing a new ID here leaves KariKamokuCode and NKariKamokuName holding whatever
                ' they held. After a change of account, the caller must write all three.
                Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This ID is read through NInt as Integer, while the matching KariHojoCode is read through
        ''' NStr as String. The ID and the code are therefore not interchangeable keys.
        ''' </summary>
        Public Property KariHojoNaibuID() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.KariHojoNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same shape as KariHojoNaibuID: an Integer ID beside the String KariBumonCode, each in
        ''' its own cell.
        ''' </summary>
        Public Property KariBumonNaibuID() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.KariBumonNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KariKamokuCode is read as Integer, while KariHojoCode and KariBumonCode are read as
        ''' String. The three codes are not converted or compared the same way.
        ''' </summary>
        Public Property KariKamokuCode() As Integer
            Get
                Try
                    ' Since the result is an Integer, it carries no leading zeros: 7 has no form
                    ' 007. Code that compares it with the String codes beside it must first bring
                    ' both to the same form.
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.KariKamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariHojoCode() As String
            Get
                Try
                    ' Compared as String, "7" and "007" are different KariHojoCode values, a
                    ' distinction an Integer code such as KariKamokuCode cannot express.
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KariHojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariBumonCode() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KariBumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw counterpart of KariInputKbn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariInputKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Held as String like KariInputKbn. Nothing here links it to KariKazeiKbn, so changing one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property KariZeiritsuKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KariKazeiKbn is read through NInt as Integer, while KariInputKbn, KariZeiritsuKbn and
        ''' KariSeikyuKbn are read through NStr as String.
        ''' </summary>
        Public Property KariKazeiKbn() As Integer
            Get
                Try
                    Return NInt(Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The indexer converts the Integer to the column's DataType. For a text column, 1
                ' would be stored as its string form "1".
                Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other String Kbn columns, this accepts any text the column allows, with no
        ''' check here against a list of allowed values.
        ''' </summary>
        Public Property KariSeikyuKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Only this raw accessor exists for the debit account name; there is no typed
        ''' KariKamokuName property in this class. The name is not looked up from KariKamokuNaibuID
        ''' or KariKamokuCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                ' Callers receive Object, DBNull included, and must check for DBNull before
                ' converting the value to String.
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                ' Writing the name changes only this cell; the ID and code columns stay as they
                ' were. The table's ColumnChanged handlers see the name change on its own.
                Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property

    End Class
End Class
