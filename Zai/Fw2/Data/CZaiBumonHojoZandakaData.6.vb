' Adds accessors to the C_ZaiBumonHojoZandakaRow data row for the period 12 and period 13 amount
' columns, plus null test and null set methods for the code, name, KariKashiKbn and per-period
' KessanNashi columns. Every member finds its cell the same way: it takes the column name from the
' matching column object on the row's table field and indexes the row by that name. All state
' therefore lives in the row's cells and is shared with any other code holding the same DataRow.
' The Decimal properties send reads through NullReplace.NDec and turn an InvalidCastException into
' a StrongTypingException. Their N-prefixed Object twins read and write the raw cell, with no
' conversion.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonHojoZandakaData
    Inherits DataSet

    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits DataRow

#Region "�a�� 12���ڎc��"
        ''' <summary>
        ''' �a�� 12���ڎc�� �� (pKarikataHasseiGaku12)
        ''' </summary>
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                ' The Decimal getter does not cast the cell itself. It hands the raw cell object
                ' to NullReplace.NDec and returns that result, so how an empty cell comes back
                ' here depends on NDec, not on this property.
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated. It is rethrown as
                    ' StrongTypingException with the original kept as InnerException. Any other
                    ' exception passes up unchanged, such as the ArgumentException the indexer
                    ' raises when the table has no column of this name.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' The Decimal is boxed and written through the row indexer. On a row attached to a
                ' table this sets the current value, raises the table's column-change events and
                ' marks an Unchanged row as Modified.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 12���ڎc�� �� (pKashikataHasseiGaku12)
        ''' </summary>
        Public Property NKashikataHasseiGaku12() As Object
            Get
                ' The N-prefixed twin returns the stored object untouched and bypasses NDec.
                ' Callers that must tell an empty cell from a real amount can read this one and
                ' compare it with DBNull.Value.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(Value As Object)
                ' Because this setter takes Object, it is the path in this pair that can store
                ' DBNull.Value. A value the column cannot hold makes the DataRow raise its own
                ' exception, not StrongTypingException.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 12���ڎc�� �� (pKashikataHasseiGaku12)
        ''' </summary>
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    ' This uses the same read path as the other Decimal getters, so
                    ' NKashikataHasseiGaku12 and this property are two views of one cell.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    ' The message text stays as it is. Code that inspects the failure should use
                    ' InnerException, which holds the InvalidCastException.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' This writes the same cell as NKashikataHasseiGaku12. A DBNull stored through the
                ' twin is replaced by a concrete Decimal here, and the reverse also holds.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 12���ڎc�� �O���� (pHasseiGaku12)
        ''' </summary>
        Public Property NHasseiGaku12() As Object
            Get
                ' This is a raw read of the HasseiGaku12 cell. No Try block is needed, because
                ' returning Object involves no cast that could raise InvalidCastException.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12Column.ColumnName)
            End Get
            Set(Value As Object)
                ' The object passed in replaces the cell as it is, so the next HasseiGaku12 read
                ' gives NDec exactly this object.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 12���ڎc�� �O���� (pHasseiGaku12)
        ''' </summary>
        Public Property HasseiGaku12() As Decimal
            Get
                Try
                    ' Worked trace: if the cell holds 1200D, the indexer returns it boxed and NDec
                    ' receives it; the getter then returns whatever NDec yields. If the column
                    ' lookup fails instead, the exception is not an InvalidCastException and
                    ' escapes the Catch.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' Assigning 0D here stores a real zero, which differs from DBNull. NHasseiGaku12
                ' then returns a boxed zero, not DBNull.Value.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 12���ڎc�� �c�� (pZandaka12)
        ''' </summary>
        Public Property NZandaka12() As Object
            Get
                ' This returns the Zandaka12 cell as stored, including DBNull.Value when the cell
                ' is empty.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12Column.ColumnName)
            End Get
            Set(Value As Object)
                ' Use this setter to clear Zandaka12 with DBNull.Value. The Decimal property below
                ' can only store a number.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 12���ڎc�� �c�� (pZandaka12)
        ''' </summary>
        Public Property Zandaka12() As Decimal
            Get
                Try
                    ' The conversion runs on every read and nothing is cached, so a change made
                    ' through NZandaka12 shows up here on the next read.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12Column.ColumnName))
                Catch e As InvalidCastException
                    ' The wrapping matches the other Decimal getters. Callers catching
                    ' StrongTypingException for one amount column catch it the same way for all of
                    ' them.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' The write takes effect at once on the row's current version. If BeginEdit is
                ' active, it goes to the proposed version until EndEdit or CancelEdit.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12Column.ColumnName) = Value
            End Set
        End Property
#End Region

#Region "�a�� 13���ڎc��"
        ''' <summary>
        ''' �a�� 13���ڎc�� �� (pKarikataHasseiGaku13)
        ''' </summary>
        Public Property NKarikataHasseiGaku13() As Object
            Get
                ' Period 13 mirrors period 12: each column has an Object twin for raw access and a
                ' Decimal property routed through NDec. Only the column object named on the table
                ' field changes.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(Value As Object)
                ' This stores the given object as the raw KarikataHasseiGaku13 value, with no NDec
                ' step on the way in.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �� (pKarikataHasseiGaku13)
        ''' </summary>
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    ' The Decimal view of the same cell as NKarikataHasseiGaku13; the result comes
                    ' from NDec, not from a cast in this class.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' Example: setting 300D here and then reading NKarikataHasseiGaku13 returns the
                ' object the cell now holds. The Decimal getter passes that object through NDec.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �� (pKashikataHasseiGaku13)
        ''' </summary>
        Public Property NKashikataHasseiGaku13() As Object
            Get
                ' This is a raw read, so a caller can check for DBNull.Value before deciding
                ' whether to use the Decimal property.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(Value As Object)
                ' Writes go to KashikataHasseiGaku13Column. The Decimal property and this twin
                ' must keep naming the same column, or they would stop mirroring each other.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �� (pKashikataHasseiGaku13)
        ''' </summary>
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    ' The read path and the exception wrapping are identical to the period 12
                    ' getters. Only the column differs.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' The write is boxed into the row, and the same change tracking and events apply
                ' as for any DataRow indexer assignment.
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �O���� (pHasseiGaku13)
        ''' </summary>
        Public Property NHasseiGaku13() As Object
            Get
                ' This returns the HasseiGaku13 cell without conversion.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13Column.ColumnName)
            End Get
            Set(Value As Object)
                ' Use this setter when the value must stay empty, because the Decimal setter below
                ' cannot express DBNull.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �O���� (pHasseiGaku13)
        ''' </summary>
        Public Property HasseiGaku13() As Decimal
            Get
                Try
                    ' NDec receives the raw HasseiGaku13 object. An InvalidCastException raised
                    ' while reading or converting it becomes the StrongTypingException below.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' After this assignment, IsNull on HasseiGaku13Column is False, because the cell
                ' now holds a boxed Decimal.
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �c�� (pZandaka13)
        ''' </summary>
        Public Property NZandaka13() As Object
            Get
                ' This is a raw read of Zandaka13 and can return DBNull.Value.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13Column.ColumnName)
            End Get
            Set(Value As Object)
                ' The object is stored as given. Passing DBNull.Value empties the Zandaka13 cell.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13Column.ColumnName) = Value
            End Set
        End Property
        ''' <summary>
        ''' �a�� 13���ڎc�� �c�� (pZandaka13)
        ''' </summary>
        Public Property Zandaka13() As Decimal
            Get
                Try
                    ' Reads and writes of Zandaka13 through this property and NZandaka13 always
                    ' meet in the one cell named by Zandaka13Column.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(Value As Decimal)
                ' Example: assigning 1500D here makes NZandaka13 return the object now held in
                ' that cell.
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13Column.ColumnName) = Value
            End Set
        End Property
#End Region


        ''' <summary>
        ''' DataRow.IsNull by column name returns True when the cell holds DBNull. This lets a
        ''' caller test KamokuCode before using any accessor that would convert it.
        ''' </summary>
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' System.Convert.DBNull is the DBNull.Value singleton, so this assignment empties the
        ''' KamokuCode cell. It then counts as a column change for the row's state and events.
        ''' </summary>
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This tests KamokuCodeChar on its own. It can be True while IsKamokuCodeNull is False,
        ''' because the two are separate columns.
        ''' </summary>
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeCharColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Only KamokuCodeChar is cleared; KamokuCode keeps its value, since nothing here links the
        ''' two cells.
        ''' </summary>
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This returns True only while the HojoCode cell holds DBNull.
        ''' </summary>
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HojoCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' It writes DBNull into HojoCode through the same indexer the property setters use, so row
        ''' state and events behave the same way.
        ''' </summary>
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This checks the KamokuHyojiName cell without reading or converting its value.
        ''' </summary>
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KamokuHyojiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' It empties KamokuHyojiName. A later IsKamokuHyojiNameNull call returns True until
        ''' something writes a value again.
        ''' </summary>
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KamokuHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This checks HojoHyojiName; it is independent of HojoCode.
        ''' </summary>
        Public Function IsHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HojoHyojiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' It clears HojoHyojiName only.
        ''' </summary>
        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HojoHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This tests the KariKashiKbn cell for DBNull before a caller reads it as a value.
        ''' </summary>
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KariKashiKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' It stores DBNull in KariKashiKbn.
        ''' </summary>
        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KariKashiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each of periods 1 through 10 has four KessanNashi columns (KarikataHasseiGaku,
        ''' KashikataHasseiGaku, HasseiGaku and Zandaka), and each has its own null test and null
        ''' set pair. This is the period 1 KarikataHasseiGaku check.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Example: after this call, IsKarikataHasseiGaku1KessanNashiNull returns True, while
        ''' IsKashikataHasseiGaku1KessanNashiNull is unaffected.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This tests the period 1 HasseiGaku KessanNashi cell, which is a different column from
        ''' the period 1 Karikata and Kashikata cells.
        ''' </summary>
        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This returns True when the period 1 Zandaka KessanNashi cell holds DBNull.
        ''' </summary>
        Public Function IsZandaka1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' It clears only the period 1 Zandaka KessanNashi cell. No other period or kind changes.
        ''' </summary>
        Public Sub SetZandaka1KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The period 2 pairs follow the same pattern, each naming its own column object on the
        ''' table field.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka2KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clearing Zandaka2KessanNashi leaves the period 2 amount columns as they are.
        ''' </summary>
        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 3 Zandaka KessanNashi null test.
        ''' </summary>
        Public Function IsZandaka3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka3KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka4KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Like every Set...Null method here, it assigns DBNull through the row indexer and returns
        ''' nothing.
        ''' </summary>
        Public Sub SetZandaka4KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 5 Zandaka KessanNashi null test.
        ''' </summary>
        Public Function IsZandaka5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 6 Zandaka KessanNashi null test.
        ''' </summary>
        Public Function IsZandaka6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 7 Zandaka KessanNashi null test.
        ''' </summary>
        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka7KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 8 Zandaka KessanNashi null test.
        ''' </summary>
        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 9 Zandaka KessanNashi null test.
        ''' </summary>
        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This is the period 10 Zandaka KessanNashi null test, the last Zandaka pair in this
        ''' class.
        ''' </summary>
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka10KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This null test covers only the period 11 Karikata KessanNashi column.
        ''' </summary>
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' It empties only the period 11 Karikata KessanNashi cell.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class
End Class
