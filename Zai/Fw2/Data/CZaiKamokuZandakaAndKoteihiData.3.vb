' Gives the dataset's C_ZaiKamokuZandakaAndKoteihi table a typed row class and typed row events,
' and exposes each column of a row as properties. Rows come into being only through the table:
' NewRow, fills and Rows.Add all reach NewRowFromBuilder, and the row constructor caches the
' owning table so every accessor can find its column. Each column has an N-prefixed Object
' property over the raw cell, and most columns also have a typed property that reads through a
' NullReplace helper and turns an InvalidCastException into a StrongTypingException. Row change
' and delete notifications from the base table are re-raised as typed events after the base
' handling runs. Option Strict Off lets any implicit narrowing conversion here, such as from a
' helper's result to a property's declared type, compile without an explicit cast.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits DataSet

    Partial Public Class C_ZaiKamokuZandakaAndKoteihiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Returns a new detached row of the typed class. The row is not in Rows until the caller
        ''' adds it, for example with Rows.Add.
        ''' </summary>
        Public Overloads Function NewC_ZaiKamokuZandakaAndKoteihiRow() As C_ZaiKamokuZandakaAndKoteihiRow
            ' The DirectCast holds only because NewRow goes through NewRowFromBuilder below. If
            ' that override returned a plain DataRow, this line would throw InvalidCastException.
            Return DirectCast(Me.NewRow, C_ZaiKamokuZandakaAndKoteihiRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it materialises a row, so every row in the table
        ''' is a C_ZaiKamokuZandakaAndKoteihiRow. The Friend row constructor relies on being reached
        ''' from here.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiKamokuZandakaAndKoteihiRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable, which keeps the row arrays the base builds
        ''' in step with what NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiKamokuZandakaAndKoteihiRow)
        End Function

        ''' <summary>
        ''' Runs after a change has been applied to a row. The base call comes first, so handlers of
        ''' the plain RowChanged event see the change before handlers of the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's backing delegate field is Nothing while no handler is attached. In that
            ' case the wrapper event args are never allocated.
            If (Not (Me.C_ZaiKamokuZandakaAndKoteihiRowChangedEvent) Is Nothing) Then
                ' The cast of e.Row cannot fail, because NewRowFromBuilder makes every row of this
                ' table the typed class; e.Action is passed through unchanged.
                RaiseEvent C_ZaiKamokuZandakaAndKoteihiRowChanged(Me, New C_ZaiKamokuZandakaAndKoteihiRowChangeEvent(CType(e.Row, C_ZaiKamokuZandakaAndKoteihiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' This is the before-change counterpart of OnRowChanged, with the same ordering and
        ''' listener check. A handler of either event can stop the change by throwing, because this
        ''' runs before the new values take effect.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKamokuZandakaAndKoteihiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuZandakaAndKoteihiRowChanging(Me, New C_ZaiKamokuZandakaAndKoteihiRowChangeEvent(CType(e.Row, C_ZaiKamokuZandakaAndKoteihiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs once a row has been deleted. At that point e.Row is in the Deleted state, so a
        ''' typed handler that reads its current values through the properties below gets an
        ''' exception from DataRow.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKamokuZandakaAndKoteihiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuZandakaAndKoteihiRowDeleted(Me, New C_ZaiKamokuZandakaAndKoteihiRowChangeEvent(CType(e.Row, C_ZaiKamokuZandakaAndKoteihiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the deletion takes effect, so handlers here can still read the row's values
        ''' through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKamokuZandakaAndKoteihiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKamokuZandakaAndKoteihiRowDeleting(Me, New C_ZaiKamokuZandakaAndKoteihiRowChangeEvent(CType(e.Row, C_ZaiKamokuZandakaAndKoteihiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from Rows outright. Unlike calling Delete on the row, this leaves no
        ''' Deleted row behind, so a later adapter update issues no delete for it.
        ''' </summary>
        Public Sub RemoveC_ZaiKamokuZandakaAndKoteihiRow(ByVal row As C_ZaiKamokuZandakaAndKoteihiRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits DataRow

        ''' <summary>
        ''' The base constructor must run first because it attaches the row to its table. Without
        ''' it, Me.Table would have nothing for the cast on the next line to read.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cached typed table supplies the column objects that every accessor below
            ' dereferences. It is set once here, and the cast assumes that only
            ' C_ZaiKamokuZandakaAndKoteihiDataTable builds these rows.
            Me.tableC_ZaiKamokuZandakaAndKoteihi = CType(Me.Table, C_ZaiKamokuZandakaAndKoteihiDataTable)
        End Sub

        ''' <summary>
        ''' Raw accessor for the KamokuNaibuID cell, with no conversion. The getter can return
        ''' DBNull.Value, and the setter is the way to store DBNull.Value, which the Integer
        ''' property cannot express. Each access looks the column up by its name string through the
        ''' row indexer.
        ''' </summary>
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same cell. Only an InvalidCastException from NullReplace.NInt is
        ''' caught and rethrown as StrongTypingException, with the original as the inner exception;
        ''' any other exception escapes unwrapped.
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed into the cell, and the DataRow converts it to the column's
                ' data type, throwing at assignment if it cannot.
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw form of HojoNaibuID. Writing through this property or through the typed one changes
        ''' the same cell, so either raises the table's row change events described above.
        ''' </summary>
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads through NullReplace.NInt, like KamokuNaibuID, so an InvalidCastException from that
        ''' helper reaches the caller as a StrongTypingException.
        ''' </summary>
        Public Property HojoNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the KamokuCode cell uncast. A caller that needs to detect a missing value should
        ''' compare this result with DBNull.Value, because the result of KamokuCode depends on what
        ''' NullReplace.NInt returns for it.
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of KamokuCodeColumn, separate from KamokuCodeCharColumn. For example,
        ''' setting KamokuCode = 110 stores a boxed 110 that NKamokuCode then returns, while
        ''' KamokuCodeChar keeps whatever it held before.
        ''' </summary>
        Public Property KamokuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any Object. The DataRow rejects a value it cannot convert to the
        ''' column's type, throwing at assignment time rather than when the value is read.
        ''' </summary>
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view read through NullReplace.NStr. As with the Integer properties, only an
        ''' InvalidCastException from the helper is wrapped.
        ''' </summary>
        Public Property KamokuCodeChar() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeCharColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the HojoCode cell exactly as stored, so a caller can tell DBNull.Value apart
        ''' from whatever NullReplace.NStr produces for it.
        ''' </summary>
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of HojoCode, with the same NStr read and the same exception wrapping as
        ''' KamokuCodeChar.
        ''' </summary>
        Public Property HojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KamokuHyojiName cell, including DBNull.Value when the cell is null.
        ''' </summary>
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the string as given. The getter returns whatever NullReplace.NStr
        ''' makes of the stored value.
        ''' </summary>
        Public Property KamokuHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HojoHyojiName cell. Assigning DBNull.Value here is the way to clear it.
        ''' </summary>
        Public Property NHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of HojoHyojiName. A failed cast inside NullReplace.NStr surfaces as a
        ''' StrongTypingException.
        ''' </summary>
        Public Property HojoHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw YosoKbn cell, unconverted.
        ''' </summary>
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.YosoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.YosoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' YosoKbn is read and written as a String, so the helper is NStr rather than NInt.
        ''' </summary>
        Public Property YosoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.YosoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.YosoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KariKashiKbn cell, unconverted.
        ''' </summary>
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KariKashiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of KariKashiKbn, following the same read and wrap pattern as the other
        ''' String properties.
        ''' </summary>
        Public Property KariKashiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KariKashiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw BSPLKbn cell, unconverted.
        ''' </summary>
        Public Property NBSPLKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.BSPLKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of BSPLKbn, read through NullReplace.NStr.
        ''' </summary>
        Public Property BSPLKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.BSPLKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalHyoKbn cell, unconverted.
        ''' </summary>
        Public Property NTotalHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalHyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of TotalHyoKbn, read through NullReplace.NStr.
        ''' </summary>
        Public Property TotalHyoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalHyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalLevelKbn cell, unconverted.
        ''' </summary>
        Public Property NTotalLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalLevelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other Kbn properties, which are String, this one is read through
        ''' NullReplace.NInt and set from an Integer. Code that compares it with a string value
        ''' needs its own conversion.
        ''' </summary>
        Public Property TotalLevelKbn() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalLevelKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalSeifuKbn cell, unconverted.
        ''' </summary>
        Public Property NTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalSeifuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of TotalSeifuKbn, read through NullReplace.NStr.
        ''' </summary>
        Public Property TotalSeifuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalSeifuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw ShukeisakiNaibuID cell, unconverted.
        ''' </summary>
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of ShukeisakiNaibuID, with the same NInt read as the other NaibuID
        ''' properties.
        ''' </summary>
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KishuZandaka cell. It comes back as Object, so arithmetic needs an explicit
        ''' conversion and a DBNull check first.
        ''' </summary>
        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KishuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view read through NullReplace.NDec. Setting KishuZandaka = 1234.56D stores that
        ''' exact Decimal, and NKishuZandaka then returns it boxed.
        ''' </summary>
        Public Property KishuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KishuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KarikataHasseiGaku1KessanNashi cell, unconverted.
        ''' </summary>
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view read through NullReplace.NDec, with the same wrapping of
        ''' InvalidCastException.
        ''' </summary>
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw KashikataHasseiGaku1KessanNashi cell, unconverted.
        ''' </summary>
        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku1KessanNashi. Its setter writes only this column and
        ''' derives nothing from the other amount columns.
        ''' </summary>
        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HasseiGaku1KessanNashi cell, unconverted.
        ''' </summary>
        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter reads only this cell. It is stored independently and is not computed from the
        ''' Karikata and Kashikata properties above.
        ''' </summary>
        Public Property HasseiGaku1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Zandaka1KessanNashi cell, unconverted.
        ''' </summary>
        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka1KessanNashi, read through NullReplace.NDec.
        ''' </summary>
        Public Property Zandaka1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Koteihi1KessanNashi cell, unconverted.
        ''' </summary>
        Public Property NKoteihi1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Koteihi1KessanNashi. The setter stores the value as given, and the
        ''' getter wraps an InvalidCastException from NDec.
        ''' </summary>
        Public Property Koteihi1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Hendohi1KessanNashi cell, unconverted.
        ''' </summary>
        Public Property NHendohi1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Hendohi1KessanNashi, stored independently of Koteihi1KessanNashi.
        ''' </summary>
        Public Property Hendohi1KessanNashi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for KoteihiRuikei1KessanNashiColumn. The value comes back as Object, so
        ''' callers convert it themselves, for example with CDec, after checking for DBNull.Value,
        ''' because CDec on DBNull.Value throws InvalidCastException.
        ''' </summary>
        Public Property NKoteihiRuikei1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
